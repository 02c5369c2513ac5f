''' <summary>
''' Input form for round piers, reached from the chooser frm10. It either copies the diameter into
''' frm6 and returns there, or cancels back to frm10.
''' </summary>
Public Class Form11

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' 圆形桥墩：桥墩计算宽度 B1 即直径 d，墩形系数 K§ 取 1.0。
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Val reads only the leading number, so text that does not parse puts 0 into TxtB1 and
        ' shows no message.
        frm6.TxtB1.Text = Val(TxtD.Text)
        frm6.TxtKkac.Text = 1.0
        Me.Hide()
        frm6.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        frm10.Show()
    End Sub
End Class
