Option Strict Off
Option Explicit On 
Partial Class Form32
    Inherits System.Windows.Forms.Form

    '窗体重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBoxQP As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxmc As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxic As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxbd As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxhc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxbc2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxbc As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxbc1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxit As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxmt As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxht As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxbt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxbtz As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxbty As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxbt2 As System.Windows.Forms.TextBox
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form32))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBoxQP = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxmc = New System.Windows.Forms.TextBox()
        Me.TextBoxic = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxbd = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxhc = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxbc2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxbc = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxbc1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxit = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxmt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxht = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxbt1 = New System.Windows.Forms.TextBox()
        Me.TextBoxbtz = New System.Windows.Forms.TextBox()
        Me.TextBoxbty = New System.Windows.Forms.TextBox()
        Me.TextBoxbt2 = New System.Windows.Forms.TextBox()
        Me.Process1 = New System.Diagnostics.Process()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Bisque
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(464, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "有河滩类型的河道："
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 520)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 40)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "计算"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(160, 520)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 40)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "取消"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DarkViolet
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(464, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 300)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(312, 520)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 40)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "返回主菜单"
        '
        'TextBoxQP
        '
        Me.TextBoxQP.Location = New System.Drawing.Point(224, 24)
        Me.TextBoxQP.Name = "TextBoxQP"
        Me.TextBoxQP.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxQP.TabIndex = 40
        Me.TextBoxQP.Text = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(88, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 32)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "设计流量：QP=   (立方米/秒)"
        '
        'TextBoxmc
        '
        Me.TextBoxmc.Location = New System.Drawing.Point(224, 208)
        Me.TextBoxmc.Name = "TextBoxmc"
        Me.TextBoxmc.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxmc.TabIndex = 38
        Me.TextBoxmc.Text = ""
        '
        'TextBoxic
        '
        Me.TextBoxic.Location = New System.Drawing.Point(224, 116)
        Me.TextBoxic.Name = "TextBoxic"
        Me.TextBoxic.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxic.TabIndex = 37
        Me.TextBoxic.Text = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(88, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 32)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "河槽洪水糙率系数：mc=1/n="
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(88, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 28)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "河槽洪水比降或河底纵坡：ic="
        '
        'TextBoxbd
        '
        Me.TextBoxbd.Location = New System.Drawing.Point(224, 70)
        Me.TextBoxbd.Name = "TextBoxbd"
        Me.TextBoxbd.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxbd.TabIndex = 34
        Me.TextBoxbd.Text = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(88, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 26)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "桥墩、台的阻水宽度：Bd=（米）"
        '
        'TextBoxhc
        '
        Me.TextBoxhc.Location = New System.Drawing.Point(596, 456)
        Me.TextBoxhc.Name = "TextBoxhc"
        Me.TextBoxhc.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxhc.TabIndex = 32
        Me.TextBoxhc.Text = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LimeGreen
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(456, 458)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 21)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Hc=（米）"
        '
        'TextBoxbc2
        '
        Me.TextBoxbc2.Location = New System.Drawing.Point(288, 448)
        Me.TextBoxbc2.Name = "TextBoxbc2"
        Me.TextBoxbc2.Size = New System.Drawing.Size(128, 21)
        Me.TextBoxbc2.TabIndex = 30
        Me.TextBoxbc2.Text = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LimeGreen
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(168, 440)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 21)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Bc2=（米）"
        '
        'TextBoxbc
        '
        Me.TextBoxbc.Location = New System.Drawing.Point(288, 412)
        Me.TextBoxbc.Name = "TextBoxbc"
        Me.TextBoxbc.Size = New System.Drawing.Size(128, 21)
        Me.TextBoxbc.TabIndex = 28
        Me.TextBoxbc.Text = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LimeGreen
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(168, 408)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 21)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Bc=（米）"
        '
        'TextBoxbc1
        '
        Me.TextBoxbc1.Location = New System.Drawing.Point(288, 376)
        Me.TextBoxbc1.Name = "TextBoxbc1"
        Me.TextBoxbc1.Size = New System.Drawing.Size(128, 21)
        Me.TextBoxbc1.TabIndex = 26
        Me.TextBoxbc1.Text = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LimeGreen
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(168, 376)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 21)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Bc1=（米）"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(88, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 30)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "河滩洪水比降或河底纵坡：it="
        '
        'TextBoxit
        '
        Me.TextBoxit.Location = New System.Drawing.Point(224, 162)
        Me.TextBoxit.Name = "TextBoxit"
        Me.TextBoxit.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxit.TabIndex = 42
        Me.TextBoxit.Text = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(88, 254)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 34)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "河滩洪水糙率系数：mt=1/n="
        '
        'TextBoxmt
        '
        Me.TextBoxmt.Location = New System.Drawing.Point(224, 254)
        Me.TextBoxmt.Name = "TextBoxmt"
        Me.TextBoxmt.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxmt.TabIndex = 44
        Me.TextBoxmt.Text = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LimeGreen
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(456, 503)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 21)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Ht=（米）"
        '
        'TextBoxht
        '
        Me.TextBoxht.Location = New System.Drawing.Point(596, 504)
        Me.TextBoxht.Name = "TextBoxht"
        Me.TextBoxht.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxht.TabIndex = 46
        Me.TextBoxht.Text = ""
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LimeGreen
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(168, 312)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 21)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "Bt1=（米）"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LimeGreen
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(168, 344)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 21)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "Btz=（米）"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LimeGreen
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(456, 368)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 21)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "Bty=（米）"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LimeGreen
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(456, 413)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 21)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "Bt2=（米）"
        '
        'TextBoxbt1
        '
        Me.TextBoxbt1.Location = New System.Drawing.Point(288, 304)
        Me.TextBoxbt1.Name = "TextBoxbt1"
        Me.TextBoxbt1.Size = New System.Drawing.Size(128, 21)
        Me.TextBoxbt1.TabIndex = 51
        Me.TextBoxbt1.Text = ""
        '
        'TextBoxbtz
        '
        Me.TextBoxbtz.Location = New System.Drawing.Point(288, 340)
        Me.TextBoxbtz.Name = "TextBoxbtz"
        Me.TextBoxbtz.Size = New System.Drawing.Size(128, 21)
        Me.TextBoxbtz.TabIndex = 52
        Me.TextBoxbtz.Text = ""
        '
        'TextBoxbty
        '
        Me.TextBoxbty.Location = New System.Drawing.Point(596, 360)
        Me.TextBoxbty.Name = "TextBoxbty"
        Me.TextBoxbty.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxbty.TabIndex = 53
        Me.TextBoxbty.Text = ""
        '
        'TextBoxbt2
        '
        Me.TextBoxbt2.Location = New System.Drawing.Point(596, 408)
        Me.TextBoxbt2.Name = "TextBoxbt2"
        Me.TextBoxbt2.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxbt2.TabIndex = 54
        Me.TextBoxbt2.Text = ""
        '
        'Process1
        '
        Me.Process1.SynchronizingObject = Me
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 500000000
        Me.ToolTip1.InitialDelay = 200
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'Form32
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(792, 567)
        Me.Controls.Add(Me.TextBoxbt2)
        Me.Controls.Add(Me.TextBoxbty)
        Me.Controls.Add(Me.TextBoxbtz)
        Me.Controls.Add(Me.TextBoxbt1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxht)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBoxmt)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBoxit)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBoxQP)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxmc)
        Me.Controls.Add(Me.TextBoxic)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxbd)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxhc)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxbc2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxbc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxbc1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form32"
        Me.Text = "桥梁设计水位计算--参数输入(有河滩)"
        Me.ResumeLayout(False)

    End Sub

End Class
