''' <summary>
''' A form that turns its text-box inputs into values for frm6 and then switches to it, or hides
''' itself and shows frm10 instead.
''' </summary>
Public Class Form19
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        frm6.TxtB1.Text = Val(TxtD.Text)
        ' Val reads non-numeric text as 0, and the result is TxtKkac1·(1+5·((M−1)·D/Bm)²); for
        ' example TxtKkac1=1, M=3, D=10, Bm=20 gives 1·(1+5·1²)=6.
        frm6.TxtKkac.Text = Val(TxtKkac1.Text) * (1 + 5 * ((Val(TxtM.Text) - 1) * Val(TxtD.Text) / Val(TxtBm.Text)) ^ 2)
        Me.Hide()
        frm6.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        frm10.Show()
    End Sub
End Class
