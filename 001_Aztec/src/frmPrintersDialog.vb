' A dialog that lists the installed printers in cboPrinter and can preselect a printer name passed
' to the constructor. OK only closes the form.
Imports System.Drawing.Printing

Public Class frmPrintersDialog
    Dim PrinterToSelect As String
    Public Sub New(ByVal currentPrinter As String)
        MyBase.New()

        InitializeComponent()

        PrinterToSelect = currentPrinter


    End Sub
    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Private Sub frmPrintersDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The blank first entry gives an empty choice ahead of the installed printers. A name is
        ' preselected only when a non-empty one was passed in.
        cboPrinter.Items.Add("")
        For Each strPrinter As String In PrinterSettings.InstalledPrinters
            cboPrinter.Items.Add(strPrinter)
        Next
        If Not PrinterToSelect = "" Then
            cboPrinter.SelectedItem = PrinterToSelect
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()

    End Sub


End Class
