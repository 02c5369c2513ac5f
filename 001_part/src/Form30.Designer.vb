<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form30
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxbc As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxQP As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxbc1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxbc2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxhc As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxic As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxmc As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxbd As System.Windows.Forms.TextBox
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form30))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxbc1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxbc = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxbc2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxhc = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxbd = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxic = New System.Windows.Forms.TextBox
        Me.TextBoxmc = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxQP = New System.Windows.Forms.TextBox
        Me.Process1 = New System.Diagnostics.Process
        Me.Button3 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DarkViolet
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(392, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 300)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.YellowGreen
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(104, 368)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 21)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Bc1=(米)"
        '
        'TextBoxbc1
        '
        Me.TextBoxbc1.Location = New System.Drawing.Point(232, 368)
        Me.TextBoxbc1.Name = "TextBoxbc1"
        Me.TextBoxbc1.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxbc1.TabIndex = 7
        Me.TextBoxbc1.Text = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.YellowGreen
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(104, 424)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 21)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Bc=(米)"
        '
        'TextBoxbc
        '
        Me.TextBoxbc.Location = New System.Drawing.Point(232, 424)
        Me.TextBoxbc.Name = "TextBoxbc"
        Me.TextBoxbc.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxbc.TabIndex = 9
        Me.TextBoxbc.Text = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.YellowGreen
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(400, 384)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 21)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Bc2=(米)"
        '
        'TextBoxbc2
        '
        Me.TextBoxbc2.Location = New System.Drawing.Point(528, 384)
        Me.TextBoxbc2.Name = "TextBoxbc2"
        Me.TextBoxbc2.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxbc2.TabIndex = 11
        Me.TextBoxbc2.Text = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.YellowGreen
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(400, 440)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 21)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Hc=(米)"
        '
        'TextBoxhc
        '
        Me.TextBoxhc.Location = New System.Drawing.Point(528, 440)
        Me.TextBoxhc.Name = "TextBoxhc"
        Me.TextBoxhc.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxhc.TabIndex = 13
        Me.TextBoxhc.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 504)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 32)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "计算"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(188, 504)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 32)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "取消"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Aquamarine
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(24, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 30)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "桥墩、台的阻水宽度：Bd=（米）"
        '
        'TextBoxbd
        '
        Me.TextBoxbd.Location = New System.Drawing.Point(144, 112)
        Me.TextBoxbd.Name = "TextBoxbd"
        Me.TextBoxbd.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxbd.TabIndex = 17
        Me.TextBoxbd.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Aquamarine
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(24, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 33)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "河槽洪水比降或河底纵坡：ic="
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Aquamarine
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(24, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 28)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "河槽洪水糙率系数：mc=1/n="
        '
        'TextBoxic
        '
        Me.TextBoxic.Location = New System.Drawing.Point(144, 160)
        Me.TextBoxic.Name = "TextBoxic"
        Me.TextBoxic.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxic.TabIndex = 20
        Me.TextBoxic.Text = ""
        '
        'TextBoxmc
        '
        Me.TextBoxmc.Location = New System.Drawing.Point(144, 216)
        Me.TextBoxmc.Name = "TextBoxmc"
        Me.TextBoxmc.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxmc.TabIndex = 21
        Me.TextBoxmc.Text = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Plum
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("宋体", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(384, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(216, 32)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "没有河滩类型的河道："
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Aquamarine
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(24, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 27)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "设计流量：QP=   (立方米/秒)"
        '
        'TextBoxQP
        '
        Me.TextBoxQP.Location = New System.Drawing.Point(144, 56)
        Me.TextBoxQP.Name = "TextBoxQP"
        Me.TextBoxQP.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxQP.TabIndex = 24
        Me.TextBoxQP.Text = ""
        '
        'Process1
        '
        Me.Process1.SynchronizingObject = Me
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(360, 504)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 32)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "返回主菜单"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 500000000
        Me.ToolTip1.InitialDelay = 200
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'Form30
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(792, 567)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBoxQP)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxmc)
        Me.Controls.Add(Me.TextBoxic)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxbd)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBoxhc)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxbc2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxbc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxbc1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Form30"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "桥梁设计水位计算--参数输入"
        Me.ResumeLayout(False)

    End Sub

End Class
