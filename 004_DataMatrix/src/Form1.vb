Option Strict On

''' <summary>
''' Inherits Form and gets its controls from the designer partial class.
''' </summary>
Public Class Form1

    Protected OnStartUp As Boolean = True

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

End Class
