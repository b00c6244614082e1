''' <summary>
''' About box that shows the product name and a shortened version number, and opens the vendor site
''' from a link, with fallbacks if that fails.
''' </summary>
Public Class frmAbout

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

	Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		lblProductName.Text = Application.ProductName
		Label1.Text = "Version " & Application.ProductVersion.Substring(0, Application.ProductVersion.IndexOf(".") + 2)
	End Sub

	Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

		Dim TargetURL As String
		TargetURL = "http://www.barcodevendor.example"

		Try
			System.Diagnostics.Process.Start(TargetURL)
		Catch eq1 As Exception
			Try
				Shell(TargetURL)
			Catch eq2 As Exception
				MsgBox("Please open " & TargetURL)
			End Try
		End Try

	End Sub
End Class
