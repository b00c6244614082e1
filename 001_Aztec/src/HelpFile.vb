' Opens the compiled help file kept beside the executable. It tries Process.Start, then Shell, and
' last shows a message telling the user where to find the help.
Imports System.Diagnostics

Public Class HelpFile
    Public Shared Sub Open()
        Dim s As String = Application.StartupPath + "\Barcode_Image_Generator.chm"

        Try
            Process.Start(s)
        Catch
            Try
                Shell(s, AppWinStyle.MaximizedFocus)
            Catch
                MsgBox("To access the help file, please choose the icon in the appropriate program group under Start - Programs - Examplesoft...", , "Help File Access")
            End Try
        End Try
    End Sub
End Class
