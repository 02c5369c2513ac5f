''' <summary>
''' 程序帮助 for B1 and K§ on Form6: the chooser, each pier-type form filling frm6, and the routines of
''' types 10, 11 and 12 run by 计算冲刷.
''' </summary>
Public Class PierTypeTests
    ''' <summary>
    ''' Form5 choices: non-cohesive soil, not a wide river, and general and pier scour ticked for
    ''' the channel with 64-2 and 65-2. Every type test starts from this, so a type routine's result
    ''' can be told apart from 65-2's.
    ''' </summary>
    Const PierOn642 As String = "ComboBox1=非粘性土;ComboBox2=不是;CheckBox1=True;ChbHc=True;Chb642=True;CheckBox2=True;Chb652=True"

    ''' <summary>Points a quarter across and half up the chart, lets the timer read it and clicks.</summary>
    Shared Sub ReadChart(ByVal form As Object, ByVal chart As PictureBox, ByVal xBox As TextBox, ByVal yBox As TextBox)
        ' The cursor is placed in screen coordinates computed from the form's p1, p2 and p3, which
        ' holds only while the form sits at the origin.
        Assert.Equal(New Point(0, 0), CType(form, Form).Location)
        ' X lies a quarter of the way from p1.X to p2.X, and Y halfway from p3.Y to p1.Y. With
        ' p1.X = 100 and p2.X = 500, X = 100 + 400 \ 4 = 200. The form is late-bound, so these
        ' members are read at run time.
        Cursor.Position = New Point(form.p1.X + (form.p2.X - form.p1.X) \ 4, form.p3.Y - (form.p3.Y - form.p1.Y) \ 2)
        Ui.Wait(700)
        Ui.Click(chart)
        Assert.Equal(0.25, CDbl(xBox.Text), 2)
        Assert.Equal(0.5, CDbl(yBox.Text), 2)
    End Sub

    <Fact>
    Public Sub Type1RoundPierPutsDAndK1OnForm6()
        ' B1 on frm6 is checked empty before the type is chosen, so the 1.2 found afterwards can
        ' only have come from frm11.
        Ui.Run(Sub()
                   frm6.Show()
                   frm6.Button3.PerformClick()
                   Assert.True(frm10.Visible)
                   Assert.Equal("", frm6.TxtB1.Text)
                   frm10.Button1.PerformClick()
                   Assert.True(frm11.Visible)
                   frm11.TxtD.Text = "1.2"
                   frm11.Button4.PerformClick()
                   Assert.True(frm6.Visible)
                   Assert.Equal("1.2", frm6.TxtB1.Text)
                   ' frm11 assigns the Double 1.0 to Text, and a Double converts to "1".
                   Assert.Equal("1", frm6.TxtKkac.Text)
                   frm6.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub Type9PileGroupPutsDAndItsKOnForm6AndCancelReturnsToTheChooser()
        ' Cancel on frm19 returns to frm10. Choosing type 9 again reopens the same frm19, which is
        ' then filled.
        Ui.Run(Sub()
                   frm6.Show()
                   frm6.Button3.PerformClick()
                   frm10.Button2.PerformClick()
                   Assert.True(frm19.Visible)
                   frm19.Button3.PerformClick()
                   Assert.True(frm10.Visible)
                   frm10.Button2.PerformClick()
                   Fill(frm19, "TxtD=1;TxtM=3;TxtBm=4;TxtKkac1=1")
                   frm19.Button4.PerformClick()
                   Assert.Equal("1", frm6.TxtB1.Text)
                   ' With d = 1, m = 3, Bm = 4 and the type's coefficient input 1, the coefficient
                   ' for frm6 comes out 2.25 to six places, while B1 is d itself.
                   Assert.Equal(2.25, CDbl(frm6.TxtKkac.Text), 6)
                   frm6.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub Type10ReadsTheChartAndRunsItsOwnRoutine()
        Dim kh2 As Double = -1
        ' Calculate runs the full project with this step on frm6 before its 确定. Fill leaves TxtKh2
        ' alone, so the value read from the chart, about 0.5, is the one the routine uses, and kh2
        ' records it.
        Dim shown As List(Of String) = Calculate("type10", PierOn642, "",
            Sub()
                frm6.Button3.PerformClick()
                frm10.Button3.PerformClick()
                Assert.True(frm20.Visible)
                ReadChart(frm20, frm20.PictureBox1, frm20.TxtHdh, frm20.TxtKh2)
                kh2 = Val(frm20.TxtKh2.Text)
                Fill(frm20, "TxtB1=1.5;TxtKkac1=1;TxtM=1;TxtD=1;TxtBm=4;TxtHd=2;TxtH=4;TxtKkac11=1")
                frm20.Button4.PerformClick()
                Assert.True(frm6.Visible)
            End Sub)
        ' K from Hd/H = 2/4: 1 − 0.001 / 0.6³ ≈ 0.99537, plus 0.85 · kh2 · 1.5^0.6.
        Dim k As Double = (1 - 0.001 / (2 / 4 + 0.1) ^ 3) + 0.85 * kh2 * 1.5 ^ 0.6
        ' Hp and V are the 64-2 general scour values for Project.Fields, with Vc = 1.5 as Fields
        ' sets it. d = 2 is TxtDavg.
        Dim hp As Double = ScourTests.Hp642(), v As Double = ScourTests.V642(1.5), d As Double = 2
        ' These are the Vo, Vo1, Kn2 and n terms of the 65-1 test. The type-10 result puts K where
        ' 65-1 has 1.5^0.6. The 65-1 test shows Vc = 1.5 gives V above Vo, so only that branch is
        ' expected.
        Dim vo As Double = 0.0246 * (hp / d) ^ 0.14 * (332 * d + (10 + hp) / d ^ 0.72) ^ 0.5
        Dim vo1 As Double = 0.462 * (d / 1.5) ^ 0.06 * vo
        Dim kn2 As Double = 0.8 * (1 / d ^ 0.45 + 1 / d ^ 0.15)
        Dim n1 As Double = (vo / v) ^ (0.25 * d ^ 0.19)
        Near(k * kn2 * (vo - vo1) * ((v - vo1) / (vo - vo1)) ^ n1, shown.Single(Function(m) m.Contains("时用 类型10 计算的局部冲刷为")))
        ' Choosing a pier type replaces 65-2: no message mentions it, although Chb652 is ticked.
        Assert.DoesNotContain(shown, Function(m) m.Contains("65-2"))
    End Sub

    <Fact>
    Public Sub Type11PutsDAndK1OnForm6AndRunsItsOwnRoutine()
        Dim shown As List(Of String) = Calculate("type11", PierOn642, "",
            Sub()
                frm6.Button3.PerformClick()
                frm10.Button4.PerformClick()
                Assert.True(frm21.Visible)
                Fill(frm21, "TxtC=1;TxtZ=2;TxtH=4;TxtHby=1.5;TxtD=1.2")
                frm21.Button4.PerformClick()
                Assert.True(frm6.Visible)
                Assert.Equal("按""类型11""计算局部冲刷", frm6.Label29.Text)
                Assert.Equal("1.2", frm6.TxtB1.Text)
                Assert.Equal("1", frm6.TxtKkac.Text)
            End Sub)
        ' (0.2 + 0.4 · (c/h)^0.3 · (1 + (z/hby)^0.6)) · hby with c = 1, h = 4, z = 2 and hby = 1.5
        ' gives (0.2 + 0.4 · 0.6598 · 2.1884) · 1.5 ≈ 1.166 m.
        Near((0.2 + 0.4 * (1 / 4) ^ 0.3 * (1 + (2 / 1.5) ^ 0.6)) * 1.5, shown.Single(Function(m) m.Contains("""类型11""计算的局部冲刷深度")))
        Assert.DoesNotContain(shown, Function(m) m.Contains("65-2"))
    End Sub

    <Fact>
    Public Sub Type12ReadsTheChartPutsB1AndK1OnForm6AndRunsItsOwnRoutine()
        Dim shown As List(Of String) = Calculate("type12", PierOn642, "",
            Sub()
                frm6.Button3.PerformClick()
                frm10.Button5.PerformClick()
                Assert.True(frm22.Visible)
                ' Fill then sets TxtHФh and TxtKh2 to 0.5 itself, so the result does not depend on
                ' the exact chart reading.
                ReadChart(frm22, frm22.PictureBox1, frm22.TxtHФh, frm22.TxtKh2)
                Fill(frm22, "Txth=4;Txth2=1.2;TxthФ=2;TextBoxФ=1;TextBoxB1=2;TextBoxα=0.3;TxtHФh=0.5;TxtKh2=0.5;Texthby=1.5")
                frm22.Button4.PerformClick()
                Assert.True(frm6.Visible)
                Assert.Equal("2", frm6.TxtB1.Text)
                Assert.Equal("1", frm6.TxtKkac.Text)
            End Sub)
        ' Ka for α = 0.3: 1 + 0.171 − 0.0513 = 1.1197.
        Dim ka As Double = 1 + 0.57 * 0.3 - 0.57 * 0.3 ^ 2
        ' Kzh uses the filled Kh2 = 0.5 and the ratios 2/4 and 1/2: 0.915 + 1.18 · 0.6598 · 0.5 ≈
        ' 1.304. The expected depth is then 1.1197 · 1.304 · 1.5 ≈ 2.19 m.
        Dim kzh As Double = 1.22 * 0.5 * (1 + 2 / 4) + 1.18 * (1 / 2) ^ 0.6 * 2 / 4
        ' The routine first shows Ф=1 in a message box of its own, ahead of the result.
        Assert.Equal("Ф=1", shown(0))
        Near(ka * kzh * 1.5, shown.Single(Function(m) m.Contains("""类型12""计算的局部冲刷深度")))
        Assert.DoesNotContain(shown, Function(m) m.Contains("65-2"))
    End Sub

    <Fact>
    Public Sub Type11RefusesInputThatDoesNotParseAndCancelsToTheChooser()
        ' LX11 starts False, so the later assertion proves a failed parse does not set it. The
        ' cancel paths lead to frm11 through Button1 and to frm9 through Button3, and frm9's
        ' inherited Button6 returns to frm6.
        Dim shown As List(Of String) = Ui.Run(Sub()
                                                  LX11 = False
                                                  frm21.Show()
                                                  Fill(frm21, "TxtC=abc;TxtZ=2;TxtH=4;TxtHby=1.5;TxtD=1.2")
                                                  frm21.Button4.PerformClick()
                                                  Assert.True(frm21.Visible)
                                                  Assert.False(LX11)
                                                  frm21.Button1.PerformClick()
                                                  Assert.True(frm11.Visible)
                                                  frm11.Hide()
                                                  frm21.Show()
                                                  frm21.Button3.PerformClick()
                                                  Assert.True(frm9.Visible)
                                                  frm9.Button6.PerformClick()
                                                  Assert.True(frm6.Visible)
                                                  frm6.Hide()
                                              End Sub)
        ' The cancel paths add no messages, so only the one input-error message appears.
        Assert.Equal(New String() {"数据输入有误，请检查重输！"}, shown.ToArray())
    End Sub

    <Fact>
    Public Sub Type12RefusesInputThatDoesNotParseOrFit()
        ' LX12 starts True and must be False after the three refused attempts.
        Dim shown As List(Of String) = Ui.Run(Sub()
                                                  LX12 = True
                                                  frm22.Show()
                                                  Fill(frm22, "Txth=x;Txth2=1.2;TxthФ=2;TextBoxФ=1;TextBoxB1=2;TextBoxα=0.3;TxtHФh=0.5;TxtKh2=0.5;Texthby=1.5")
                                                  frm22.Button4.PerformClick()
                                                  Fill(frm22, "Txth=0")
                                                  frm22.Button4.PerformClick()
                                                  Fill(frm22, "Txth=4;Txth2=2.4")
                                                  frm22.Button4.PerformClick()
                                                  Assert.True(frm22.Visible)
                                                  Assert.False(LX12)
                                                  frm22.Hide()
                                              End Sub)
        ' The unparsable h stops before any value is shown. h = 0 and h2 = 2.4 each show Ф and
        ' hФ/h first and are then refused, the last because the inputs do not fit type 12.
        Assert.Equal(New String() {"数据输入有误，请检查重输！", "Ф=1", "hФ/h=0.5", "数据输入有误，请检查重输！", "Ф=1", "hФ/h=0.5",
                                   "您所输入数据不符合""类型12""计算条件，请仔细判断所属类型，选择正确类型或直接输入：桥墩计算宽度、墩形系数！"}, shown.ToArray())
    End Sub
End Class
