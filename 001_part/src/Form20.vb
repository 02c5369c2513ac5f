''' <summary>
''' Reads values off a chart picture with the mouse and feeds a computed result to another form. On
''' load the form moves to the screen origin and records the picture box corners, shifted down 26
''' pixels. A timer then maps the mouse position to fractions across the picture (xx) and up it
''' (yy), shown as a tooltip. Clicking the picture copies those fractions into text boxes. Button4
''' computes a value for frm6 and shows it, while Button3 returns to frm10.
''' </summary>
Public Class Form20

  Public p1 As Point
  Public p2 As Point
  Public p3 As Point
  Public p4 As Point
  Public p5 As Point
  Public xx As Double
  Public yy As Double

  Public Sub New()
    InitializeComponent()
  End Sub

  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    LX10 = False
    Me.Hide()
    frm10.Show()
  End Sub

  Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    ' The first tick uses the designer's interval; every tick after that runs at 500 ms.
    Timer1.Interval = 500
    p5.X = MousePosition.X
    p5.Y = MousePosition.Y
    ' For example, with p1.X=10 and p2.X=410, a mouse X of 210 gives 200/400 = 0.5.
    xx = (p5.X - p1.X) * 1 / (p2.X - p1.X)

    ' The value is measured upward: 0 at the picture's bottom and 1 at its top.
    yy = (p3.Y - p5.Y) * 1 / (p3.Y - p1.Y) + 0.0#
    ToolTip1.SetToolTip(PictureBox1, "hd/d=" & xx & "度时" & "    " _
            & "Kh2=" & yy)
  End Sub

  Private Sub Form20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Timer1.Start()
    Dim locat As Point
    locat.X = 0
    locat.Y = 0
    Me.Location = locat


    p1.X = PictureBox1.Location.X
    p1.Y = PictureBox1.Location.Y + 26
    p3.X = PictureBox1.Left
    p3.Y = PictureBox1.Bottom + 26
    p2.X = PictureBox1.Right
    p2.Y = PictureBox1.Top + 26
    p4.X = PictureBox1.Right
    p4.Y = PictureBox1.Bottom + 26
    p5.X = MousePosition.X
    p5.Y = MousePosition.Y
    xx = (p5.X - p1.X) * 1 / (p2.X - p1.X)
    yy = (p3.Y - p5.Y) * 1 / (p3.Y - p1.Y) + 0.0#
  End Sub

  Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
    ' The values come from the latest timer tick, so they can be up to one interval old.
    TxtHdh.Text = xx
    TxtKh2.Text = yy
  End Sub

  Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
    LX10 = True
    frm6.TxtB1.Text = Val(TxtB1.Text)
    ' Val returns 0 for blank boxes. The result is a term scaled by TxtKkac1 plus a term scaled by
    ' TxtKkac11 and Kh2.
    frm6.TxtKkac.Text = Val(TxtKkac1.Text) _
    * (1 + 5 * ((Val(TxtM.Text) - 1) * Val(TxtD.Text) / Val(TxtBm.Text)) ^ 2) _
    * (1 - 0.001 / (Val(TxtHd.Text) / Val(TxtH.Text) + 0.1) ^ 3) _
    * Val(TxtD.Text) ^ 0.6 _
    + 0.85 * Val(TxtKkac11.Text) * Val(TxtKh2.Text) * Val(TxtB1.Text) ^ 0.6
    Me.Hide()
    frm6.Show()
  End Sub

  Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

  End Sub
End Class
