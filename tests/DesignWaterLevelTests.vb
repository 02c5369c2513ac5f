''' <summary>文件 › 新建设计水位计算工程: the chooser, channel-only (Form30) and floodplain (Form32) reports.</summary>
Public Class DesignWaterLevelTests
    ' A wide rectangular channel 100 m across, mc = 40 and ic = 0.0004: at depth h it carries
    ' 40 · h^(2/3) · 0.02 · 100h, so 253.98 m³/s at 2 m and 806.35 m³/s at 4 m.
    Const Channel As String = "TextBoxbc1=0;TextBoxbc=100;TextBoxbc2=0;TextBoxic=0.0004;TextBoxmc=40;TextBoxbd=0"

    ''' <summary>新建设计水位计算工程 → chooser → the form picked, filled and 计算; the messages shown.</summary>
    Shared Function Compute(ByVal file As String, ByVal floodplain As Boolean, ByVal values As String) As List(Of String)
        ' Goes from MenuItem11 to frm31 and then to frm30 or frm32, fills the chosen form and
        ' presses its Button1. The list that comes back holds the message-box texts the tests
        ' check.
        Return Ui.Run(Sub()
                          frm2.Show()
                          frm2.MenuItem11.PerformClick()
                          Assert.True(frm31.Visible)
                          ' The cast gives both branches of If the common type Form.
                          Dim form As Form = If(floodplain, CType(frm32, Form), frm30)
                          If floodplain Then frm31.Button2.PerformClick() Else frm31.Button1.PerformClick()
                          Assert.True(form.Visible)
                          Fill(form, values)
                          If floodplain Then frm32.Button1.PerformClick() Else frm30.Button1.PerformClick()
                      End Sub, file)
    End Function

    <Fact>
    Public Sub ChannelOnlyReportGivesTheDesignDepthWidthAreaAndFlow()
        Dim file As String = NewFile("level30")
        ' QP = 254 lies just above the flow of a 2 m depth. The report gives Hp = 2 m, width 100 m
        ' and area 2 × 100 = 200 m². An empty list means no message box appeared.
        Assert.Empty(Compute(file, False, Channel & ";TextBoxhc=4;TextBoxQP=254"))
        Dim report As String = IO.File.ReadAllText(file)
        Assert.Contains("该河道设计水位为：Hp=2米", report)
        Assert.Contains("设计水位处河道水面宽为：L=100米", report)
        Assert.Contains("过水面积（扣除桥墩、台阻水）：A=200平方米", report)
        ' The flow is the text after "Qc=A Vc=" up to its unit. Near takes the last number in it
        ' and accepts it within 0.01 % of the expected value.
        Dim flow As String = report.Substring(report.IndexOf("Qc=A Vc=") + 8)
        Near(40 * 2 ^ (2 / 3) * 0.02 * 200, flow.Substring(0, flow.IndexOf("立方米")))
    End Sub

    <Fact>
    Public Sub ChannelOnlyRefusesInputThatDoesNotParseAndASectionTooSmall()
        ' QP = abc does not parse, so the input-error message is the only one shown.
        Dim shown As List(Of String) = Compute(NewFile("level30refused"), False, Channel & ";TextBoxhc=4;TextBoxQP=abc")
        Assert.Equal(New String() {"数据输入有误，请检查重输"}, shown.ToArray())
        ' This run continues on frm30 as the first run left it, with the channel and hc = 4 still
        ' filled. QP = 1000 is above what the full 4 m channel carries, so the form refuses and
        ' stays open. Button2 then cancels to frm33, and Button3 there goes back to frm2.
        shown = Ui.Run(Sub()
                           Fill(frm30, "TextBoxQP=1000")
                           frm30.Button1.PerformClick()
                           Assert.True(frm30.Visible)
                           frm30.Button2.PerformClick()
                           Assert.True(frm33.Visible)
                           frm33.Button3.PerformClick()
                           Assert.True(frm2.Visible)
                       End Sub)
        Assert.StartsWith("所给河槽断面不够通过设计流量，请增加河槽深度Hc重算,所给河道最大可通过流量为：", Only(shown))
        ' The maximum quoted is the full 4 m channel: 40 · 4^(2/3) · 0.02 · 400 ≈ 806.35 m³/s.
        Near(40 * 4 ^ (2 / 3) * 0.02 * 400, shown(0).Substring(0, shown(0).IndexOf("立方米")))
    End Sub

    ' The channel of 2 m carries 253.98 m³/s alone; a floodplain 100 m wide with mt = 20, it = 0.0004 and
    ' 2 m deep joins it. At 3 m the two carry 240 · 3^(2/3) + 40 = 539.22 m³/s.
    Const Floodplain As String = Channel & ";TextBoxhc=2;TextBoxht=2;TextBoxbt1=0;TextBoxbtz=100;TextBoxbty=0;TextBoxbt2=0;TextBoxit=0.0004;TextBoxmt=20"

    <Fact>
    Public Sub FloodplainReportForAChannelThatCannotCarryQpAlone()
        Dim file As String = NewFile("level32")
        ' QP = 539.2 sits just under the 3 m flow. The report gives Hp = 3, a floodplain depth of
        ' 3 − 2 = 1, a channel area of 3 × 100 = 300 and a floodplain area of 1 × 100 = 100.
        Assert.Empty(Compute(file, True, Floodplain & ";TextBoxQP=539.2"))
        Dim report As String = IO.File.ReadAllText(file)
        Assert.Contains("设计水位：Hp=3米", report)
        Assert.Contains("河滩设计水位：Hp-Hc=1米", report)
        Assert.Contains("过水面积（扣除桥墩、台阻水）：Ac=300平方米", report)
        Assert.Contains("过水面积：At=100平方米", report)
        Dim total As String = report.Substring(report.IndexOf("Qc+Qt=") + 6)
        ' The channel gives 40 · 3^(2/3) · 0.02 · 300 = 240 · 3^(2/3), and the floodplain gives 20
        ' · 1 · 0.02 · 100 = 40.
        Near(240 * 3 ^ (2 / 3) + 40, total.Substring(0, total.IndexOf("立方米")))
    End Sub

    <Fact>
    Public Sub FloodplainSendsAChannelOnlyCaseToForm30AndRefusesASectionTooSmall()
        ' QP = 200 is less than the 253.98 m³/s the 2 m channel carries alone. So frm32 refuses,
        ' points to the channel-only type, and leaves frm30 showing.
        Dim shown As List(Of String) = Compute(NewFile("level32refused"), True, Floodplain & ";TextBoxQP=200")
        Assert.Equal(New String() {"所给河道河槽断面即可通过设计流量，不需输河滩部分,请按:河道只有河槽 类型计算!"}, shown.ToArray())
        shown = Ui.Run(Sub()
                           Assert.True(frm30.Visible)
                           frm30.Hide()
                           frm32.Show()
                           ' QP = 2000 is more than channel and floodplain carry at the full depth
                           ' of hc + ht = 4 m.
                           Fill(frm32, "TextBoxQP=2000")
                           frm32.Button1.PerformClick()
                           Assert.True(frm32.Visible)
                           frm32.Button2.PerformClick()
                           Assert.True(frm33.Visible)
                           frm33.Hide()
                       End Sub)
        Assert.StartsWith("所给河槽、河滩断面不够通过设计流量，请增加河滩深度Ht重算,所给河道最大可通过流量为：", Only(shown))
        ' At 4 m the channel carries 40 · 4^(2/3) · 0.02 · 400 ≈ 806.35 m³/s. The 2 m floodplain
        ' carries 20 · 2^(2/3) · 0.02 · 200 ≈ 126.99 m³/s, so the quoted maximum is about 933.3
        ' m³/s.
        Near(0.8 * 4 ^ (2 / 3) * 400 + 0.4 * 2 ^ (2 / 3) * 200, shown(0).Substring(0, shown(0).IndexOf("立方米")))
    End Sub
End Class
