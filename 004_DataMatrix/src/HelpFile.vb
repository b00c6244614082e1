' Opens the help file beside the executable, trying Process.Start first, then Shell, and finally
' showing a message box.
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Public Class HelpFile

	Public Shared Sub Open()
		Dim chmFilePath As String = Application.StartupPath() & "\Barcode_Image_Generator.chm"
		Try
			System.Diagnostics.Process.Start(chmFilePath)
		Catch e1 As Exception
			Try
				' The second attempt opens the file minimised with focus.
				Shell(chmFilePath, AppWinStyle.MinimizedFocus)
			Catch
				MsgBox("To access the help file, please choose the icon in the appropriate program group under Start - Programs - Barcode Vendor...", MsgBoxStyle.OkOnly, "Help File Access")
			End Try
		End Try
	End Sub

End Class
