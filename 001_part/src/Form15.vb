''' <summary>
''' Form with only its designer layout; it handles no events of its own.
''' </summary>
Public Class Form15

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
