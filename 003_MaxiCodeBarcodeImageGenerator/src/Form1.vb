''' <summary>
''' Main window; InitializeComponent in the designer part builds every control.
''' </summary>
Public Class Form1
    Protected OnStartUp As Boolean = True


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
End Class
