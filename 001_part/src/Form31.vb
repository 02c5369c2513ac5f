''' <summary>
''' River chooser for a design water level project: Button1 opens frm30 for a river with a channel
''' only, and Button2 opens frm32 for a channel plus floodplain. Button3 drops the choice and
''' returns to the main form frm2.
''' </summary>
Public Class Form31

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        frm30.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        frm32.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        frm2.Show()
    End Sub
End Class
