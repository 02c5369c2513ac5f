''' <summary>
''' Collects the channel, flow and riverbed inputs for a bridge scour calculation and checks that
''' the core ones are filled in. It then records each entered value twice: into the Excel worksheet
''' `mysheet`, and as "name=value" lines appended to the text file `myfile`. Load attaches
''' explanatory tooltips, including two coefficient lookup tables, to each label and its text box.
''' The next button opens `mystream` and calls openExcelFile before writing any cell, then closes
''' the stream before calling closeExcelFile, and finally hands control to frm2. The other two
''' buttons clear the pier-type flags LX11 and LX12 and restore the B1/K§ prompt before returning to
''' frm5 or moving on to frm10.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' InitializeComponent must run before any control is touched, because Load and every handler
    ''' below read or set controls it creates.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Proceeds only when nine fields are non-empty: B, H, hmc, Qc, Qt'', Qp, Vp and both combo
    ''' boxes. The check is for emptiness only, so text that is not a number passes straight
    ''' through. The remaining boxes (L, Bc, λ, Lo and others) may be blank, and their empty text is
    ''' then written out as-is.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Restores the B1/K§ prompt on each click, so whatever wording was set elsewhere is
        ' replaced before leaving this form.
        frm6.Label29.Text = " 直接或让程序帮助输入：B1及K§"
        frm6.Label30.Text = "K§"
        If TxtB.Text = "" Or TxtH.Text = "" Or TxtHmc.Text = "" Or TxtQc.Text = "" Or TxtQt2.Text = "" Or TxtQp.Text = "" Or TxtVp.Text = "" Or ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            MsgBox("计算参数输入不完整，请仔细检查并补充输入")
            ' In the incomplete branch neither the file nor the workbook is opened; the form stays
            ' on screen so the user can fill the gaps.
            frm6.Show()
        Else
            '将本窗体的计算参数复制到Excel表格上
            mystream = New IO.StreamWriter(myfile, True)     '创建输出流实例
            ' The writer above is created with append set to True, so each successful run adds
            ' another "计算参数" section to myfile instead of replacing it. openExcelFile has to run
            ' before the first Cells assignment, since every write below goes through mysheet.
            Call openExcelFile()    '打开Excel
            ' Chr(13)+Chr(10) is a CR/LF pair, giving each text entry its own line.
            mystream.Write("计算参数" + Chr(13) + Chr(10)) '写入文本参数
            ' Column 3 holds the parameter names and column 4 holds their values on the same row.
            ' Rows 3 to 36 carry the parameters, rows 40, 50 and 60 open the pier-type 10, 11 and
            ' 12 blocks, and Vc sits apart at row 1, columns 7 and 8. Moving a name to another row
            ' means moving its value write to the same row.
            mysheet.Cells(2, 3) = "计算参数名称" '写入Excel表格
            mysheet.Cells(3, 3) = "B"
            mysheet.Cells(4, 3) = "H"
            mysheet.Cells(5, 3) = "建桥后桥下河槽能否扩宽至全桥："
            mysheet.Cells(6, 3) = "Qc"
            ' Inside a VB string a single quote needs no escaping, so this cell reads Qt''
            ' exactly; only double quotes must be doubled.
            mysheet.Cells(7, 3) = "Qt''"
            mysheet.Cells(8, 3) = "Qp"
            mysheet.Cells(9, 3) = "L"
            mysheet.Cells(10, 3) = "Bc"
            mysheet.Cells(11, 3) = "λ"
            mysheet.Cells(12, 3) = "Vp"
            mysheet.Cells(13, 3) = "Lo"
            mysheet.Cells(14, 3) = "是否考虑不等跨对mu的影响："
            mysheet.Cells(15, 3) = "hmc"
            mysheet.Cells(16, 3) = "Bc'"
            mysheet.Cells(17, 3) = "hc平均"
            mysheet.Cells(18, 3) = "dc平均"
            mysheet.Cells(19, 3) = "E"
            mysheet.Cells(20, 3) = "ρ"
            mysheet.Cells(25, 3) = "hmt"
            mysheet.Cells(26, 3) = "ht'avg"
            mysheet.Cells(27, 3) = "Bt1"
            mysheet.Cells(28, 3) = "htavg"
            mysheet.Cells(30, 3) = "IL"
            mysheet.Cells(31, 3) = "P"
            mysheet.Cells(32, 3) = "h"
            mysheet.Cells(33, 3) = "B1"
            mysheet.Cells(34, 3) = "dAvg"
            mysheet.Cells(35, 3) = "Vh1"
            mysheet.Cells(36, 3) = "K§"
            mysheet.Cells(40, 3) = "类型10"
            mysheet.Cells(1, 7) = "Vc="
            mysheet.Cells(50, 3) = "类型11"
            mysheet.Cells(51, 3) = "c="
            mysheet.Cells(52, 3) = "z="
            mysheet.Cells(53, 3) = "h="
            mysheet.Cells(54, 3) = "hby="
            mysheet.Cells(55, 3) = "d="
            mysheet.Cells(60, 3) = "类型12"
            mysheet.Cells(61, 3) = "ka="
            mysheet.Cells(62, 3) = "kzh="
            mysheet.Cells(63, 3) = "hby="

            ' Each value goes to the sheet and the text file in turn. For example, TxtB holding
            ' 120 puts "120" into row 3, column 4 and appends the line "B=120".
            mysheet.Cells(3, 4) = TxtB.Text
            mystream.Write("B=" + TxtB.Text + Chr(13) + Chr(10))
            mysheet.Cells(4, 4) = TxtH.Text
            mystream.Write("H=" + TxtH.Text + Chr(13) + Chr(10))
            mysheet.Cells(5, 4) = ComboBox1.Text
            mystream.Write("建桥后桥下河槽能否扩宽至全桥：" + ComboBox1.Text + Chr(13) + Chr(10))
            mysheet.Cells(6, 4) = TxtQc.Text
            mystream.Write("Qc=" + TxtQc.Text + Chr(13) + Chr(10))
            mysheet.Cells(7, 4) = TxtQt2.Text
            mystream.Write("Qt''=" + TxtQt2.Text + Chr(13) + Chr(10))
            mysheet.Cells(8, 4) = TxtQp.Text
            mystream.Write("Qp=" + TxtQp.Text + Chr(13) + Chr(10))
            mysheet.Cells(9, 4) = TxtL.Text
            mystream.Write("L=" + TxtL.Text + Chr(13) + Chr(10))
            mysheet.Cells(10, 4) = TxtBc.Text
            mystream.Write("Bc=" + TxtBc.Text + Chr(13) + Chr(10))
            mysheet.Cells(11, 4) = TxtLmd.Text
            mystream.Write("λ=" + TxtLmd.Text + Chr(13) + Chr(10))
            mysheet.Cells(12, 4) = TxtVp.Text
            mystream.Write("Vp=" + TxtVp.Text + Chr(13) + Chr(10))
            mysheet.Cells(13, 4) = TxtLo.Text
            mystream.Write("Lo=" + TxtLo.Text + Chr(13) + Chr(10))
            mysheet.Cells(14, 4) = ComboBox2.Text
            mystream.Write("是否考虑不等跨对mu的影响：" + ComboBox2.Text + Chr(13) + Chr(10))
            mysheet.Cells(15, 4) = TxtHmc.Text
            mystream.Write("hmc=" + TxtHmc.Text + Chr(13) + Chr(10))
            mysheet.Cells(16, 4) = TxtBc1.Text
            mystream.Write("Bc'=" + TxtBc1.Text + Chr(13) + Chr(10))
            mysheet.Cells(17, 4) = TxtHcavg.Text
            mystream.Write("hc平均=" + TxtHcavg.Text + Chr(13) + Chr(10))
            mysheet.Cells(18, 4) = TxtDcavg.Text
            mystream.Write("dc平均=" + TxtDcavg.Text + Chr(13) + Chr(10))
            ' ρ at row 20 comes from TxtP, while the separate "P" row 31 takes TxtPp; the two
            ' boxes are not interchangeable.
            mysheet.Cells(20, 4) = TxtP.Text
            mystream.Write("ρ=" + TxtP.Text + Chr(13) + Chr(10))
            mysheet.Cells(25, 4) = TxtHmt.Text
            mystream.Write("hmt=" + TxtHmt.Text + Chr(13) + Chr(10))
            mysheet.Cells(26, 4) = TxtHt1avg.Text
            mystream.Write("ht'Avg=" + TxtHt1avg.Text + Chr(13) + Chr(10))
            mysheet.Cells(27, 4) = TxtBt1.Text
            ' The text file labels this value "Bt'" while the sheet row says "Bt1"; both come from
            ' TxtBt1.
            mystream.Write("Bt'=" + TxtBt1.Text + Chr(13) + Chr(10))
            mysheet.Cells(28, 4) = TxtHtavg.Text
            mystream.Write("htAvg=" + TxtHtavg.Text + Chr(13) + Chr(10))
            mysheet.Cells(30, 4) = TxtIl.Text
            mystream.Write("IL=" + TxtIl.Text + Chr(13) + Chr(10))
            mysheet.Cells(31, 4) = TxtPp.Text
            mystream.Write("P=" + TxtPp.Text + Chr(13) + Chr(10))
            mysheet.Cells(32, 4) = TxtHh.Text
            mystream.Write("h=" + TxtHh.Text + Chr(13) + Chr(10))
            mysheet.Cells(33, 4) = TxtB1.Text
            mystream.Write("B1=" + TxtB1.Text + Chr(13) + Chr(10))
            mysheet.Cells(34, 4) = TxtDavg.Text
            mystream.Write("dAvg=" + TxtDavg.Text + Chr(13) + Chr(10))
            mysheet.Cells(35, 4) = TxtVh1.Text
            mystream.Write("Vh1=" + TxtVh1.Text + Chr(13) + Chr(10))
            mysheet.Cells(36, 4) = TxtKkac.Text
            mystream.Write("K§=" + TxtKkac.Text + Chr(13) + Chr(10))
            ' LX10, LX11 and LX12 are flags rather than text boxes, so the text lines use & for
            ' joining. & converts a Boolean to "True" or "False", whereas + with a Boolean would
            ' try a numeric conversion of the string instead.
            mysheet.Cells(40, 4) = LX10
            ' Doubled quotes inside the literal put quotation marks around 类型10 in the output
            ' line.
            mystream.Write("桥墩类型是否为""类型10""：" & LX10 & Chr(13) & Chr(10))
            ' Vc is written beside the main layout, at the top of columns 7 and 8, and its text
            ' line appends the unit m/s.
            mysheet.Cells(1, 8) = TextBoxVc.Text
            mystream.Write("河槽平均流速Vc=" + TextBoxVc.Text + "(m/s)" + Chr(13) + Chr(10))
            mysheet.Cells(50, 4) = LX11
            mystream.Write("桥墩类型是否为""类型11""：" & LX11 & Chr(13) & Chr(10))
            mysheet.Cells(51, 4) = lx11c
            mystream.Write("c=：" & lx11c & "m" & Chr(13) & Chr(10))
            mysheet.Cells(52, 4) = lx11z
            mystream.Write("z=：" & lx11z & "m" & Chr(13) & Chr(10))
            mysheet.Cells(53, 4) = lx11h
            mystream.Write("h=：" & lx11h & "m" & Chr(13) & Chr(10))
            ' hby reaches the sheet before d, but in the text file the hby line follows the d
            ' line, so the two outputs list these values in a different order.
            mysheet.Cells(54, 4) = lx11hby
            mysheet.Cells(55, 4) = lx11d
            mystream.Write("d=：" & lx11d & "m" & Chr(13) & Chr(10))
            mystream.Write("按""类型1""墩形计算的局部冲刷深度hby=：" & lx11hby & "m" & Chr(13) & Chr(10))
            mysheet.Cells(60, 4) = LX12
            mystream.Write("桥墩类型是否为""类型12""：" & LX12 & Chr(13) & Chr(10))
            mysheet.Cells(61, 4) = lx12ka
            mystream.Write("ka=""：" & lx12ka & Chr(13) & Chr(10))
            mysheet.Cells(62, 4) = lx12kzh
            ' lx12kzh is the pier shape coefficient for the type-12 combined pier; like ka and hby
            ' it is written without a unit suffix.
            mystream.Write("工字承台大直径基桩组合墩墩形系数Kzh=：" & lx12kzh & Chr(13) & Chr(10))
            mysheet.Cells(63, 4) = lx12hby
            mystream.Write("按""类型1""墩形计算的局部冲刷深度hby=：" & lx12hby & Chr(13) & Chr(10))

            ' Closing the writer flushes the buffered lines into myfile. This is done before Excel
            ' is closed and before the form hides, so both outputs are finished by the time frm2
            ' appears.
            mystream.Close()    '关闭输出流实例
            Call closeExcelFile()   '关闭Excel
            Me.Hide()
            ' frm2 is shown with its Label1 and Button1 made visible, exposing the next step once
            ' this form's inputs are recorded.
            frm2.Show()
            frm2.Label1.Visible = True
            frm2.Button1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each tooltip is attached to both a label and its text box, so hovering over either shows the
    ''' same explanation. Only these hints are set here; no field values are initialised.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTip1.SetToolTip(Label2, "平滩水位时河槽宽度")
        ToolTip1.SetToolTip(TxtB, "平滩水位时河槽宽度")
        ToolTip1.SetToolTip(Label3, "平滩水位时河槽平均水深")
        ToolTip1.SetToolTip(TxtH, "平滩水位时河槽平均水深")
        ToolTip1.SetToolTip(Label14, "桥下河槽最大水深")
        ToolTip1.SetToolTip(TxtHmc, "桥下河槽最大水深")
        ToolTip1.SetToolTip(Label6, "天然状态下河槽流量")
        ToolTip1.SetToolTip(TxtQc, "天然状态下河槽流量")
        ToolTip1.SetToolTip(Label5, "天然状态下桥下河滩部分通过的流量")
        ToolTip1.SetToolTip(TxtQt2, "天然状态下桥下河滩部分通过的流量")
        ToolTip1.SetToolTip(Label7, "桥下设计流量")
        ToolTip1.SetToolTip(TxtQp, "桥下设计流量")
        ToolTip1.SetToolTip(Label11, " 桥孔全长")
        ToolTip1.SetToolTip(TxtL, "桥孔全长")
        ToolTip1.SetToolTip(Label10, " 河槽宽度")
        ToolTip1.SetToolTip(TxtBc, " 河槽宽度")
        ToolTip1.SetToolTip(Label9, " 单孔净跨径")
        ToolTip1.SetToolTip(TxtLo, " 单孔净跨径")
        ToolTip1.SetToolTip(Label13, " 设计水位下，桥墩阻水面积与桥下过水面积的比值")
        ToolTip1.SetToolTip(TxtLmd, " 设计水位下，桥墩阻水面积与桥下过水面积的比值")
        ToolTip1.SetToolTip(Label12, " 设计流速")
        ToolTip1.SetToolTip(TxtVp, " 设计流速")
        ToolTip1.SetToolTip(Label15, " 桥下河槽部分桥孔过水净宽，当桥下河槽扩宽至全桥时，Bc'即为全桥桥孔过水净宽")
        ToolTip1.SetToolTip(TxtBc1, " 桥下河槽部分桥孔过水净宽，当桥下河槽扩宽至全桥时，Bc'即为全桥桥孔过水净宽")
        ToolTip1.SetToolTip(Label16, "桥下河槽平均水深")
        ToolTip1.SetToolTip(TxtHcavg, "桥下河槽平均水深")
        ToolTip1.SetToolTip(Label17, "河槽泥砂平均粒径")
        ToolTip1.SetToolTip(TxtDcavg, "河槽泥砂平均粒径")
        ToolTip1.SetToolTip(Label19, "含砂量（采用历年汛期月最大含砂量平均值）")
        ToolTip1.SetToolTip(TxtP, "含砂量（采用历年汛期月最大含砂量平均值）")
        ToolTip1.SetToolTip(Label22, "桥下河滩最大水深")
        ToolTip1.SetToolTip(TxtHmt, "桥下河滩最大水深")
        ToolTip1.SetToolTip(Label21, "桥下河滩平均水深")
        ToolTip1.SetToolTip(TxtHt1avg, "桥下河滩平均水深")
        ToolTip1.SetToolTip(Label20, "河滩部分桥孔净长")
        ToolTip1.SetToolTip(TxtBt1, "河滩部分桥孔净长")
        ' The IL ranges in this hint (0.16~1.19 for general scour, 0.16~1.48 for local pier scour)
        ' are advice only; Button1 does not check them.
        ToolTip1.SetToolTip(Label18, "冲刷坑范围内粘性土液性指数，对一般冲刷IL范围为：0.16~1.19，对桥墩局部冲刷IL范围为：0.16~1.48")
        ToolTip1.SetToolTip(TxtIl, "冲刷坑范围内粘性土液性指数，对一般冲刷IL范围为：0.16~1.19，对桥墩局部冲刷IL范围为：0.16~1.48")
        ToolTip1.SetToolTip(Label23, "冲刷前桥台处水深")
        ToolTip1.SetToolTip(TxtHh, "冲刷前桥台处水深")
        ToolTip1.SetToolTip(Label25, "河滩平均水深")
        ToolTip1.SetToolTip(TxtHtavg, "河滩平均水深")
        ToolTip1.SetToolTip(Label27, "桥墩计算宽度")
        ToolTip1.SetToolTip(TxtB1, "桥墩计算宽度")
        ToolTip1.SetToolTip(Label26, "河床泥砂平均粒径")
        ToolTip1.SetToolTip(TxtDavg, "河床泥砂平均粒径")
        ' The multi-line tooltip for P is a table of scour coefficients by river type, drawn with
        ' CR/LF line breaks and space-padded columns. The same text is repeated for TxtPp, so an
        ' edit to one copy must be made to the other.
        ToolTip1.SetToolTip(Label24, "                            冲刷系数                 " + Chr(13) + Chr(10) + "-----------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                            "|      河流类型                  |冲刷系数|           附注            |" + Chr(13) + Chr(10) + "-----------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                            "|山区 (峡谷段）                  |1.0~1.2 |           无滩            |" + Chr(13) + Chr(10) + _
                            "|山区 （开阔段）                 |1.1~1.4 |           有滩            |" + Chr(13) + Chr(10) + "-----------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                            "|山前区（半山区稳定段包括丘陵区）|1.2~1.4 |在断面平均水深<=1m 时，才能|" + Chr(13) + Chr(10) + "|山前区（变迁性河段）            |1.2~1.8 |使用接近1.8的较大值        | " + Chr(13) + Chr(10) + _
                            "-----------------------------------------------------------------------" + Chr(13) + Chr(10) + "|平原区                          |1.1~1.4 |                           | " + Chr(13) + Chr(10) + _
                            "-----------------------------------------------------------------------")
        ToolTip1.SetToolTip(TxtPp, "                            冲刷系数                 " + Chr(13) + Chr(10) + "-----------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                            "|      河流类型                  |冲刷系数|           附注            |" + Chr(13) + Chr(10) + "-----------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                            "|山区 (峡谷段）                  |1.0~1.2 |           无滩            |" + Chr(13) + Chr(10) + _
                            "|山区 （开阔段）                 |1.1~1.4 |           有滩            |" + Chr(13) + Chr(10) + "-----------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                            "|山前区（半山区稳定段包括丘陵区）|1.2~1.4 |在断面平均水深<=1m 时，才能|" + Chr(13) + Chr(10) + "|山前区（变迁性河段）            |1.2~1.8 |使用接近1.8的较大值        | " + Chr(13) + Chr(10) + _
                            "-----------------------------------------------------------------------" + Chr(13) + Chr(10) + "|平原区                          |1.1~1.4 |                           | " + Chr(13) + Chr(10) + _
                            "-----------------------------------------------------------------------")
        ' The tooltip for Vh1 is a table of non-scouring velocities at 1 m water depth, keyed by
        ' bed material and grain size d in mm. Label28 repeats the identical text.
        ToolTip1.SetToolTip(TxtVh1, "                     附录十五     水深1m时非粘性土不冲刷流速 VH1 表            " + Chr(13) + Chr(10) + "--------------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                        "|   河床泥砂   |   d(mm)  | VH1(m/s)||   河床泥砂   |   d(mm)  | VH1(m/s)|" + Chr(13) + Chr(10) + "--------------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                        "|砂 (细）      |0.05~0.25 |0.35~0.32||卵石 (小）    |20  ~40   |1.50~2.00|" + Chr(13) + Chr(10) + "|砂 (中）      |0.25~0.50 |0.32~0.40||卵石 (中）    |40  ~60   |2.00~2.30|" + Chr(13) + Chr(10) + _
                        "|砂 (粗）      |0.50~2.00 |0.40~0.60||卵石 (大）    |60  ~200  |2.30~3.60|" + Chr(13) + Chr(10) + "--------------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                        "|圆砾（小）    |2.00~5.00 |0.60~0.90||漂石 (小）    |200 ~400  |3.60~4.70|" + Chr(13) + Chr(10) + "|圆砾(中）     |5.00~10.00|0.90~1.20||漂石 (中）    |400 ~800  |4.70~6.00|" + Chr(13) + Chr(10) + _
                        "|圆砾(大）     | 10 ~ 20  |1.20~1.50||漂石 (大）    |   >800   |   >6.00 |" + Chr(13) + Chr(10) + "--------------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                        "表中d为河床泥砂的粒径")
        ToolTip1.SetToolTip(Label28, "                     附录十五     水深1m时非粘性土不冲刷流速 VH1 表            " + Chr(13) + Chr(10) + "--------------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                        "|   河床泥砂   |   d(mm)  | VH1(m/s)||   河床泥砂   |   d(mm)  | VH1(m/s)|" + Chr(13) + Chr(10) + "--------------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                        "|砂 (细）      |0.05~0.25 |0.35~0.32||卵石 (小）    |20  ~40   |1.50~2.00|" + Chr(13) + Chr(10) + "|砂 (中）      |0.25~0.50 |0.32~0.40||卵石 (中）    |40  ~60   |2.00~2.30|" + Chr(13) + Chr(10) + _
                        "|砂 (粗）      |0.50~2.00 |0.40~0.60||卵石 (大）    |60  ~200  |2.30~3.60|" + Chr(13) + Chr(10) + "--------------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                        "|圆砾（小）    |2.00~5.00 |0.60~0.90||漂石 (小）    |200 ~400  |3.60~4.70|" + Chr(13) + Chr(10) + "|圆砾(中）     |5.00~10.00|0.90~1.20||漂石 (中）    |400 ~800  |4.70~6.00|" + Chr(13) + Chr(10) + _
                        "|圆砾(大）     | 10 ~ 20  |1.20~1.50||漂石 (大）    |   >800   |   >6.00 |" + Chr(13) + Chr(10) + "--------------------------------------------------------------------------" + Chr(13) + Chr(10) + _
                        "表中d为河床泥砂的粒径")
        ToolTip1.SetToolTip(Label30, "墩形系数")
        ToolTip1.SetToolTip(TxtKkac, "墩形系数")
        ToolTip1.SetToolTip(Labelvc, "河槽平均流速（m/s）")
        ToolTip1.SetToolTip(TextBoxVc, "河槽平均流速（m/s）")
    End Sub

    ''' <summary>
    ''' Going back to frm5 clears LX11 and LX12 so an earlier pier-type choice does not carry into
    ''' the next pass. LX10 and the B1 and K§ boxes keep their current values.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        LX12 = False
        LX11 = False
        frm6.Label29.Text = " 直接或让程序帮助输入：B1及K§"
        frm6.Label30.Text = "K§"
        Me.Hide()
        frm5.Show()
    End Sub

    ''' <summary>
    ''' Moving to frm10 resets the same flags and prompt, and also empties TxtB1 and TxtKkac so B1
    ''' and K§ can be entered again or filled in by the program. LX10 is left unchanged here as
    ''' well.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        LX11 = False
        frm6.Label29.Text = " 直接或让程序帮助输入：B1及K§"
        frm6.Label30.Text = "K§"
        LX12 = False
        frm6.TxtB1.Text = ""
        frm6.TxtKkac.Text = ""
        Me.Hide()
        frm10.Show()
    End Sub
End Class
