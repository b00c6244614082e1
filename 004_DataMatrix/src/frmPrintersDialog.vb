Imports System
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Public Class frmPrintersDialog

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

	''' <summary>
	''' Printer name to preselect on load. Nothing and "" both skip preselection.
	''' </summary>
	Private PrinterToSelect As String

	Public Sub New(ByVal currentPrinter As String)
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
		PrinterToSelect = currentPrinter

	End Sub

	Private Sub frmPrintersDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' The blank first entry lets the user choose no specific printer.
		cboPrinter.Items.Add("")
		Dim printer_name As String
		For Each printer_name In PrinterSettings.InstalledPrinters
			cboPrinter.Items.Add(printer_name)
		Next printer_name
		' In VB, Nothing equals "" here, so a missing name leaves the list unselected.
		If PrinterToSelect <> "" Then cboPrinter.SelectedItem = PrinterToSelect
	End Sub

	Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
		' The button's DialogResult is OK, so a modal caller receives OK after Close.
		Me.Close()
	End Sub

End Class
