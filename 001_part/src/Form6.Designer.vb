Partial Class Form6
    Inherits System.Windows.Forms.Form

    '窗体重写 dispose 以清理组件列表。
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtH As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtQt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtQc As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtQp As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtBc As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtL As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtLo As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtVp As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TxtLmd As System.Windows.Forms.TextBox
    Friend WithEvents TxtB As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TxtHmc As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtBc1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtHcavg As System.Windows.Forms.TextBox
    Friend WithEvents TxtDcavg As System.Windows.Forms.TextBox
    Friend WithEvents TxtP As System.Windows.Forms.TextBox
    Friend WithEvents TxtBt1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtHt1avg As System.Windows.Forms.TextBox
    Friend WithEvents TxtHmt As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TxtIl As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtHh As System.Windows.Forms.TextBox
    Friend WithEvents TxtPp As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TxtHtavg As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TxtDavg As System.Windows.Forms.TextBox
    Friend WithEvents TxtB1 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TxtVh1 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TxtKkac As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxVc As System.Windows.Forms.TextBox
    Friend WithEvents Labelvc As System.Windows.Forms.Label

    '注意：以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtVh1 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TxtDavg = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TxtHtavg = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtHh = New System.Windows.Forms.TextBox()
        Me.TxtPp = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TxtIl = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtBt1 = New System.Windows.Forms.TextBox()
        Me.TxtHt1avg = New System.Windows.Forms.TextBox()
        Me.TxtHmt = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtP = New System.Windows.Forms.TextBox()
        Me.TxtDcavg = New System.Windows.Forms.TextBox()
        Me.TxtHcavg = New System.Windows.Forms.TextBox()
        Me.TxtBc1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtHmc = New System.Windows.Forms.TextBox()
        Me.TxtB = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TxtLo = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtVp = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtLmd = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtBc = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtL = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtQp = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtQt2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtQc = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtH = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtKkac = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TxtB1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBoxVc = New System.Windows.Forms.TextBox()
        Me.Labelvc = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxVc)
        Me.GroupBox1.Controls.Add(Me.Labelvc)
        Me.GroupBox1.Controls.Add(Me.TxtVh1)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.TxtDavg)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.TxtHtavg)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.TxtHh)
        Me.GroupBox1.Controls.Add(Me.TxtPp)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.TxtIl)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TxtBt1)
        Me.GroupBox1.Controls.Add(Me.TxtHt1avg)
        Me.GroupBox1.Controls.Add(Me.TxtHmt)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.TxtP)
        Me.GroupBox1.Controls.Add(Me.TxtDcavg)
        Me.GroupBox1.Controls.Add(Me.TxtHcavg)
        Me.GroupBox1.Controls.Add(Me.TxtBc1)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TxtHmc)
        Me.GroupBox1.Controls.Add(Me.TxtB)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.TxtLo)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TxtVp)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TxtLmd)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TxtBc)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TxtL)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TxtQp)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TxtQt2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtQc)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtH)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(712, 360)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = ""
        Me.GroupBox1.Text = "计算参数输入："
        '
        'TxtVh1
        '
        Me.TxtVh1.Location = New System.Drawing.Point(416, 288)
        Me.TxtVh1.Name = "TxtVh1"
        Me.TxtVh1.Size = New System.Drawing.Size(64, 21)
        Me.TxtVh1.TabIndex = 57
        Me.TxtVh1.Text = ""
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(336, 288)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 24)
        Me.Label28.TabIndex = 56
        Me.Label28.Text = "VH1（m/s）"
        '
        'TxtDavg
        '
        Me.TxtDavg.Location = New System.Drawing.Point(264, 288)
        Me.TxtDavg.Name = "TxtDavg"
        Me.TxtDavg.Size = New System.Drawing.Size(64, 21)
        Me.TxtDavg.TabIndex = 55
        Me.TxtDavg.Text = ""
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(168, 288)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 24)
        Me.Label26.TabIndex = 53
        Me.Label26.Text = "d平均(mm)"
        '
        'TxtHtavg
        '
        Me.TxtHtavg.Location = New System.Drawing.Point(416, 248)
        Me.TxtHtavg.Name = "TxtHtavg"
        Me.TxtHtavg.Size = New System.Drawing.Size(64, 21)
        Me.TxtHtavg.TabIndex = 51
        Me.TxtHtavg.Text = ""
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(336, 248)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 24)
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "ht平均(m)"
        '
        'TxtHh
        '
        Me.TxtHh.Location = New System.Drawing.Point(264, 248)
        Me.TxtHh.Name = "TxtHh"
        Me.TxtHh.Size = New System.Drawing.Size(64, 21)
        Me.TxtHh.TabIndex = 49
        Me.TxtHh.Text = ""
        '
        'TxtPp
        '
        Me.TxtPp.Location = New System.Drawing.Point(88, 248)
        Me.TxtPp.Name = "TxtPp"
        Me.TxtPp.Size = New System.Drawing.Size(64, 21)
        Me.TxtPp.TabIndex = 48
        Me.TxtPp.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(184, 248)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 24)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "h(m)"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(32, 248)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 24)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "P"
        '
        'TxtIl
        '
        Me.TxtIl.Location = New System.Drawing.Point(616, 208)
        Me.TxtIl.Name = "TxtIl"
        Me.TxtIl.Size = New System.Drawing.Size(64, 21)
        Me.TxtIl.TabIndex = 45
        Me.TxtIl.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(544, 208)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 24)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "IL"
        '
        'TxtBt1
        '
        Me.TxtBt1.Location = New System.Drawing.Point(416, 208)
        Me.TxtBt1.Name = "TxtBt1"
        Me.TxtBt1.Size = New System.Drawing.Size(64, 21)
        Me.TxtBt1.TabIndex = 43
        Me.TxtBt1.Text = ""
        '
        'TxtHt1avg
        '
        Me.TxtHt1avg.Location = New System.Drawing.Point(264, 208)
        Me.TxtHt1avg.Name = "TxtHt1avg"
        Me.TxtHt1avg.Size = New System.Drawing.Size(64, 21)
        Me.TxtHt1avg.TabIndex = 42
        Me.TxtHt1avg.Text = ""
        '
        'TxtHmt
        '
        Me.TxtHmt.Location = New System.Drawing.Point(88, 208)
        Me.TxtHmt.Name = "TxtHmt"
        Me.TxtHmt.Size = New System.Drawing.Size(64, 21)
        Me.TxtHmt.TabIndex = 41
        Me.TxtHmt.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(336, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 16)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "Bt'(m)"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(176, 208)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 24)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "ht'平均(m)"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(16, 208)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 24)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "hmt(m)"
        '
        'TxtP
        '
        Me.TxtP.Location = New System.Drawing.Point(616, 168)
        Me.TxtP.Name = "TxtP"
        Me.TxtP.Size = New System.Drawing.Size(64, 21)
        Me.TxtP.TabIndex = 36
        Me.TxtP.Text = ""
        '
        'TxtDcavg
        '
        Me.TxtDcavg.Location = New System.Drawing.Point(416, 168)
        Me.TxtDcavg.Name = "TxtDcavg"
        Me.TxtDcavg.Size = New System.Drawing.Size(64, 21)
        Me.TxtDcavg.TabIndex = 34
        Me.TxtDcavg.Text = ""
        '
        'TxtHcavg
        '
        Me.TxtHcavg.Location = New System.Drawing.Point(264, 168)
        Me.TxtHcavg.Name = "TxtHcavg"
        Me.TxtHcavg.Size = New System.Drawing.Size(64, 21)
        Me.TxtHcavg.TabIndex = 33
        Me.TxtHcavg.Text = ""
        '
        'TxtBc1
        '
        Me.TxtBc1.Location = New System.Drawing.Point(88, 168)
        Me.TxtBc1.Name = "TxtBc1"
        Me.TxtBc1.Size = New System.Drawing.Size(64, 21)
        Me.TxtBc1.TabIndex = 32
        Me.TxtBc1.Text = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(504, 168)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 24)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "ρ(千克/立方米)"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(336, 168)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 24)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "dc平均(mm)"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(176, 168)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 24)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "hc平均(m)"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(24, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 24)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Bc'(m)"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(312, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 24)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Hmc(m)"
        '
        'TxtHmc
        '
        Me.TxtHmc.Location = New System.Drawing.Point(368, 24)
        Me.TxtHmc.Name = "TxtHmc"
        Me.TxtHmc.Size = New System.Drawing.Size(64, 21)
        Me.TxtHmc.TabIndex = 25
        Me.TxtHmc.Text = ""
        '
        'TxtB
        '
        Me.TxtB.Location = New System.Drawing.Point(64, 24)
        Me.TxtB.Name = "TxtB"
        Me.TxtB.Size = New System.Drawing.Size(64, 21)
        Me.TxtB.TabIndex = 24
        Me.TxtB.Text = ""
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"不考虑", "要考虑"})
        Me.ComboBox2.Location = New System.Drawing.Point(192, 96)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(64, 20)
        Me.ComboBox2.TabIndex = 23
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"能", "不能"})
        Me.ComboBox1.Location = New System.Drawing.Point(600, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(88, 20)
        Me.ComboBox1.TabIndex = 22
        '
        'TxtLo
        '
        Me.TxtLo.Location = New System.Drawing.Point(192, 136)
        Me.TxtLo.Name = "TxtLo"
        Me.TxtLo.Size = New System.Drawing.Size(64, 21)
        Me.TxtLo.TabIndex = 21
        Me.TxtLo.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 136)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 24)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Lo(m)（若考虑不等跨影响，则该项可不输）"
        '
        'TxtVp
        '
        Me.TxtVp.Location = New System.Drawing.Point(552, 128)
        Me.TxtVp.Name = "TxtVp"
        Me.TxtVp.Size = New System.Drawing.Size(64, 21)
        Me.TxtVp.TabIndex = 19
        Me.TxtVp.Text = ""
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(472, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 24)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Vp(m/s)"
        '
        'TxtLmd
        '
        Me.TxtLmd.Location = New System.Drawing.Point(344, 128)
        Me.TxtLmd.Name = "TxtLmd"
        Me.TxtLmd.Size = New System.Drawing.Size(64, 21)
        Me.TxtLmd.TabIndex = 17
        Me.TxtLmd.Text = ""
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.Location = New System.Drawing.Point(288, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 24)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "λ"
        '
        'TxtBc
        '
        Me.TxtBc.Location = New System.Drawing.Point(552, 96)
        Me.TxtBc.Name = "TxtBc"
        Me.TxtBc.Size = New System.Drawing.Size(64, 21)
        Me.TxtBc.TabIndex = 15
        Me.TxtBc.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(488, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Bc(m)"
        '
        'TxtL
        '
        Me.TxtL.Location = New System.Drawing.Point(344, 96)
        Me.TxtL.Name = "TxtL"
        Me.TxtL.Size = New System.Drawing.Size(64, 21)
        Me.TxtL.TabIndex = 13
        Me.TxtL.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(296, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 24)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "L(m)"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 32)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "是否要考虑桥梁不等跨对桥墩水流侧向压缩系数的影响："
        '
        'TxtQp
        '
        Me.TxtQp.Location = New System.Drawing.Point(552, 64)
        Me.TxtQp.Name = "TxtQp"
        Me.TxtQp.Size = New System.Drawing.Size(64, 21)
        Me.TxtQp.TabIndex = 10
        Me.TxtQp.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(432, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Qp（立方米/秒）"
        '
        'TxtQt2
        '
        Me.TxtQt2.Location = New System.Drawing.Point(344, 64)
        Me.TxtQt2.Name = "TxtQt2"
        Me.TxtQt2.Size = New System.Drawing.Size(64, 21)
        Me.TxtQt2.TabIndex = 8
        Me.TxtQt2.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(208, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Qt''（立方米/秒）"
        '
        'TxtQc
        '
        Me.TxtQc.Location = New System.Drawing.Point(112, 64)
        Me.TxtQc.Name = "TxtQc"
        Me.TxtQc.Size = New System.Drawing.Size(64, 21)
        Me.TxtQc.TabIndex = 6
        Me.TxtQc.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 24)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Qc(立方米/秒)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(472, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 32)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "建桥后桥下河槽能否扩宽至全桥"
        '
        'TxtH
        '
        Me.TxtH.Location = New System.Drawing.Point(200, 24)
        Me.TxtH.Name = "TxtH"
        Me.TxtH.Size = New System.Drawing.Size(64, 21)
        Me.TxtH.TabIndex = 3
        Me.TxtH.Tag = "阿尔泰噶"
        Me.TxtH.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(152, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "H(m)"
        '
        'Label2
        '
        Me.Label2.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "B(m)"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.TxtKkac)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.TxtB1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Location = New System.Drawing.Point(16, 312)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(672, 40)
        Me.Panel1.TabIndex = 62
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(368, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 16)
        Me.Label30.TabIndex = 59
        Me.Label30.Text = "K§"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(216, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 16)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "B1(m)"
        '
        'TxtKkac
        '
        Me.TxtKkac.Location = New System.Drawing.Point(408, 8)
        Me.TxtKkac.Name = "TxtKkac"
        Me.TxtKkac.Size = New System.Drawing.Size(64, 21)
        Me.TxtKkac.TabIndex = 60
        Me.TxtKkac.Text = ""
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(16, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(184, 16)
        Me.Label29.TabIndex = 58
        Me.Label29.Text = "直接或让程序帮助输入：B1及K§"
        '
        'TxtB1
        '
        Me.TxtB1.Location = New System.Drawing.Point(272, 8)
        Me.TxtB1.Name = "TxtB1"
        Me.TxtB1.Size = New System.Drawing.Size(64, 21)
        Me.TxtB1.TabIndex = 54
        Me.TxtB1.Text = ""
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(504, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(96, 22)
        Me.Button3.TabIndex = 61
        Me.Button3.Text = "程序帮助"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(192, 400)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "确定"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(456, 400)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 24)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "取消"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 500000000
        Me.ToolTip1.InitialDelay = 200
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'TextBoxVc
        '
        Me.TextBoxVc.Location = New System.Drawing.Point(616, 256)
        Me.TextBoxVc.Name = "TextBoxVc"
        Me.TextBoxVc.Size = New System.Drawing.Size(64, 21)
        Me.TextBoxVc.TabIndex = 64
        Me.TextBoxVc.Text = ""
        '
        'Labelvc
        '
        Me.Labelvc.Location = New System.Drawing.Point(536, 256)
        Me.Labelvc.Name = "Labelvc"
        Me.Labelvc.Size = New System.Drawing.Size(56, 24)
        Me.Labelvc.TabIndex = 63
        Me.Labelvc.Text = "Vc(m/s)"
        '
        'Form6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(744, 430)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form6"
        Me.Text = "计算参数"
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
