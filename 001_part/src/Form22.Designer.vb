Partial Class Form22
    Inherits System.Windows.Forms.Form
#Region "Windows 窗体设计器生成的代码 "
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form22))
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Txth2 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Txth = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtKh2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TxtHФh = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxthФ = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxФ = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxα = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxB1 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Texthby = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(680, 520)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 32)
        Me.Button3.TabIndex = 61
        Me.Button3.Text = "取消"
        '
        'Button4
        '
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(680, 480)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 32)
        Me.Button4.TabIndex = 60
        Me.Button4.Text = "确定"
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(24, 80)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(336, 328)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 62
        Me.PictureBox10.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.LightSalmon
        Me.Label5.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(685, 25)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = """类型12""适用条件：D=2Ф,  0.2<(h2/h)<0.5 , 0<(hФ/h)<1.0 , α=0~0.785"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Moccasin
        Me.Label10.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(504, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(262, 25)
        Me.Label10.TabIndex = 77
        Me.Label10.Text = "或在图中选定处按鼠标左键) "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Moccasin
        Me.Label11.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(376, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(380, 25)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "墩身承台减少系数Kh2(可以直接在下方输入"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(392, 88)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(70, 257)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 75
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(464, 392)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(308, 41)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 74
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(472, 104)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(284, 284)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 73
        Me.PictureBox1.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(48, 496)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 17)
        Me.Label12.TabIndex = 82
        Me.Label12.Text = "h2=(m):"
        '
        'Txth2
        '
        Me.Txth2.Location = New System.Drawing.Point(112, 496)
        Me.Txth2.Name = "Txth2"
        Me.Txth2.Size = New System.Drawing.Size(96, 21)
        Me.Txth2.TabIndex = 81
        Me.Txth2.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(56, 456)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 17)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "h=(m):"
        '
        'Txth
        '
        Me.Txth.Location = New System.Drawing.Point(112, 456)
        Me.Txth.Name = "Txth"
        Me.Txth.Size = New System.Drawing.Size(96, 21)
        Me.Txth.TabIndex = 79
        Me.Txth.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 416)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 25)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "请输入："
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.LightSalmon
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(488, 488)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 17)
        Me.Label8.TabIndex = 86
        Me.Label8.Text = "Kh2="
        '
        'TxtKh2
        '
        Me.TxtKh2.BackColor = System.Drawing.Color.YellowGreen
        Me.TxtKh2.Location = New System.Drawing.Point(536, 488)
        Me.TxtKh2.Name = "TxtKh2"
        Me.TxtKh2.Size = New System.Drawing.Size(96, 21)
        Me.TxtKh2.TabIndex = 85
        Me.TxtKh2.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.LightSalmon
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(480, 448)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 17)
        Me.Label9.TabIndex = 84
        Me.Label9.Text = "hФ/h="
        '
        'TxtHФh
        '
        Me.TxtHФh.BackColor = System.Drawing.Color.YellowGreen
        Me.TxtHФh.Location = New System.Drawing.Point(536, 448)
        Me.TxtHФh.Name = "TxtHФh"
        Me.TxtHФh.Size = New System.Drawing.Size(96, 21)
        Me.TxtHФh.TabIndex = 83
        Me.TxtHФh.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(24, 528)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 17)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "hФ=（m）："
        '
        'TxthФ
        '
        Me.TxthФ.Location = New System.Drawing.Point(112, 528)
        Me.TxthФ.Name = "TxthФ"
        Me.TxthФ.Size = New System.Drawing.Size(96, 21)
        Me.TxthФ.TabIndex = 87
        Me.TxthФ.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(224, 456)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 17)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "单桩直径Ф=（m）："
        '
        'TextBoxФ
        '
        Me.TextBoxФ.Location = New System.Drawing.Point(352, 456)
        Me.TextBoxФ.Name = "TextBoxФ"
        Me.TextBoxФ.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxФ.TabIndex = 89
        Me.TextBoxФ.Text = "0"
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(216, 496)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 40)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = " 桥轴法线与流向的夹角（以弧度计）α="
        '
        'TextBoxα
        '
        Me.TextBoxα.Location = New System.Drawing.Point(352, 496)
        Me.TextBoxα.Name = "TextBoxα"
        Me.TextBoxα.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxα.TabIndex = 91
        Me.TextBoxα.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(272, 544)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 17)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "B1=（m）："
        '
        'TextBoxB1
        '
        Me.TextBoxB1.Location = New System.Drawing.Point(352, 544)
        Me.TextBoxB1.Name = "TextBoxB1"
        Me.TextBoxB1.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxB1.TabIndex = 93
        Me.TextBoxB1.Text = "0"
        '
        'Timer1
        '
        '
        'Button1
        '
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(640, 440)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(152, 32)
        Me.Button1.TabIndex = 97
        Me.Button1.Text = "先按""类型1""计算：hby"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(104, 416)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(227, 17)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "按""类型1""计算出局部冲刷深度：hby=(m)"
        '
        'Texthby
        '
        Me.Texthby.Location = New System.Drawing.Point(352, 416)
        Me.Texthby.Name = "Texthby"
        Me.Texthby.Size = New System.Drawing.Size(96, 21)
        Me.Texthby.TabIndex = 95
        Me.Texthby.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Bisque
        Me.Label14.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(713, 25)
        Me.Label14.TabIndex = 98
        Me.Label14.Text = "提示：要按""类型12""计算局部冲刷的话，请先按""类型1""计算出局部冲刷深度：hby"
        '
        'Form22
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(792, 567)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Texthby)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxB1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxα)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxФ)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxthФ)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtKh2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtHФh)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Txth2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Txth)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Name = "Form22"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "类型12"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txth2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Txth As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtKh2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtHФh As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxthФ As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxФ As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxα As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxB1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Texthby As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label

#End Region   'Windows 窗体设计器生成的代码
End Class
