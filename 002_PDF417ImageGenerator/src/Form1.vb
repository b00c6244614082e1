Imports IDAutomation.Windows.Forms.PDF417Barcode.PDF417Barcode
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.ComponentModel
Public Class Form1
    Protected OnStartUp As Boolean = False

    Public Sub New()
        MyBase.New()
        ' Set before InitializeComponent, so code run during designer setup sees True.
        OnStartUp = True

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

End Class
