' An About box that shows the application name and a shortened version. Its link opens a web site,
' trying Process.Start, then Shell, then a message.
Imports System.Diagnostics

Public Class frmAbout
    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblProductName.Text = Application.ProductName
        Me.Label1.Text = "Version " & (Application.ProductVersion.Substring(0, Application.ProductVersion.IndexOf(".") + 2))

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim MySite As String = "http://www.examplesoft.example"
        Try
            Process.Start(MySite)
        Catch ex As Exception
            Try
                Shell(MySite, AppWinStyle.MaximizedFocus)
            Catch ex1 As Exception
                MsgBox("Please open " & MySite)
            End Try
        End Try

    End Sub
End Class
