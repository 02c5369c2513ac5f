' Collects the inputs for the "类型12" local-scour case, checks that they meet that case's limits,
' and computes the coefficients lx12ka and lx12kzh. On success it passes values to frm6, writes a
' log line and two Excel cells, then shows frm6. A timer maps the mouse position over PictureBox1
' to chart coordinates, and clicking the picture copies them into the hФ/h and Kh2 boxes.
Option Strict Off
Option Explicit On
Public Class Form22
    ''' <summary>
    ''' Form26 corner points of PictureBox1 are set in Load, and p5 holds the latest mouse position;
    ''' xx and yy are the mouse position as fractions of the picture's width and height.
    ''' </summary>
    Public p1 As Point
    Public p2 As Point
    Public p3 As Point
    Public p4 As Point
    Public p5 As Point
    Public xx As Double
    Public yy As Double

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "类型12"
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim B1, h, h2, hFh, Fh, a, hFh1, Kh2 As Double
        Try
            ' Any unparsable box sends control to Catch, which re-shows frm22 and exits before any
            ' result is set.
            h = CDbl(Txth.Text)
            h2 = CDbl(Txth2.Text)
            hFh = CDbl(TxthФ.Text)
            Fh = CDbl(TextBoxФ.Text)
            B1 = CType(TextBoxB1.Text, Double)

            a = CDbl(TextBoxα.Text)
            hFh1 = CDbl(TxtHФh.Text)
            Kh2 = CDbl(TxtKh2.Text)
            lx12hby = CDbl(Texthby.Text)


            MsgBox("Ф=" & Fh)
            MsgBox("hФ/h=" & hFh1)
        Catch
            MsgBox("数据输入有误，请检查重输！")
            Me.Hide()
            frm22.Show()
            Exit Sub
        End Try
        ' h is a divisor in every ratio test below, so zero or negative h is rejected first.
        If h <= 0.0# Then
            MsgBox("数据输入有误，请检查重输！")
            Me.Hide()
            frm22.Show()
            Exit Sub
        End If
        ' All limits must hold together; for example h=10 and h2=3 give h2/h=0.3, which lies in
        ' the range (0.2, 0.5).
        If 0.2 < h2 / h And h2 / h < 0.5 And 0 < hFh / h And hFh / h < 1 And 0.0# <= a And a <= 0.785# Then
            LX12 = True
            frm6.Label29.Text = "按""类型12""计算局部冲刷"
            ' With a=0.5: 1 + 0.57·0.5 − 0.57·0.25 = 1.1425.
            lx12ka = 1.0# + 57 / 100 * a - 57 / 100 * a ^ 2
            lx12kzh = 1.22 * Kh2 * (1 + hFh / h) + 1.18 * (Fh / B1) ^ 0.6 * hFh / h
            frm6.TxtB1.Text = B1
            frm6.TxtKkac.Text = 1

            ' The log stream is opened before the workbook and closed before it.
            mystream = New System.IO.StreamWriter(myfile, True)
            Call openExcelFile()
            mysheet.Cells(10, 2) = "否"     '支护建筑物情况：  否，是
            mysheet.Cells(11, 2) = "否"     '支护建筑物情况：  否，是
            mystream.Write("按""类型12""计算局部冲刷！" & vbCrLf)
            mystream.Close()
            Call closeExcelFile()

        Else
            LX12 = False
            ' Clears LX12 so later code does not treat the case as "类型12".
            MsgBox("您所输入数据不符合""类型12""计算条件，请仔细判断所属类型，选择正确类型或直接输入：桥墩计算宽度、墩形系数！")
            Me.Hide()
            frm22.Show()
            Exit Sub
        End If
        Me.Hide()
        frm6.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        frm9.Show()

    End Sub

    ' 定时器的作用：在屏幕上动态显示鼠标的位置
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        '取得鼠标坐标为当前屏幕上的坐标。
        Timer1.Interval = 500
        p5.X = Control.MousePosition.X
        p5.Y = Control.MousePosition.Y
        ' With p1.X=100 and p2.X=300, a mouse at X=200 gives xx=0.5; yy is 0 at the picture bottom
        ' and 1 at its top.
        xx = (p5.X - p1.X) * 1 / (p2.X - p1.X)          '鼠标所在处的X坐标。
        yy = (p3.Y - p5.Y) * 1 / (p3.Y - p1.Y) + 0      '鼠标所在处的Y坐标。
        ToolTip1.SetToolTip(PictureBox1, "hФ/h=" & xx & "度时    Kh2=" & yy)
    End Sub

    '设置窗体加载后的位置。
    Private Sub Form22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
        Dim a As Point
        a.X = 0 : a.Y = 0
        ' Placing the form at the screen origin lets screen mouse coordinates match the form-based
        ' corners.
        Me.Location = a

        p1.X = PictureBox1.Location.X        '左上角，原点O。  鼠标坐标是窗体的坐标，而不是控件的坐标。
        p1.Y = PictureBox1.Location.Y + 26
        '其中：鼠标窗体坐标与控件坐标的差值是26。我的机子字体小，所以是26，字体的坐标越大，差值越大。

        p3.X = PictureBox1.Left          '左下角，Y轴原点。
        p3.Y = PictureBox1.Bottom + 26

        p2.X = PictureBox1.Right         '右上角，X轴原点。
        p2.Y = PictureBox1.Top + 26

        p4.X = PictureBox1.Right         '右下角。
        p4.Y = PictureBox1.Bottom + 26

        p5.X = Control.MousePosition.X   '鼠标所在点P5的坐标。
        p5.Y = Control.MousePosition.Y
        xx = (p5.X - p1.X) * 1 / (p2.X - p1.X)         '鼠标所在处的X坐标。
        yy = (p3.Y - p5.Y) * 1 / (p3.Y - p1.Y) + 0     '鼠标所在处的Y坐标。
    End Sub

    '把X、Y坐标赋值到textbox
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Copies the last value computed by the timer, so a click shows the position from up to
        ' 500 ms earlier.
        TxtHФh.Text = CStr(xx)
        TxtKh2.Text = CStr(yy)

    End Sub
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        frm11.Show()
    End Sub
#End Region     '类型12

End Class
