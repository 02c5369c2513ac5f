''' <summary>
''' Pier-type chooser opened from frm6's Button3. Each type button hides it and shows that type's
''' input form, and that form later writes B1 and the pier coefficient back into frm6. Button6 goes
''' back to frm6 without changing either value.
''' </summary>
Public Class Form10

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    '类型1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every handler hides this form before showing the next one, so only one window of the
        ' flow is visible at a time.
        Me.Hide()
        frm11.Show()
    End Sub

    '类型9
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        frm19.Show()
    End Sub

    '类型10
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        frm20.Show()
    End Sub

    '类型11
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
        frm21.Show()
    End Sub

    '类型12
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Hide()
        frm22.Show()
    End Sub

    '返回计算参数输入
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Hide()
        frm6.Show()
    End Sub
End Class
