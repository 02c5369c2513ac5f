''' <summary>
''' Registration form: loading it calls getDriveID, which puts this machine's code in TextBox2.
''' Button1 hands the typed code to damao, and Button2 returns to frm2.
''' </summary>
Public Class Form3

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '显示本机的机器码
        getDriveID()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        damao()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        frm2.Show()
    End Sub
End Class
