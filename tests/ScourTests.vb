''' <summary>
''' New bridge scour projects from 新建 to 计算冲刷, unregistered: each result comes in a message box,
''' checked against the routine's formula worked out for the parameters in Project.Fields.
''' </summary>
Public Class ScourTests
    ''' <summary>
    ''' Form5 choices: the soil, not a wide river, general scour and the channel part. Each test
    ''' adds the box for its own routine.
    ''' </summary>
    Const NonCohesive As String = "ComboBox1=非粘性土;ComboBox2=不是;CheckBox1=True;ChbHc=True"
    Const Cohesive As String = "ComboBox1=粘性土;ComboBox2=不是;CheckBox1=True;ChbHc=True"

    ' Project.Fields worked out: A, μ, the channel's design flow Q2 and the floodplain's Q1.
    Shared ReadOnly A As Double = (Math.Sqrt(100) / 4) ^ 0.15
    ''' <summary>
    ''' 1 − 0.375 · 2 / 20 = 0.9625, from TxtVp = 2 and TxtLo = 20.
    ''' </summary>
    Shared ReadOnly Mu As Double = 1 - 0.375 * 2 / 20
    ''' <summary>
    ''' Qp = 1200 is split in the ratio 800 : 200, so the channel gets Q2 = 960 and the floodplain
    ''' Q1 = 240.
    ''' </summary>
    Const Q2 As Double = 800 * 1200 / (800 + 200)
    Const Q1 As Double = 200 / (800 + 200) * 1200

    ''' <summary>
    ''' Passing −1, the default, selects the shared A or Mu. The tests pass another value only when
    ''' the routine clamps A or changes μ.
    ''' </summary>
    Shared Function Hp642(Optional ByVal aUsed As Double = -1, Optional ByVal muUsed As Double = -1) As Double
        If aUsed < 0 Then aUsed = A
        If muUsed < 0 Then muUsed = Mu
        ' With the defaults: 1.04 · 1.3768^0.9 · (1/(0.95 · 0.9625))^0.66 · 5 ≈ 1.04 · 1.3335 ·
        ' 1.0609 · 5 ≈ 7.36 m.
        Return 1.04 * (aUsed * Q2 / 800) ^ 0.9 * (80 / (1 - 0.05) / muUsed / 80) ^ 0.66 * 5
    End Function

    Shared Function V642(ByVal vc As Double) As Double
        ' For Vc = 1.5 this gives about 0.9749 · 1.0184 · 1.0309 · 1.2684 · 1.5 ≈ 1.95 m/s.
        Return A ^ 0.1 / 1.04 * (Q2 / 800) ^ 0.1 * (80 / Mu / (1 - 0.05) / 80) ^ 0.34 * (5 / 3.5) ^ 0.66666666 * vc
    End Function

    Shared Function Hp641(ByVal em As Double) As Double
        ' The em argument is the only value that varies. It changes with the band that TxtP falls
        ' in, as the theory rows below show.
        Return (A * Q2 * (5 / 3.5) ^ (5 / 3) / Mu / 70 / em / 2 ^ (1 / 6)) ^ 0.6
    End Function

    Shared Function HpCohesiveChannel(ByVal aUsed As Double, ByVal il As Double) As Double
        ' The exponent is 0.625 here against 0.6 in Hp641. 0.33 and 1/il take the place of em and
        ' the 2^(1/6) term.
        Return (aUsed * Q2 * (5 / 3.5) ^ (5 / 3) / Mu / 70 / 0.33 / (1 / il)) ^ 0.625
    End Function

    <Fact>
    Public Sub GeneralScour642ShowsHpAndDeletesTheUnregisteredProject()
        ' Only one message appears once Results drops the licence message.
        Dim shown As List(Of String) = Calculate("scour642", NonCohesive & ";Chb642=True", "")
        Assert.Single(shown)
        Assert.StartsWith("用64-2简化式计算河槽部分：一般冲刷为：", shown(0))
        Near(Hp642(), shown(0))
        ' An unregistered project is not kept: neither the .txt file nor the .xls beside it
        ' remains after the run.
        Dim file As String = Path.Combine(Path.GetTempPath(), "scour642.txt")
        Assert.False(IO.File.Exists(file))
        Assert.False(IO.File.Exists(Path.ChangeExtension(file, "xls")))
    End Sub

    <Theory>
    <InlineData("20", 0.86)>
    <InlineData("0.5", 0.46)>
    <InlineData("5", 0.66)>
    Public Sub GeneralScour641TakesEOfItsSandBand(ByVal rho As String, ByVal em As Double)
        ' Only TxtP changes, so the three rows differ only in em: 20 gives 0.86, 5 gives 0.66 and
        ' 0.5 gives 0.46.
        Dim shown As List(Of String) = Calculate("scour641", NonCohesive & ";Chb641=True", "TxtP=" & rho)
        Assert.StartsWith("用64-1修正式计算河槽部分：一般冲刷为：", Only(shown))
        Near(Hp641(em), Only(shown))
    End Sub

    <Fact>
    Public Sub GeneralScourNonCohesiveFloodplain()
        Dim shown As List(Of String) = Calculate("scourFloodplain", "ComboBox1=非粘性土;ComboBox2=不是;CheckBox1=True;ChbHc=False;ChbHt=True", "")
        Assert.StartsWith("计算河滩部分：一般冲刷为：", Only(shown))
        ' (240 · (2/1.5)^(5/3) / 0.9625 / 30 / 0.8)^(5/6) = (240 · 1.6151 / 0.9625 / 24)^(5/6) ≈
        ' 16.78^(5/6) ≈ 10.49 m.
        Near((Q1 * (2 / 1.5) ^ (5 / 3) / Mu / 30 / 0.8) ^ (5 / 6), Only(shown))
    End Sub

    <Theory>
    <InlineData("100", "4", "0.5", 0.5)>
    <InlineData("100", "20", "0.1", 0.16)>
    <InlineData("1000000", "1", "2", 1.19)>
    Public Sub GeneralScourCohesiveChannelClampsAAndIL(ByVal b As String, ByVal h As String, ByVal il As String, ByVal ilUsed As Double)
        ' A is held between 1 and 1.2. B = 100 with H = 20 gives 0.5^0.15 ≈ 0.901, raised to 1,
        ' and B = 10⁶ with H = 1 gives 1000^0.15 ≈ 2.82, lowered to 1.2. IL is clamped as well:
        ' 0.1 is used as 0.16 and 2 as 1.19.
        Dim aUsed As Double = Math.Min(Math.Max((Math.Sqrt(CDbl(b)) / CDbl(h)) ^ 0.15, 1), 1.2)
        Dim shown As List(Of String) = Calculate("scourCohesive", Cohesive, "TxtB=" & b & ";TxtH=" & h & ";TxtIl=" & il)
        Assert.StartsWith("计算河槽部分：一般冲刷为：", Only(shown))
        Near(HpCohesiveChannel(aUsed, ilUsed), Only(shown))
    End Sub

    <Fact>
    Public Sub GeneralScourCohesiveFloodplain()
        Dim shown As List(Of String) = Calculate("scourCohesiveFloodplain", "ComboBox1=粘性土;ComboBox2=不是;CheckBox1=True;ChbHc=False;ChbHt=True", "")
        Assert.StartsWith("计算河滩部分：一般冲刷为：", Only(shown))
        ' Same inputs as the non-cohesive floodplain, but with 0.33 and IL = 0.5 and the exponent
        ' 6/7.
        Near((Q1 * (2 / 1.5) ^ (5 / 3) / Mu / 30 / 0.33 / (1 / 0.5)) ^ (6 / 7), Only(shown))
    End Sub

    <Fact>
    Public Sub WideRiverClampsAAt18()
        ' B = 10⁶ and H = 1 would give A ≈ 2.82, but the expected Hp uses 1.8.
        Dim shown As List(Of String) = Calculate("scourWide", "ComboBox1=非粘性土;ComboBox2=是;CheckBox1=True;ChbHc=True;Chb642=True", "TxtB=1000000;TxtH=1")
        Near(1.04 * (1.8 * Q2 / 800) ^ 0.9 * (1 / (1 - 0.05) / Mu) ^ 0.66 * 5, Only(shown))
    End Sub

    <Fact>
    Public Sub UnequalSpansAskSpanCountAndLengthsAndClampEachTo10To50()
        ' After the file name, the answers are 2 spans of 8 and 60 m. Each is clamped into 10–50,
        ' so μ is the mean of 0.925 and 0.985, which is 0.955.
        Dim shown As List(Of String) = Calculate("scourSpans", NonCohesive & ";Chb642=True", "ComboBox2=要考虑", "2", "8", "60")
        Dim muMean As Double = ((1 - 0.375 * 2 / 10) + (1 - 0.375 * 2 / 50)) / 2
        Near(Hp642(muUsed:=muMean), Only(shown))
    End Sub

    ' One span of Lo = 20 m gives each routine the μ it takes without unequal spans.
    <Theory>
    <InlineData("ComboBox1=非粘性土;Chb642=True;ChbHc=True")>
    <InlineData("ComboBox1=非粘性土;Chb641=True;ChbHc=True")>
    <InlineData("ComboBox1=非粘性土;ChbHt=True")>
    <InlineData("ComboBox1=粘性土;ChbHc=True")>
    <InlineData("ComboBox1=粘性土;ChbHt=True")>
    Public Sub ABridgeOfOneSpanTakesItsLength(ByVal choices As String)
        Dim project As String = "ComboBox2=不是;CheckBox1=True;" & choices
        ' The project runs twice, with equal spans and then with one span of 20 m given as an
        ' answer. The two results must agree within Near's 0.01 % for every routine.
        Dim equalSpans As Double = Number(Only(Calculate("scourOneSpan", project, "")))
        Near(equalSpans, Only(Calculate("scourOneSpan", project, "ComboBox2=要考虑", "1", "20")))
    End Sub

    <Fact>
    Public Sub SlowDesignFlowTakesMuAs1()
        Dim shown As List(Of String) = Calculate("scourSlow", NonCohesive & ";Chb642=True", "TxtVp=0.5")
        ' Vp = 0.5 would give 1 − 0.375 · 0.5 / 20 ≈ 0.9906, but the routine takes μ = 1 for this
        ' slow flow.
        Near(Hp642(muUsed:=1), Only(shown))
    End Sub

    <Theory>
    <InlineData("1.5")>
    <InlineData("0.1")>
    Public Sub PierScour652OnThe642Result(ByVal vc As String)
        Dim shown As List(Of String) = Calculate("pier652", NonCohesive & ";Chb642=True;CheckBox2=True;Chb652=True", "TextBoxVc=" & vc)
        Dim hp As Double = Hp642(), v As Double = V642(CDbl(vc)), d As Double = 2
        ' Vo = 0.28 · 2.7^0.5 ≈ 0.460.
        Dim vo As Double = 0.28 * (d + 0.7) ^ 0.5
        Dim vo1 As Double = 0.12 * (d + 0.5) ^ 0.55
        Dim n As Double = (vo / v) ^ (0.23 + 0.19 * Math.Log10(d))
        Dim kn2 As Double = 0.0023 / d ^ 2.2 + 0.375 * d ^ 0.24
        Dim hb As Double = If(v <= vo, kn2 * 1.5 ^ 0.6 * hp ^ 0.15 * (v - vo1) / vo, kn2 * 1.5 ^ 0.6 * hp ^ 0.15 * ((v - vo1) / vo) ^ n)
        ' Vc = 1.5 gives V ≈ 1.95, above Vo, and Vc = 0.1 gives V ≈ 0.13, below it. This assertion
        ' checks that each row tests the branch it is meant to.
        Assert.Equal(v <= vo, vc = "0.1")
        ' The pier result is picked out by its text from the messages, apart from the general
        ' scour message.
        Dim pier As String = shown.Single(Function(m) m.Contains("时用65-2计算的局部冲刷为"))
        Near(hb, pier)
    End Sub

    <Theory>
    <InlineData("1.5")>
    <InlineData("0.1")>
    Public Sub PierScour651OnThe642Result(ByVal vc As String)
        Dim shown As List(Of String) = Calculate("pier651", NonCohesive & ";Chb642=True;CheckBox2=True;Chb651=True", "TextBoxVc=" & vc)
        Dim hp As Double = Hp642(), v As Double = V642(CDbl(vc)), d As Double = 2
        ' Here Vo ≈ 0.0246 · 1.200 · (664 + 17.36 / 1.647)^0.5 ≈ 0.767, so Vc = 0.1 again falls in
        ' the V ≤ Vo branch.
        Dim vo As Double = 0.0246 * (hp / d) ^ 0.14 * (332 * d + (10 + hp) / d ^ 0.72) ^ 0.5
        Dim vo1 As Double = 0.462 * (d / 1.5) ^ 0.06 * vo
        Dim kn2 As Double = 0.8 * (1 / d ^ 0.45 + 1 / d ^ 0.15)
        Dim n As Double = (vo / v) ^ (0.25 * d ^ 0.19)
        Dim hb As Double = If(v <= vo, kn2 * 1.5 ^ 0.6 * (v - vo1), kn2 * 1.5 ^ 0.6 * (vo - vo1) * ((v - vo1) / (vo - vo1)) ^ n)
        Assert.Equal(v <= vo, vc = "0.1")
        Near(hb, shown.Single(Function(m) m.Contains("时用65-1（修正式）计算的局部冲刷为")))
    End Sub

    <Theory>
    <InlineData("1.5")>
    <InlineData("5")>
    Public Sub PierScourCohesiveOnTheChannelResult(ByVal b1 As String)
        Dim shown As List(Of String) = Calculate("pierCohesive", Cohesive & ";CheckBox2=True", "TxtB1=" & b1)
        ' The cohesive channel Hp ≈ 10.78 m. Hp/B1 is about 7.2 for B1 = 1.5 but about 2.2 for B1
        ' = 5, so the two rows take the two branches.
        Dim hp As Double = HpCohesiveChannel(A, 0.5)
        Dim v As Double = 0.33 / 0.5 * hp ^ 0.6
        Dim width As Double = CDbl(b1)
        Dim hb As Double = If(hp / width >= 2.5, 0.83 * width ^ 0.6 * 0.5 ^ 1.25 * v, 0.55 * width ^ 0.6 * hp ^ 0.1 * 0.5 * v)
        Assert.Equal(hp / width >= 2.5, b1 = "1.5")
        Near(hb, shown.Single(Function(m) m.Contains("时计算的局部冲刷为")))
    End Sub

    <Fact>
    Public Sub AbutmentScour()
        Dim shown As List(Of String) = Calculate("abutment", "ComboBox1=非粘性土;ComboBox2=不是;CheckBox3=True", "")
        Assert.StartsWith("桥台冲刷为：（米）", Only(shown))
        ' 1.2 · ((5 − 2) · 2 / 5 + 2) = 1.2 · 3.2 = 3.84 m.
        Near(1.2 * ((5 - 2) * 2 / 5 + 2), Only(shown))
    End Sub

    <Fact>
    Public Sub Form5RefusesNoPartOrSoilAndForm6RefusesMissingParameters()
        Dim file As String = NewFile("refused")
        Dim shown As List(Of String) = Ui.Run(Sub()
                                                  ' Fields are filled into frm6 before 新建. The
                                                  ' assertion after it shows that starting a new
                                                  ' project clears ComboBox1, ComboBox2 and TextBoxVc.
                                                  Fill(frm6, Fields)
                                                  frm2.Show()
                                                  frm2.MenuItem2.PerformClick()
                                                  Assert.Equal({"", "", ""}, {frm6.ComboBox1.Text, frm6.ComboBox2.Text, frm6.TextBoxVc.Text})
                                                  frm5.ComboBox1.Text = "非粘性土"
                                                  frm5.ComboBox2.Text = "不是"
                                                  ' With no calculation part ticked, Form5 refuses and
                                                  ' creates no project file yet.
                                                  frm5.Button1.PerformClick()
                                                  Assert.True(frm5.Visible)
                                                  Assert.False(IO.File.Exists(file))
                                                  frm5.CheckBox3.Checked = True
                                                  frm5.ComboBox1.Text = ""
                                                  ' Abutment scour is ticked but the soil is empty,
                                                  ' which gives the same refusal.
                                                  frm5.Button1.PerformClick()
                                                  frm5.ComboBox1.Text = "非粘性土"
                                                  frm5.Button1.PerformClick()
                                                  Assert.True(frm6.Visible)
                                                  ' The fields cleared by 新建 are still empty, so 确定
                                                  ' refuses, and 计算冲刷 stays hidden on frm2.
                                                  frm6.Button1.PerformClick()
                                                  Assert.True(frm6.Visible)
                                                  Assert.False(frm2.Button1.Visible)
                                                  frm6.Hide()
                                              End Sub, file)
        Assert.Equal(New String() {"未选择计算项目或土质，请重新选择", "未选择计算项目或土质，请重新选择", "计算参数输入不完整，请仔细检查并补充输入"}, shown.ToArray())
    End Sub

    <Fact>
    Public Sub Form5TimerKeepsChannelAnd642And652AndPierScourForcesGeneralScour()
        Ui.Run(Sub()
                   frm2.Show()
                   frm2.MenuItem2.PerformClick()
                   frm5.ComboBox1.Text = "非粘性土"
                   frm5.CheckBox2.Checked = True
                   ' Form5's timer adjusts the ticks by itself: pier scour ticks general scour and
                   ' the channel part, and non-cohesive soil ticks 64-2 and 65-2 but not 64-1.
                   Ui.Wait(1300)
                   Assert.True(frm5.CheckBox1.Checked)
                   Assert.True(frm5.ChbHc.Checked)
                   Assert.True(frm5.Chb642.Checked)
                   Assert.True(frm5.Chb652.Checked)
                   Assert.False(frm5.Chb641.Checked)
                   frm5.ComboBox1.Text = "粘性土"
                   ' Switching to cohesive soil clears 64-2 and 65-2 but keeps the channel part
                   ' ticked.
                   Ui.Wait(700)
                   Assert.False(frm5.Chb642.Checked)
                   Assert.False(frm5.Chb652.Checked)
                   Assert.True(frm5.ChbHc.Checked)
                   frm5.Hide()
               End Sub, NewFile("rules"))
    End Sub
End Class
