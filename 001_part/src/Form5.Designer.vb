Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ChbHc As System.Windows.Forms.CheckBox
    Friend WithEvents ChbHt As System.Windows.Forms.CheckBox
    Friend WithEvents Chb642 As System.Windows.Forms.CheckBox
    Friend WithEvents Chb641 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Chb651 As System.Windows.Forms.CheckBox
    Friend WithEvents Chb652 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ChbHc = New System.Windows.Forms.CheckBox()
        Me.ChbHt = New System.Windows.Forms.CheckBox()
        Me.Chb642 = New System.Windows.Forms.CheckBox()
        Me.Chb641 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Chb651 = New System.Windows.Forms.CheckBox()
        Me.Chb652 = New System.Windows.Forms.CheckBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Aqua
        Me.Label1.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(152, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "选择要计算的内容"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"粘性土", "非粘性土"})
        Me.ComboBox1.Location = New System.Drawing.Point(8, 96)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(128, 20)
        Me.ComboBox1.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "选择土质"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(112, 288)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "确定"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(264, 288)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 24)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "取消"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(160, 96)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(80, 32)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "一般冲刷"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(160, 160)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(144, 24)
        Me.CheckBox2.TabIndex = 10
        Me.CheckBox2.Text = "桥墩局部冲刷"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(160, 216)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(280, 40)
        Me.CheckBox3.TabIndex = 11
        Me.CheckBox3.Text = "桥台冲刷(当桥前无导流堤，而河滩水流较大在桥台附近集中，形成偏斜冲刷时考虑该项)"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 32)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "河段是否为变迁、游荡、宽滩性河段："
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"是", "不是"})
        Me.ComboBox2.Location = New System.Drawing.Point(16, 200)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(128, 20)
        Me.ComboBox2.TabIndex = 13
        '
        'ChbHc
        '
        Me.ChbHc.Location = New System.Drawing.Point(264, 80)
        Me.ChbHc.Name = "ChbHc"
        Me.ChbHc.Size = New System.Drawing.Size(96, 24)
        Me.ChbHc.TabIndex = 14
        Me.ChbHc.Text = "河槽部分"
        Me.ChbHc.Visible = False
        '
        'ChbHt
        '
        Me.ChbHt.Location = New System.Drawing.Point(264, 112)
        Me.ChbHt.Name = "ChbHt"
        Me.ChbHt.Size = New System.Drawing.Size(120, 32)
        Me.ChbHt.TabIndex = 15
        Me.ChbHt.Text = "河滩部分"
        Me.ChbHt.Visible = False
        '
        'Chb642
        '
        Me.Chb642.Location = New System.Drawing.Point(376, 72)
        Me.Chb642.Name = "Chb642"
        Me.Chb642.Size = New System.Drawing.Size(96, 24)
        Me.Chb642.TabIndex = 16
        Me.Chb642.Text = "64-2简化式"
        Me.Chb642.Visible = False
        '
        'Chb641
        '
        Me.Chb641.Location = New System.Drawing.Point(376, 96)
        Me.Chb641.Name = "Chb641"
        Me.Chb641.Size = New System.Drawing.Size(88, 24)
        Me.Chb641.TabIndex = 17
        Me.Chb641.Text = "64-1修正式"
        Me.Chb641.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("宋体", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(232, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 32)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "{"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("宋体", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(336, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 32)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "{"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("宋体", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(248, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 32)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "{"
        '
        'Chb651
        '
        Me.Chb651.Location = New System.Drawing.Point(288, 176)
        Me.Chb651.Name = "Chb651"
        Me.Chb651.Size = New System.Drawing.Size(88, 24)
        Me.Chb651.TabIndex = 21
        Me.Chb651.Text = "65-1修正式"
        Me.Chb651.Visible = False
        '
        'Chb652
        '
        Me.Chb652.Location = New System.Drawing.Point(288, 152)
        Me.Chb652.Name = "Chb652"
        Me.Chb652.Size = New System.Drawing.Size(96, 24)
        Me.Chb652.TabIndex = 20
        Me.Chb652.Text = "65-2式"
        Me.Chb652.Visible = False
        '
        'Timer2
        '
        '
        'Form5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(488, 326)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Chb651)
        Me.Controls.Add(Me.Chb652)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Chb641)
        Me.Controls.Add(Me.Chb642)
        Me.Controls.Add(Me.ChbHt)
        Me.Controls.Add(Me.ChbHc)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form5"
        Me.Text = "选择计算内容"
        Me.ResumeLayout(False)

    End Sub

End Class
