''' <summary>
''' Takes a channel's bottom width, the horizontal spans of its two banks, its full depth, pier
''' blockage width, roughness coefficient 1/n, flood slope and a design discharge, and finds by
''' trial the water depth at which Manning's formula carries that discharge. The load handler
''' attaches input hints as tooltips. Button1 reads the inputs, checks capacity at full depth,
''' iterates on depth, then writes a text report to myfile and passes it through Process1 to
''' 用桌面程序打开. Bad input or too small a channel hides this form and shows frm30; the other two buttons
''' hide it and show frm33 or frm2.
''' </summary>
Public Class Form30
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器要求的调用。
        InitializeComponent()

    End Sub

#End Region

    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The slope hint (enter a decimal, so 0.3% becomes 0.003) is attached to both Label1 and
    ''' TextBoxic. A boxed text table of channel conditions, each with a 1/n value and its range, is
    ''' attached to both TextBoxmc and Label7, so the user can pick mc while hovering over the
    ''' input.
    ''' </summary>
    Private Sub Form30_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ToolTip1.SetToolTip(Label1, "河槽洪水比降用小数输入，如0.3%则输入0.003，缺乏资料时可用河底纵坡代替！")
        ToolTip1.SetToolTip(TextBoxic, "河槽洪水比降用小数输入，如0.3%则输入0.003，缺乏资料时可用河底纵坡代替！")
        ToolTip1.SetToolTip(TextBoxmc, "|------------------------------------------------------------------------|" & vbCrLf & _
"|                      河槽部分                                          |" & vbCrLf & _
"|------------------------------------------------------------------------|" & vbCrLf & _
"|河段平面及|河床组成及床面情况|   岸壁及植被情况             |    1/n    |" & vbCrLf & _
"|水流状态  |                  |                              |           |" & vbCrLf & _
"|----------|------------------|------------------------------|-----------|" & vbCrLf & _
"|河段顺直或|砂质或土质河床，河|平顺的土岸或人工提防          |55（45~65）|" & vbCrLf & _
"|下游略有扩|底平顺            |------------------------------|-----------|" & vbCrLf & _
"|散；断面宽|                  |略有坍塌的土岸或杂草稀疏的平  |50（40~60）|" & vbCrLf & _
"|阔、规则；|                  |顺土岸                        |           |" & vbCrLf & _
"|水流通畅  |------------------|------------------------------|-----------|" & vbCrLf & _
"|          |卵石、圆砾河床，河|砂、圆砾河岸或平整的岩岸      |45（36~54）|" & vbCrLf & _
"|          |底较平顺          |------------------------------|-----------|" & vbCrLf & _
"|          |                  |不够平整的岩岸或灌丛中密的河岸|40（32~48）|" & vbCrLf & _
"|          |------------------|------------------------------|-----------|" & vbCrLf & _
"|          |卵石、块石河床，河|不平顺的砂砾河岸；风化剥蚀的  |35（28~42）|" & vbCrLf & _
"|          |床上有水生植物    |河岸                          |           |" & vbCrLf & _
"|          |                  |------------------------------|-----------|" & vbCrLf & _
"|          |                  |不平顺的岩岸或灌丛中密的河岸  |30（24~36）|" & vbCrLf & _
"|----------|------------------|------------------------------|-----------|" & vbCrLf & _
"|河段上下游|砂、圆砾河床，边滩|有坍塌的土岸或砂砾河岸；风化  |45（36~54）|" & vbCrLf & _
"|接弯道或下|交错              |岩岸                          |           |" & vbCrLf & _
"|游有卡口、|                  |------------------------------|-----------|" & vbCrLf & _
"|支流汇入等|                  |不平顺的岩岸或灌丛中密的河岸  |40（32~48）|" & vbCrLf & _
"|束水影响；|------------------|------------------------------|-----------|" & vbCrLf & _
"|复式断面；|卵石、圆砾河床，河|岩岸或不平整的卵石、圆砾河岸  |35（28~42）|" & vbCrLf & _
"|水流不够通|底不够平顺；长中密|------------------------------|-----------|" & vbCrLf & _
"|畅        |水生植物          |不平顺的岩岸或灌丛中密的河岸  |30（24~36）|" & vbCrLf & _
"|          |------------------|------------------------------|-----------|" & vbCrLf & _
"|          |卵石、块石、圆漂河|参差不齐的卵石、圆砾河岸或土  |25（20~30）|" & vbCrLf & _
"|          |床；河底间有深坑、|岸；略有凸凹的岩岸            |           |" & vbCrLf & _
"|          |石梁或水生植物    |------------------------------|-----------|" & vbCrLf & _
"|          |                  |参差不齐的岩岸或灌木丛生的河岸|20（16~24）|" & vbCrLf & _
"|----------|------------------|------------------------------|-----------|" & vbCrLf & _
"|山区峡谷河|砂、圆砂河床；边  |人工堤防强制弯曲者            |35（28~42）|" & vbCrLf & _
"|段；急弯间|滩；砂洲犬牙交错  |------------------------------|-----------|" & vbCrLf & _
"|的河段或弯|                  |有矶石或丁坝挑流者            |30（24~36）|" & vbCrLf & _
"|曲的河段；|------------------|------------------------------|-----------|" & vbCrLf & _
"|阻塞的复式|卵石、圆砾河床，起|参差不齐的卵石、圆砾河岸或灌  |25（20~30）|" & vbCrLf & _
"|断面；水流|伏不平或长有水生植|丛中密的河岸                  |           |" & vbCrLf & _
"|曲折不畅；|物                |------------------------------|-----------|" & vbCrLf & _
"|流向紊乱  |                  |参差不齐的岩岸或灌丛中密的河岸|20（16~24）|" & vbCrLf & _
"|          |------------------|------------------------------|-----------|" & vbCrLf & _
"|          |卵石、块石、大漂石|参差不齐的岩岸或灌丛中密的河岸|15（12~18）|" & vbCrLf & _
"|          |河床，石梁、跌水、|------------------------------|-----------|" & vbCrLf & _
"|          |孤石交错，或水生植|两岸时有岩咀突出，很不平顺，  |12（10~14）|" & vbCrLf & _
"|          |物稠密，阻水严重  |形成强烈斜流、回水、死水的河岸|           |" & vbCrLf & _
"|------------------------------------------------------------------------|" & vbCrLf)

        ToolTip1.SetToolTip(Label7, "|------------------------------------------------------------------------|" & vbCrLf & _
"|                      河槽部分                                          |" & vbCrLf & _
"|------------------------------------------------------------------------|" & vbCrLf & _
"|河段平面及|河床组成及床面情况|   岸壁及植被情况             |    1/n    |" & vbCrLf & _
"|水流状态  |                  |                              |           |" & vbCrLf & _
"|----------|------------------|------------------------------|-----------|" & vbCrLf & _
"|河段顺直或|砂质或土质河床，河|平顺的土岸或人工提防          |55（45~65）|" & vbCrLf & _
"|下游略有扩|底平顺            |------------------------------|-----------|" & vbCrLf & _
"|散；断面宽|                  |略有坍塌的土岸或杂草稀疏的平  |50（40~60）|" & vbCrLf & _
"|阔、规则；|                  |顺土岸                        |           |" & vbCrLf & _
"|水流通畅  |------------------|------------------------------|-----------|" & vbCrLf & _
"|          |卵石、圆砾河床，河|砂、圆砾河岸或平整的岩岸      |45（36~54）|" & vbCrLf & _
"|          |底较平顺          |------------------------------|-----------|" & vbCrLf & _
"|          |                  |不够平整的岩岸或灌丛中密的河岸|40（32~48）|" & vbCrLf & _
"|          |------------------|------------------------------|-----------|" & vbCrLf & _
"|          |卵石、块石河床，河|不平顺的砂砾河岸；风化剥蚀的  |35（28~42）|" & vbCrLf & _
"|          |床上有水生植物    |河岸                          |           |" & vbCrLf & _
"|          |                  |------------------------------|-----------|" & vbCrLf & _
"|          |                  |不平顺的岩岸或灌丛中密的河岸  |30（24~36）|" & vbCrLf & _
"|----------|------------------|------------------------------|-----------|" & vbCrLf & _
"|河段上下游|砂、圆砾河床，边滩|有坍塌的土岸或砂砾河岸；风化  |45（36~54）|" & vbCrLf & _
"|接弯道或下|交错              |岩岸                          |           |" & vbCrLf & _
"|游有卡口、|                  |------------------------------|-----------|" & vbCrLf & _
"|支流汇入等|                  |不平顺的岩岸或灌丛中密的河岸  |40（32~48）|" & vbCrLf & _
"|束水影响；|------------------|------------------------------|-----------|" & vbCrLf & _
"|复式断面；|卵石、圆砾河床，河|岩岸或不平整的卵石、圆砾河岸  |35（28~42）|" & vbCrLf & _
"|水流不够通|底不够平顺；长中密|------------------------------|-----------|" & vbCrLf & _
"|畅        |水生植物          |不平顺的岩岸或灌丛中密的河岸  |30（24~36）|" & vbCrLf & _
"|          |------------------|------------------------------|-----------|" & vbCrLf & _
"|          |卵石、块石、圆漂河|参差不齐的卵石、圆砾河岸或土  |25（20~30）|" & vbCrLf & _
"|          |床；河底间有深坑、|岸；略有凸凹的岩岸            |           |" & vbCrLf & _
"|          |石梁或水生植物    |------------------------------|-----------|" & vbCrLf & _
"|          |                  |参差不齐的岩岸或灌木丛生的河岸|20（16~24）|" & vbCrLf & _
"|----------|------------------|------------------------------|-----------|" & vbCrLf & _
"|山区峡谷河|砂、圆砂河床；边  |人工堤防强制弯曲者            |35（28~42）|" & vbCrLf & _
"|段；急弯间|滩；砂洲犬牙交错  |------------------------------|-----------|" & vbCrLf & _
"|的河段或弯|                  |有矶石或丁坝挑流者            |30（24~36）|" & vbCrLf & _
"|曲的河段；|------------------|------------------------------|-----------|" & vbCrLf & _
"|阻塞的复式|卵石、圆砾河床，起|参差不齐的卵石、圆砾河岸或灌  |25（20~30）|" & vbCrLf & _
"|断面；水流|伏不平或长有水生植|丛中密的河岸                  |           |" & vbCrLf & _
"|曲折不畅；|物                |------------------------------|-----------|" & vbCrLf & _
"|流向紊乱  |                  |参差不齐的岩岸或灌丛中密的河岸|20（16~24）|" & vbCrLf & _
"|          |------------------|------------------------------|-----------|" & vbCrLf & _
"|          |卵石、块石、大漂石|参差不齐的岩岸或灌丛中密的河岸|15（12~18）|" & vbCrLf & _
"|          |河床，石梁、跌水、|------------------------------|-----------|" & vbCrLf & _
"|          |孤石交错，或水生植|两岸时有岩咀突出，很不平顺，  |12（10~14）|" & vbCrLf & _
"|          |物稠密，阻水严重  |形成强烈斜流、回水、死水的河岸|           |" & vbCrLf & _
"|------------------------------------------------------------------------|" & vbCrLf)

    End Sub

    ''' <summary>
    ''' Computes the flow at full depth Hc first and stops if that is below Qp. Otherwise it adjusts
    ''' the depth until the computed flow matches Qp, then reports the values from the last trial.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim bc1, bc, bc2, bd, hc, ic, mc, Qp As Double
        Dim hp As String
        Dim hp1, Qc, Ac, Rc, Vc, XLc, Lc As Double
        ' Each assignment converts text to Double implicitly, so an empty or non-numeric box
        ' throws here and control goes to the Catch. Nothing below runs on a partly read set of
        ' inputs.
        Try
            bc1 = TextBoxbc1.Text
            bc = TextBoxbc.Text
            bc2 = TextBoxbc2.Text
            hc = TextBoxhc.Text
            ic = TextBoxic.Text
            mc = TextBoxmc.Text
            Qp = TextBoxQP.Text
            bd = TextBoxbd.Text
        Catch
            MsgBox("数据输入有误，请检查重输")
            Me.Hide()
            frm30.Show()
            Exit Sub
        End Try

        Lc = 0
        Ac = 0
        Rc = 0

        Dim hpLast As Double
        Vc = 0
        XLc = 0

        Qc = Qp
        hp1 = hc
        ' Top width at full depth is the bottom width plus both banks' horizontal spans. For
        ' example, bc1=2, bc=10 and bc2=2 give Lc=14.
        Lc = bc1 + bc2 + bc
        ' Trapezoid area (top + bottom) * depth / 2 less the pier blockage depth * Bd, and the
        ' wetted perimeter: the bottom width plus both sloping bank lengths.
        Ac = (Lc + bc) * hp1 / 2 - hp1 * bd
        ' Continuing the example with hc=2 and bd=1: Ac=(14+10)·2/2−2·1=22 and
        ' XLc=10+2·√(4+4)≈15.66.
        XLc = bc + (((bc1) ^ 2 + hp1 ^ 2) ^ 0.5) + ((bc2) ^ 2 + hp1 ^ 2) ^ 0.5
        ' When the top width exceeds ten times the depth, the mean depth, net area over top width, is
        ' used as the hydraulic radius; otherwise it is the net area divided by the wetted perimeter.
        If Lc > (10 * hp1) Then
            ' In the example, 14 is not above 10·2=20, so the Else branch applies and
            ' Rc=22/15.66≈1.40.
            Rc = Ac / Lc
        Else
            Rc = Ac / XLc
        End If
        ' Manning's formula with mc standing for 1/n. For example, mc=40 and ic=0.001 give
        ' Vc≈40·1.254·0.0316≈1.59 m/s, and then Qc≈1.59·22≈35 m³/s.
        Vc = mc * Rc ^ (2 / 3) * ic ^ (1 / 2)
        Qc = Vc * Ac
        ' The full-depth flow is the largest the given section can carry. If it falls short of Qp,
        ' no depth found below can meet it, so the message reports both flows and asks for new
        ' Bc1, Bc2 and Hc.
        If Qc < Qp Then
            MsgBox("所给河槽断面不够通过设计流量，请增加河槽深度Hc重算,所给河道最大可通过流量为：" & Qc & "立方米/秒，小于设计流量：" & Qp & "立方米/秒。请重输入：Bc1、Bc2、Hc")
            Me.Hide()
            frm30.Show()
            Exit Sub
        End If

        ' hpLast carries the previous trial depth and starts at the full depth Hc.
        hpLast = hc
        ' The loop ends once Qc is within one thousandth of Qp, so Qp=30 needs |Qp−Qc|≤0.03. Each
        ' pass starts from the previous trial depth: it halves it when the flow is too large and
        ' adds half of it when the flow is too small. Starting from hc=2 with too much flow, the
        ' trials go 1, then 0.5 if still too much, then 0.75 if that proves too little. If the
        ' full-depth flow already meets the tolerance, the loop body never runs.
        Do While Math.Abs(Qp - Qc) > Qp / 1000
            If Qc > Qp Then
                hp1 = hpLast / 2
            Else
                hp1 = hpLast + hpLast / 2
            End If
            hpLast = hp1
            ' Both bank spans shrink in proportion to depth, hp1/hc, because each bank is treated
            ' as a straight slope from the bottom up to Hc. With hp1=1 and hc=2,
            ' Lc=10+2·0.5+2·0.5=12.
            Lc = bc + bc1 * hp1 / hc + bc2 * hp1 / hc
            ' The same net area and wetted perimeter as above, for the scaled widths at the trial
            ' depth.
            Ac = (Lc + bc) * hp1 / 2 - hp1 * bd
            ' The sloping bank lengths use the same scaled horizontal spans as Lc, with the trial
            ' depth as their vertical side.
            XLc = bc + (((bc1 * hp1 / hc) ^ 2 + hp1 ^ 2) ^ 0.5) + ((bc2 * hp1 / hc) ^ 2 + hp1 ^ 2) ^ 0.5
            If Lc > (10 * hp1) Then
                Rc = Ac / Lc
            Else
                Rc = Ac / XLc
            End If
            Vc = mc * Rc ^ (2 / 3) * ic ^ (1 / 2)
            Qc = Vc * Ac
        Loop
        ' hp holds the final trial depth as text for the report. Lc, Ac, XLc, Rc, Vc and Qc keep
        ' their values from that same trial, or from full depth if the loop never ran, in which
        ' case hp equals Hc.
        hp = hp1
        ' The current time is captured once here for the report header.
        Dim str As String = CStr(Now())
        Dim sR As IO.StreamWriter
        ' The previous report is deleted, so the writer below, although it is opened in append
        ' mode, always starts on an empty file.
        If IO.File.Exists(myfile) Then
            Kill(myfile)
        End If

        sR = New IO.StreamWriter(myfile, True)
        sR.Write(System.Environment.NewLine)
        sR.Write("*************************************************" & vbCrLf)
        sR.Write("*           桥梁冲刷计算系统3.0                 *" & vbCrLf)
        sR.Write("*           大中桥设计水位计算书                *" & vbCrLf)
        sR.Write("*                 " & str & vbCrLf)
        sR.Write("*************************************************" & vbCrLf)
        sR.Write(vbCrLf)
        sR.Write(vbCrLf)
        sR.Write("已知条件：" & vbCrLf)
        sR.Write("          河道只有河槽过流" & vbCrLf)
        ' The known-conditions section echoes every input as it was read, with its unit, so the
        ' report can be checked against the form.
        sR.Write("          河道设计流量Qp=" & Qp & "立方米/秒" & vbCrLf)
        sR.Write("          河道河槽洪水糙率系数mc=1/n=" & mc & vbCrLf)
        sR.Write("          河道河槽洪水比降（或河底纵坡）ic=" & ic & vbCrLf)
        sR.Write("          河道Bc1=" & bc1 & "米" & vbCrLf)
        sR.Write("          河道Bc=" & bc & "米" & vbCrLf)
        sR.Write("          河道Bc2=" & bc2 & "米" & vbCrLf)
        sR.Write("          河道Hc=" & hc & "米" & vbCrLf)
        sR.Write("          所有桥墩、台阻水宽度Bd=" & bd & "米" & vbCrLf)
        sR.Write(vbCrLf)
        sR.Write(vbCrLf)
        sR.Write("计算结果：" & vbCrLf)
        ' The results section prints the final depth, the water-surface width and the area, wetted
        ' perimeter, radius, velocity and flow behind it.
        sR.Write("          该河道设计水位为：Hp=" & hp & "米" & vbCrLf)
        sR.Write("          设计水位处河道水面宽为：L=" & Lc & "米" & vbCrLf)
        sR.Write("          其中：" & vbCrLf)
        sR.Write("             过水面积（扣除桥墩、台阻水）：A=" & Ac & "平方米" & vbCrLf)
        sR.Write("             湿周：XL=" & XLc & "米" & vbCrLf)
        ' This repeats the radius test with the final Lc and hp1, so the line printed always
        ' explains the branch that produced the reported Rc.
        If Lc > (10 * hp1) Then
            sR.Write("             水面宽度大于平均水深的十倍，水力半径等于平均水深：R=" & Rc & "米" & vbCrLf)
        Else
            sR.Write("             水面宽度小于平均水深的十倍，水力半径等于过水面积/湿周：R=" & Rc & "米" & vbCrLf)
        End If
        sR.Write("             用谢才-满宁公式计算河道平均流速：Vc=mc Rc^(2/3) ic^(1/2)=" & Vc & "米/秒" & vbCrLf)
        sR.Write("             在河槽设计水深为：" & hp & "时河槽流量：Qc=A Vc=" & Qc & "立方米/秒接近河道设计流量：Qp=" & Qp & "立方米/秒" & vbCrLf)
        sR.Write("             由河槽设计水深+壅水高+桥下净空+上部结构厚，即可确定桥面设计标高。" & vbCrLf)
        sR.Write("             注意：由桥面标高确定的桥梁净长要符合《公路工程水文勘测设计规范》（JTG C30-2002）中：6.2桥孔长度 一节中关于桥孔最小净长的要求。" & vbCrLf)
        sR.Write("----------结束------------" & vbCrLf)
        ' Closing the writer flushes the report to disk before any outside program opens it.
        sR.Close()
        ' The report path becomes the file name in Process1's start info, and Process1 is then
        ' handed to 用桌面程序打开.
        Process1.StartInfo.FileName = myfile
        用桌面程序打开(Process1)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Button2 only switches forms and leaves the inputs on this form untouched.
        Me.Hide()

        frm33.Show()

    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Button3 likewise hides this form and shows frm2 without reading or clearing any input.
        Me.Hide()
        frm2.Show()
    End Sub
End Class
