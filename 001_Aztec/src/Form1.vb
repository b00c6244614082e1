Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports IDAutomation.Windows.Forms.AztecBarcode
Imports System.Drawing.Printing


''' <summary>
''' Controls and their default values are set in the designer part of this class.
''' </summary>
Public Class Form1
    Protected OnStartUp As Boolean = True

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
