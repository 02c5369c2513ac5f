''' <summary>
''' Collects the five type-11 inputs and parses them as numbers. When all parse, it keeps them in
''' the lx11 fields, sets LX11 so the later scour run uses this type, and returns to frm6 with B1
''' set to d. The other buttons leave for frm11 or the chooser frm9.
''' </summary>
Public Class Form21

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

#Region "类型11"
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim c, z, h, hby, d As Double
        Try
            c = CDbl(TxtC.Text)
            z = CDbl(TxtZ.Text)
            h = CDbl(TxtH.Text)
            hby = CDbl(TxtHby.Text)
            d = CDbl(TxtD.Text)
        Catch
            MsgBox("数据输入有误，请检查重输！")
            Me.Hide()
            frm21.Show()
            Exit Sub
        End Try
        ' LX11 is set only after all five values parse.
        LX11 = True
        lx11c = c
        lx11z = z
        lx11h = h
        lx11hby = hby
        lx11d = d
        ' The label on frm6 tells the user which routine will compute the local scour.
        frm6.Label29.Text = "按""类型11""计算局部冲刷"
        frm6.TxtB1.Text = d
        frm6.TxtKkac.Text = 1
        Me.Hide()
        frm6.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        frm11.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        frm9.Show()
    End Sub
#End Region     '类型11

End Class
