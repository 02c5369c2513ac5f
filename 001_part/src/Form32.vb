' Computes the design water depth of a river cross-section whose flood fills both the main channel
' and its floodplain, then writes a calculation report and opens it. Button1 reads fifteen numeric
' inputs and first checks that the bankfull channel alone cannot carry the design discharge Qp. It
' then checks that the channel plus a full floodplain can carry it. Finally it adjusts the depth
' above the channel bank until the Manning discharge of both parts is within 0.1% of Qp. Each
' failed check hides this form and shows another one, the other buttons only switch forms, and the
' Load handler fills tooltips with input hints and roughness tables.
Option Strict Off
Option Explicit On 
Public Class Form32

    ''' <summary>
    ''' Designer constructor; InitializeComponent has to run before any handler touches the text
    ''' boxes, labels or ToolTip1.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Leaves the calculation without reading any input: hides this form and shows frm33.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        frm33.Show()
    End Sub

    ''' <summary>
    ''' Hides this form and shows frm2; nothing is computed or kept.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        frm2.Show()
    End Sub

    ''' <summary>
    ''' Runs three stages in order: the bankfull channel check, the full channel-plus-floodplain
    ''' check, then the depth search and the report. Any stage that rejects the section exits early,
    ''' before the report file is touched.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Lengths are in metres, areas in square metres, velocities in m/s and discharges in m³/s,
        ' matching the units printed in the report.
        Dim Qp, bd, Bt1, Btz As Double
        Dim Bc1, Bc, Bc2, Hc, it, SBTY, SBT2 As Double '河槽、河滩洪水比降（小数）,第二滩地宽度
        Dim mt, Ht, ic, mc As Double
        Dim Hp As Double     '设计水位
        Dim WCXB, BTXB As Double '河槽、河滩水面宽
        Dim temp As String
        Dim sw As System.IO.StreamWriter
        Dim HC1, HT1, HT2 As Double '河槽水深，上次试算水深，河滩水深
        Try
            ' All fifteen fields are parsed before any is used, so one bad field rejects the whole
            ' set. CDbl follows the current culture, so the decimal separator must match it.
            Bt1 = CDbl(TextBoxbt1.Text)
            Btz = CDbl(TextBoxbtz.Text)
            Bc1 = CDbl(TextBoxbc1.Text)
            Bc = CDbl(TextBoxbc.Text)
            Bc2 = CDbl(TextBoxbc2.Text)
            SBTY = CDbl(TextBoxbty.Text)
            SBT2 = CDbl(TextBoxbt2.Text)
            Hc = CDbl(TextBoxhc.Text)
            Ht = CDbl(TextBoxht.Text)
            ic = CDbl(TextBoxic.Text)
            it = CDbl(TextBoxit.Text)
            mc = CDbl(TextBoxmc.Text)
            mt = CDbl(TextBoxmt.Text)
            Qp = CDbl(TextBoxQP.Text)
            bd = CDbl(TextBoxbd.Text)
        Catch
            MsgBox("数据输入有误，请检查重输")
            Me.Hide()
            frm32.Show()
            Exit Sub
        End Try
        '计算出河槽满槽流量（只过河槽，不过河滩）
        Dim WCHC, RC As Double '河槽流速，水力半径
        Dim WTHT, RT As Double '河滩流速，水力半径
        Dim QC1 As Double, QT1 As Double
        Dim ACQD, ATQD As Double '河槽、河滩湿周
        Dim XB1, At As Double '河槽、河滩过水面积
        ' Results start at zero. HC1 starts at the bankfull depth Hc for the channel-only check.
        WCHC = 0
        RC = 0
        WCXB = 0
        WTHT = 0
        RT = 0
        BTXB = 0
        QC1 = 0
        QT1 = 0
        ACQD = 0
        ATQD = 0
        HT1 = 0
        HC1 = Hc
        ' The channel surface width is the two bank projections Bc1 and Bc2 plus the bed width Bc,
        ' so the channel is a trapezoid with bottom Bc and top WCXB.
        WCXB = Bc1 + Bc2 + Bc
        ' Trapezoid area (top + bottom) / 2 × depth, less the blocked width bd times the depth for
        ' piers and abutments.
        XB1 = (WCXB + Bc) * HC1 / 2 - HC1 * bd
        ' Example: Bc1=2, Bc=10, Bc2=2 gives a surface width of 14. With Hc=1 and bd=0, R is the
        ' mean depth 12/14. With Hc=2 (14 < 20), R is area divided by wetted perimeter.
        If WCXB > 10 * HC1 Then  '水面宽度大于平均水深的十倍，水力半径等于平均水深
            RC = XB1 / WCXB
        Else
            '水面宽度小于平均水深的十倍，水力半径等于过水面积/湿周
            RC = XB1 / (Bc + (Bc1 ^ 2 + Hc ^ 2) ^ 0.5 + (Bc2 ^ 2 + Hc ^ 2) ^ 0.5)
        End If
        ' Manning velocity with mc = 1/n: V = mc × R^(2/3) × ic^0.5. Example: mc = 40, R = 1 and
        ' ic = 0.0004 give V = 40 × 1 × 0.02 = 0.8 m/s.
        WCHC = mc * RC ^ (2 / 3) * ic ^ 0.5
        ' Discharge is velocity times net area; this bankfull capacity decides which route is
        ' taken next.
        QC1 = WCHC * XB1
        '如果河槽进去都不够，则说明此河道的河槽部分就够通过设计水深，所以，设计水位应在河槽之内。
        '此时调用有河槽没河滩的计算程序，重新输入Hc再过水深算一遍。
        If QC1 > Qp Then
            ' Only a strictly larger capacity leaves this form. A capacity exactly equal to Qp
            ' falls through to the compound-section check.
            MsgBox("所给河道河槽断面即可通过设计流量，不需输河滩部分,请按:河道只有河槽 类型计算!")
            Me.Hide()
            frm30.Show()
            Exit Sub
        End If
        '如果河槽还不够通过设计流量，则河滩也要过流，得判断河槽+河滩都过流能否通过设计流量。
        HC1 = Hc + Ht
        ' Stage two assumes the floodplain is full, so the total depth is HC1 = Hc + Ht.
        WCXB = Bc1 + Bc2 + Bc
        ' Channel area at full depth is the bankfull trapezoid plus a rectangle of the full
        ' channel width over the floodplain depth Ht. The pier blockage is taken over the whole
        ' depth HC1.
        XB1 = (WCXB + Bc) * Hc / 2 + WCXB * Ht - HC1 * bd
        ' The perimeter adds 2 × Ht for the two vertical sides of the channel strip above the bank
        ' tops.
        ACQD = Bc + (Bc1 ^ 2 + Hc ^ 2) ^ 0.5 + (Bc2 ^ 2 + Hc ^ 2) ^ 0.5 + 2 * Ht
        ' The width-to-depth test uses the total depth HC1, not Hc.
        If WCXB > 10 * HC1 Then '水面宽度大于平均水深的十倍，水力半径等于平均水深
            RC = XB1 / WCXB
        Else
            '水面宽度小于平均水深的十倍，水力半径等于过水面积/湿周
            RC = XB1 / ACQD
        End If
        '计算河槽+河滩都过流时河槽的流速
        WCHC = mc * RC ^ (2 / 3) * ic ^ 0.5
        QC1 = WCHC * XB1  '河槽+河滩都过流时河槽的流量
        '河滩也要过流时的流量计算
        HT2 = Ht
        ' Floodplain top width is the two sloped projections Bt1 and SBT2 plus the flat widths Btz
        ' and SBTY. Its bottom width is Btz + SBTY.
        BTXB = Bt1 + Btz + SBTY + SBT2
        ' Trapezoid area with top BTXB and bottom Btz + SBTY over the floodplain depth HT2, which
        ' here equals Ht.
        At = (BTXB + Btz + SBTY) * HT2 / 2
        ' The perimeter counts the flat widths plus the two sloping sides, each the hypotenuse of
        ' its projection and Ht.
        ATQD = Btz + SBTY + (Bt1 ^ 2 + Ht ^ 2) ^ 0.5 + (SBT2 ^ 2 + Ht ^ 2) ^ 0.5
        If BTXB > 10 * HT2 Then
            RT = At / BTXB
        Else
            RT = At / ATQD
        End If
        ' The floodplain velocity uses its own roughness mt and slope it, separately from the
        ' channel.
        WTHT = mt * RT ^ (2 / 3) * it ^ 0.5
        ' QC1 + QT1 is now the discharge with the floodplain full to depth Ht, and it is compared
        ' with Qp next.
        QT1 = WTHT * At  '河槽+河滩都过流时河滩的流量
        '判断河槽+河滩两者过流能否通过设计流量。
        If QC1 + QT1 < Qp Then
            '如果河槽部分加上河滩都过流经过流量计算还达不到设计流量，
            '则河滩布置有问题，不够过流，需重新布置河滩宽和高，重输Bt1、Bt2、Ht重算。
            MsgBox("所给河槽、河滩断面不够通过设计流量，请增加河滩深度Ht重算,所给河道最大可通过流量为：" & QC1 + QT1 & "立方米/秒，小于设计流量：" & Qp & "立方米/秒。请重输入：Bt1、Bt2、Ht")
            ' The user is sent back to frm32 to enter a larger section; no report is written.
            Me.Hide()
            frm32.Show()
            Exit Sub
        Else
            '当滩部布置满足过流条件时，
            '再寻求计算出符合河槽+河滩的过水流量 = 设计流量时的水深。
            HT1 = Hc + Ht '赋初值
            ' The search starts from the full depth Hc + Ht, where QC1 and QT1 still hold the
            ' stage-two discharges, so the first loop test checks that full state. If it is
            ' already within tolerance, the body never runs and Hp = Hc + Ht.
            HC1 = HT1
            ' The tolerance is 0.1% of Qp. For Qp = 500, the loop stops once QC1 + QT1 is within
            ' 0.5 m³/s of it.
            Do While Math.Abs(Qp - QC1 - QT1) > Qp / 1000     '精度0.1%
                ' The depth above the bank (HT1 − Hc) is halved when the section carries too much
                ' and multiplied by 1.5 when it carries too little. Example: Hc = 2 and Ht = 1
                ' start at 3; too much flow gives 2.5, and then too little gives 2 + 1.5 × 0.5 =
                ' 2.75.
                If QC1 + QT1 > Qp Then
                    HC1 = Hc + (HT1 - Hc) / 2
                Else
                    HC1 = Hc + 1.5 * (HT1 - Hc)
                End If
                ' HT1 keeps this trial depth as the base for the next step's scaling.
                HT1 = HC1
                '河槽部分
                WCXB = Bc1 + Bc2 + Bc
                ' These are the same channel formulas as stage two, with Ht replaced by the trial
                ' depth above the bank, HC1 − Hc.
                XB1 = (WCXB + Bc) * Hc / 2 + WCXB * (HC1 - Hc) - HC1 * bd
                ACQD = Bc + (Bc1 ^ 2 + Hc ^ 2) ^ 0.5 + (Bc2 ^ 2 + Hc ^ 2) ^ 0.5 + 2 * (HC1 - Hc)
                ' The radius rule is applied to the trial total depth HC1 on each pass.
                If WCXB > 10 * HC1 Then
                    RC = XB1 / WCXB
                Else
                    RC = XB1 / ACQD
                End If
                WCHC = mc * RC ^ (2 / 3) * ic ^ 0.5
                QC1 = WCHC * XB1
                '河滩部分
                HT2 = HC1 - Hc
                ' The sloped widths scale linearly with depth relative to the full depth Ht, while
                ' the flat widths stay fixed. Example: Bt1 = 4, Ht = 2 and HT2 = 1 give a sloped
                ' width of 2. Ht appears as a divisor here.
                BTXB = Bt1 * HT2 / Ht + Btz + SBTY + SBT2 * HT2 / Ht
                At = (BTXB + Btz + SBTY) * HT2 / 2
                ' Each sloping side is the hypotenuse of its scaled projection and HT2.
                ATQD = Btz + SBTY + ((Bt1 * HT2 / Ht) ^ 2 + HT2 ^ 2) ^ 0.5 + ((SBT2 * HT2 / Ht) ^ 2 + HT2 ^ 2) ^ 0.5
                If BTXB > 10 * HT2 Then
                    RT = At / BTXB
                Else
                    RT = At / ATQD
                End If
                ' The floodplain velocity and discharge are recomputed each pass, so the loop test
                ' sees both parts at the same trial depth.
                WTHT = mt * RT ^ (2 / 3) * it ^ 0.5
                QT1 = WTHT * At
            Loop  '此时即为所求的设计满足上述条件时的流量，则推出循环
            ' Hp is the total depth above the channel bed from the last trial. WCXB, XB1, ACQD,
            ' RC, WCHC, QC1 and the floodplain values are also from that last trial and go into
            ' the report unchanged.
            Hp = HC1 '此时的设计水位
            '打开文件，输出结果
            temp = CStr(Now)
            ' Any existing report is deleted first, so opening the writer in append mode still
            ' yields a file holding only this run.
            If System.IO.File.Exists(myfile) Then
                Kill(myfile)
            End If
            sw = New System.IO.StreamWriter(myfile, True)
            sw.Write(vbCrLf)
            sw.Write("*************************************************" & vbCrLf)
            sw.Write("*           桥梁冲刷计算系统3.0                 *" & vbCrLf)
            sw.Write("*           大中桥设计水位计算书                *" & vbCrLf)
            sw.Write("*                 " & temp & vbCrLf)
            sw.Write("*************************************************" & vbCrLf)
            sw.Write(vbCrLf)
            sw.Write(vbCrLf)
            sw.Write("已知条件：" & vbCrLf)
            sw.Write("          河道河槽、河滩都过流" & vbCrLf)
            sw.Write("          河道设计流量Qp=" & Qp & "立方米/秒" & vbCrLf)
            sw.Write("          河道河槽洪水糙率系数mc=1/n=" & mc & vbCrLf)
            sw.Write("          河道河滩洪水糙率系数mt=1/n=" & mt & vbCrLf)
            sw.Write("          河道河槽洪水比降（或河底纵坡）ic=" & ic & vbCrLf)
            sw.Write("          河道河滩洪水比降（或河底纵坡）it=" & it & vbCrLf)
            sw.Write("          河道河滩Bt1=" & Bt1 & "米" & vbCrLf)
            sw.Write("          河道河滩Btz=" & Btz & "米" & vbCrLf)
            sw.Write("          河道河槽Bc1=" & Bc1 & "米" & vbCrLf)
            sw.Write("          河道河槽Bc=" & Bc & "米" & vbCrLf)
            sw.Write("          河道河槽Bc2=" & Bc2 & "米" & vbCrLf)
            sw.Write("          河道河滩Bty=" & SBTY & "米" & vbCrLf)
            sw.Write("          河道河滩Bt2=" & SBT2 & "米" & vbCrLf)
            sw.Write("          河道河槽Hc=" & Hc & "米" & vbCrLf)
            sw.Write("          河道河滩Ht=" & Ht & "米" & vbCrLf)
            sw.Write("          所有桥墩、台阻水宽度Bd=" & bd & "米" & vbCrLf)
            sw.Write(vbCrLf)
            sw.Write(vbCrLf)
            sw.Write("计算结果：" & vbCrLf)
            sw.Write("          该河道设计水位为：Hp=" & Hp & "米" & vbCrLf)
            ' Total surface width adds the fixed channel width to the floodplain width from the
            ' last trial.
            sw.Write("          设计水位处河道水面宽为：L=" & (WCXB + BTXB) & "米" & vbCrLf)
            sw.Write("          其中：" & vbCrLf)
            sw.Write("-------------------------------------------------------------" & vbCrLf)
            sw.Write("          河槽部分：" & vbCrLf)
            sw.Write("             设计水位：Hp=" & Hp & "米" & vbCrLf)
            sw.Write("             河槽部分设计水面宽：Xbc=" & WCXB & "米" & vbCrLf)
            sw.Write("             过水面积（扣除桥墩、台阻水）：Ac=" & XB1 & "平方米" & vbCrLf)
            sw.Write("             湿周：XLc=" & ACQD & "米" & vbCrLf)
            ' This repeats the loop's width test with the last trial depth so that the printed
            ' label matches how RC was computed. Changing the rule in the loop needs the same
            ' change here.
            If WCXB > 10 * HC1 Then  '水面宽度大于平均水深的十倍，水力半径等于平均水深
                sw.Write("             水面宽度大于平均水深的十倍，水力半径等于平均水深：R=" & RC & "米" & vbCrLf)
            Else
                '水面宽度小于平均水深的十倍，水力半径等于过水面积/湿周
                sw.Write("             水面宽度小于平均水深的十倍，水力半径等于过水面积/湿周：R=" & RC & "米" & vbCrLf)
            End If
            sw.Write("             用谢才-满宁公式计算河道平均流速：Vc=mc Rc^(2/3) ic^(1/2)=" & WCHC & "米/秒" & vbCrLf)
            sw.Write("             在河槽设计水深为：" & Hp & "时河槽流量：Qc=A Vc=" & QC1 & "立方米/秒" & vbCrLf)
            sw.Write("-------------------------------------------------------------" & vbCrLf)
            sw.Write("          河滩部分：" & vbCrLf)
            ' The floodplain depth is printed as Hp − Hc, which equals HT2 from the last trial.
            sw.Write("             河滩设计水位：Hp-Hc=" & (Hp - Hc) & "米" & vbCrLf)
            sw.Write("             河滩部分设计水面宽：Xbt=" & BTXB & "米" & vbCrLf)
            sw.Write("             过水面积：At=" & At & "平方米" & vbCrLf)
            sw.Write("             湿周：XLt=" & ATQD & "米" & vbCrLf)
            ' Uses HT2 from the last trial, so it matches the floodplain radius rule used in the
            ' loop.
            If BTXB > 10 * HT2 Then  '水面宽度大于平均水深的十倍，水力半径等于平均水深
                sw.Write("             水面宽度大于平均水深的十倍，水力半径等于平均水深：R=" & RT & "米" & vbCrLf)
            Else
                '水面宽度小于平均水深的十倍，水力半径等于过水面积/湿周
                sw.Write("             水面宽度小于平均水深的十倍，水力半径等于过水面积/湿周：R=" & RT & "米" & vbCrLf)
            End If
            sw.Write("             用谢才-满宁公式计算河道平均流速：Vt=mt Rt^(2/3) it^(1/2)=" & WTHT & "米/秒" & vbCrLf)
            sw.Write("             在河槽设计水深为：" & Hp & "(即河滩设计水深为：" & (Hp - Hc) & ")时河滩流量：Qt=A Vt=" & QT1 & "立方米/秒" & vbCrLf)
            sw.Write("-------------------------------------------------------------" & vbCrLf)
            ' By the loop condition, the printed total is within 0.1% of Qp, or equal to the
            ' full-section discharge when the loop never ran.
            sw.Write("  结论：在河槽设计水深为：" & Hp & "米，时河槽+河滩流量：Qc+Qt=" & (QC1 + QT1) & "立方米/秒" & vbCrLf)
            sw.Write("        接近河道设计流量：Qp=" & Qp & "立方米/秒" & vbCrLf)
            sw.Write("             由河槽设计水深+壅水高+桥下净空+上部结构厚，即可确定桥面设计标高。" & vbCrLf)
            sw.Write("  注意：由桥面标高确定的桥梁净长要符合《公路工程水文勘测设计规范》（JTG C30-2002）中：" & vbCrLf)
            sw.Write("        6.2桥孔长度 一节中关于桥孔最小净长的要求。" & vbCrLf)
            sw.Write("----------结束------------" & vbCrLf)
            ' Closing flushes and releases the file before it is handed to Process1 and opened
            ' through 用桌面程序打开.
            sw.Close()
            '打开结果输出文件
            Process1.StartInfo.FileName = myfile
            用桌面程序打开(Process1)
        End If
    End Sub

    ''' <summary>
    ''' Sets hover help. The slope label and box explain decimal input, and the roughness label and
    ''' box each show a table of 1/n values.
    ''' </summary>
    Private Sub Form32_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Slopes are entered as decimals (0.3% is typed as 0.003) because the Manning formula
        ' takes their square root directly.
        ToolTip1.SetToolTip(Label2, "河槽洪水比降用小数输入，如0.3%则输入0.003，缺乏资料时可用河底纵坡代替！")
        ToolTip1.SetToolTip(TextBoxic, "河槽洪水比降用小数输入，如0.3%则输入0.003，缺乏资料时可用河底纵坡代替！")
        ToolTip1.SetToolTip(Label10, "河滩洪水比降用小数输入，如0.3%则输入0.003，缺乏资料时可用河滩底纵坡代替！")
        ToolTip1.SetToolTip(TextBoxit, "河滩洪水比降用小数输入，如0.3%则输入0.003，缺乏资料时可用河滩底纵坡代替！")
        ' mc is entered as 1/n rather than n, so the channel table lists 1/n values with their
        ' ranges.
        ToolTip1.SetToolTip(TextBoxmc, "|------------------------------------------------------------------------|" & vbCrLf &
            "|                      河槽部分                                          |" & vbCrLf &
            "|------------------------------------------------------------------------|" & vbCrLf &
            "|河段平面及|河床组成及床面情况|   岸壁及植被情况             |    1/n    |" & vbCrLf &
            "|水流状态  |                  |                              |           |" & vbCrLf &
            "|----------|------------------|------------------------------|-----------|" & vbCrLf &
            "|河段顺直或|砂质或土质河床，河|平顺的土岸或人工提防          |55（45~65）|" & vbCrLf &
            "|下游略有扩|底平顺            |------------------------------|-----------|" & vbCrLf &
            "|散；断面宽|                  |略有坍塌的土岸或杂草稀疏的平  |50（40~60）|" & vbCrLf &
            "|阔、规则；|                  |顺土岸                        |           |" & vbCrLf &
            "|水流通畅  |------------------|------------------------------|-----------|" & vbCrLf &
            "|          |卵石、圆砾河床，河|砂、圆砾河岸或平整的岩岸      |45（36~54）|" & vbCrLf &
            "|          |底较平顺          |------------------------------|-----------|" & vbCrLf &
            "|          |                  |不够平整的岩岸或灌丛中密的河岸|40（32~48）|" & vbCrLf &
            "|          |------------------|------------------------------|-----------|" & vbCrLf &
            "|          |卵石、块石河床，河|不平顺的砂砾河岸；风化剥蚀的  |35（28~42）|" & vbCrLf &
            "|          |床上有水生植物    |河岸                          |           |" & vbCrLf &
            "|          |                  |------------------------------|-----------|" & vbCrLf &
            "|          |                  |不平顺的岩岸或灌丛中密的河岸  |30（24~36）|" & vbCrLf &
            "|----------|------------------|------------------------------|-----------|" & vbCrLf &
            "|河段上下游|砂、圆砾河床，边滩|有坍塌的土岸或砂砾河岸；风化  |45（36~54）|" & vbCrLf &
            "|接弯道或下|交错              |岩岸                          |           |" & vbCrLf &
            "|游有卡口、|                  |------------------------------|-----------|" & vbCrLf &
            "|支流汇入等|                  |不平顺的岩岸或灌丛中密的河岸  |40（32~48）|" & vbCrLf &
            "|束水影响；|------------------|------------------------------|-----------|" & vbCrLf &
            "|复式断面；|卵石、圆砾河床，河|岩岸或不平整的卵石、圆砾河岸  |35（28~42）|" & vbCrLf &
            "|水流不够通|底不够平顺；长中密|------------------------------|-----------|" & vbCrLf &
            "|畅        |水生植物          |不平顺的岩岸或灌丛中密的河岸  |30（24~36）|" & vbCrLf &
            "|          |------------------|------------------------------|-----------|" & vbCrLf &
            "|          |卵石、块石、圆漂河|参差不齐的卵石、圆砾河岸或土  |25（20~30）|" & vbCrLf &
            "|          |床；河底间有深坑、|岸；略有凸凹的岩岸            |           |" & vbCrLf &
            "|          |石梁或水生植物    |------------------------------|-----------|" & vbCrLf &
            "|          |                  |参差不齐的岩岸或灌木丛生的河岸|20（16~24）|" & vbCrLf &
            "|----------|------------------|------------------------------|-----------|" & vbCrLf &
            "|山区峡谷河|砂、圆砂河床；边  |人工堤防强制弯曲者            |35（28~42）|" & vbCrLf &
            "|段；急弯间|滩；砂洲犬牙交错  |------------------------------|-----------|" & vbCrLf &
            "|的河段或弯|                  |有矶石或丁坝挑流者            |30（24~36）|" & vbCrLf &
            "|曲的河段；|------------------|------------------------------|-----------|" & vbCrLf &
            "|阻塞的复式|卵石、圆砾河床，起|参差不齐的卵石、圆砾河岸或灌  |25（20~30）|" & vbCrLf &
            "|断面；水流|伏不平或长有水生植|丛中密的河岸                  |           |" & vbCrLf &
            "|曲折不畅；|物                |------------------------------|-----------|" & vbCrLf &
            "|流向紊乱  |                  |参差不齐的岩岸或灌丛中密的河岸|20（16~24）|" & vbCrLf &
            "|          |------------------|------------------------------|-----------|" & vbCrLf &
            "|          |卵石、块石、大漂石|参差不齐的岩岸或灌丛中密的河岸|15（12~18）|" & vbCrLf &
            "|          |河床，石梁、跌水、|------------------------------|-----------|" & vbCrLf &
            "|          |孤石交错，或水生植|两岸时有岩咀突出，很不平顺，  |12（10~14）|" & vbCrLf &
            "|          |物稠密，阻水严重  |形成强烈斜流、回水、死水的河岸|           |" & vbCrLf &
            "|------------------------------------------------------------------------|" & vbCrLf)
        ' Label7 carries the same channel table text as TextBoxmc; the two copies must be edited
        ' together.
        ToolTip1.SetToolTip(Label7, "|------------------------------------------------------------------------|" & vbCrLf &
            "|                      河槽部分                                          |" & vbCrLf &
            "|------------------------------------------------------------------------|" & vbCrLf &
            "|河段平面及|河床组成及床面情况|   岸壁及植被情况             |    1/n    |" & vbCrLf &
            "|水流状态  |                  |                              |           |" & vbCrLf &
            "|----------|------------------|------------------------------|-----------|" & vbCrLf &
            "|河段顺直或|砂质或土质河床，河|平顺的土岸或人工提防          |55（45~65）|" & vbCrLf &
            "|下游略有扩|底平顺            |------------------------------|-----------|" & vbCrLf &
            "|散；断面宽|                  |略有坍塌的土岸或杂草稀疏的平  |50（40~60）|" & vbCrLf &
            "|阔、规则；|                  |顺土岸                        |           |" & vbCrLf &
            "|水流通畅  |------------------|------------------------------|-----------|" & vbCrLf &
            "|          |卵石、圆砾河床，河|砂、圆砾河岸或平整的岩岸      |45（36~54）|" & vbCrLf &
            "|          |底较平顺          |------------------------------|-----------|" & vbCrLf &
            "|          |                  |不够平整的岩岸或灌丛中密的河岸|40（32~48）|" & vbCrLf &
            "|          |------------------|------------------------------|-----------|" & vbCrLf &
            "|          |卵石、块石河床，河|不平顺的砂砾河岸；风化剥蚀的  |35（28~42）|" & vbCrLf &
            "|          |床上有水生植物    |河岸                          |           |" & vbCrLf &
            "|          |                  |------------------------------|-----------|" & vbCrLf &
            "|          |                  |不平顺的岩岸或灌丛中密的河岸  |30（24~36）|" & vbCrLf &
            "|----------|------------------|------------------------------|-----------|" & vbCrLf &
            "|河段上下游|砂、圆砾河床，边滩|有坍塌的土岸或砂砾河岸；风化  |45（36~54）|" & vbCrLf &
            "|接弯道或下|交错              |岩岸                          |           |" & vbCrLf &
            "|游有卡口、|                  |------------------------------|-----------|" & vbCrLf &
            "|支流汇入等|                  |不平顺的岩岸或灌丛中密的河岸  |40（32~48）|" & vbCrLf &
            "|束水影响；|------------------|------------------------------|-----------|" & vbCrLf &
            "|复式断面；|卵石、圆砾河床，河|岩岸或不平整的卵石、圆砾河岸  |35（28~42）|" & vbCrLf &
            "|水流不够通|底不够平顺；长中密|------------------------------|-----------|" & vbCrLf &
            "|畅        |水生植物          |不平顺的岩岸或灌丛中密的河岸  |30（24~36）|" & vbCrLf &
            "|          |------------------|------------------------------|-----------|" & vbCrLf &
            "|          |卵石、块石、圆漂河|参差不齐的卵石、圆砾河岸或土  |25（20~30）|" & vbCrLf &
            "|          |床；河底间有深坑、|岸；略有凸凹的岩岸            |           |" & vbCrLf &
            "|          |石梁或水生植物    |------------------------------|-----------|" & vbCrLf &
            "|          |                  |参差不齐的岩岸或灌木丛生的河岸|20（16~24）|" & vbCrLf &
            "|----------|------------------|------------------------------|-----------|" & vbCrLf &
            "|山区峡谷河|砂、圆砂河床；边  |人工堤防强制弯曲者            |35（28~42）|" & vbCrLf &
            "|段；急弯间|滩；砂洲犬牙交错  |------------------------------|-----------|" & vbCrLf &
            "|的河段或弯|                  |有矶石或丁坝挑流者            |30（24~36）|" & vbCrLf &
            "|曲的河段；|------------------|------------------------------|-----------|" & vbCrLf &
            "|阻塞的复式|卵石、圆砾河床，起|参差不齐的卵石、圆砾河岸或灌  |25（20~30）|" & vbCrLf &
            "|断面；水流|伏不平或长有水生植|丛中密的河岸                  |           |" & vbCrLf &
            "|曲折不畅；|物                |------------------------------|-----------|" & vbCrLf &
            "|流向紊乱  |                  |参差不齐的岩岸或灌丛中密的河岸|20（16~24）|" & vbCrLf &
            "|          |------------------|------------------------------|-----------|" & vbCrLf &
            "|          |卵石、块石、大漂石|参差不齐的岩岸或灌丛中密的河岸|15（12~18）|" & vbCrLf &
            "|          |河床，石梁、跌水、|------------------------------|-----------|" & vbCrLf &
            "|          |孤石交错，或水生植|两岸时有岩咀突出，很不平顺，  |12（10~14）|" & vbCrLf &
            "|          |物稠密，阻水严重  |形成强烈斜流、回水、死水的河岸|           |" & vbCrLf &
            "|------------------------------------------------------------------------|" & vbCrLf)
        ' Floodplain table of 1/n values for mt, keyed by vegetation and flow conditions.
        ToolTip1.SetToolTip(Label11, "|----------------------------------------------------------------------------|" & vbCrLf &
            "|                      河滩部分                                              |" & vbCrLf &
            "|----------------------------------------------------------------------------|" & vbCrLf &
            "|滩地植被情况    |                平面及水流状态                 |    1/n    |" & vbCrLf &
            "|----------------|-----------------------------------------------|-----------|" & vbCrLf &
            "|基本无植物或仅有|平面顺直，纵面平坦，水流通畅，没有串流且滩宽   |25（20~30）|" & vbCrLf &
            "|稀疏草丛        |不大者                                         |           |" & vbCrLf &
            "|                |-----------------------------------------------|-----------|" & vbCrLf &
            "|                |下游有束水影响，水流不够通畅；水流虽通畅，但   |20（15~25）|" & vbCrLf &
            "|                |河滩甚宽者（滩宽在槽宽的三倍以上）             |           |" & vbCrLf &
            "|----------------|-----------------------------------------------|-----------|" & vbCrLf &
            "|长有中等密度植物|下游无束水影响，河滩甚宽，或有束水影响，滩宽   |15（12~18）|" & vbCrLf &
            "|或已垦为耕地    |较窄                                           |           |" & vbCrLf &
            "|                |-----------------------------------------------|-----------|" & vbCrLf &
            "|                |平面不够平顺，下游有束水影响，河滩甚宽         |10~13      |" & vbCrLf &
            "|----------------|-----------------------------------------------|-----------|" & vbCrLf &
            "|长有稠密灌木丛或|                                               |7~10       |" & vbCrLf &
            "|杂草林木丛生，阻|                                               |           |" & vbCrLf &
            "|水严重          |                                               |           |" & vbCrLf &
            "|----------------------------------------------------------------------------|" & vbCrLf)
        ' TextBoxmt carries the same text as Label11, so hovering either one shows the floodplain
        ' table.
        ToolTip1.SetToolTip(TextBoxmt, "|----------------------------------------------------------------------------|" & vbCrLf &
            "|                      河滩部分                                              |" & vbCrLf &
            "|----------------------------------------------------------------------------|" & vbCrLf &
            "|滩地植被情况    |                平面及水流状态                 |    1/n    |" & vbCrLf &
            "|----------------|-----------------------------------------------|-----------|" & vbCrLf &
            "|基本无植物或仅有|平面顺直，纵面平坦，水流通畅，没有串流且滩宽   |25（20~30）|" & vbCrLf &
            "|稀疏草丛        |不大者                                         |           |" & vbCrLf &
            "|                |-----------------------------------------------|-----------|" & vbCrLf &
            "|                |下游有束水影响，水流不够通畅；水流虽通畅，但   |20（15~25）|" & vbCrLf &
            "|                |河滩甚宽者（滩宽在槽宽的三倍以上）             |           |" & vbCrLf &
            "|----------------|-----------------------------------------------|-----------|" & vbCrLf &
            "|长有中等密度植物|下游无束水影响，河滩甚宽，或有束水影响，滩宽   |15（12~18）|" & vbCrLf &
            "|或已垦为耕地    |较窄                                           |           |" & vbCrLf &
            "|                |-----------------------------------------------|-----------|" & vbCrLf &
            "|                |平面不够平顺，下游有束水影响，河滩甚宽         |10~13      |" & vbCrLf &
            "|----------------|-----------------------------------------------|-----------|" & vbCrLf &
            "|长有稠密灌木丛或|                                               |7~10       |" & vbCrLf &
            "|杂草林木丛生，阻|                                               |           |" & vbCrLf &
            "|水严重          |                                               |           |" & vbCrLf &
            "|----------------------------------------------------------------------------|" & vbCrLf)
    End Sub

End Class
