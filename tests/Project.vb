<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A bridge scour project run as a user runs it: 文件 › 新建桥梁冲刷计算工程, the choices on Form5, the
''' parameters on Form6 and 计算冲刷 on the main menu.
''' </summary>
Public Module Project
    ''' <summary>The parameters of a project that every routine accepts; a test overrides some.</summary>
    Public Const Fields As String = "TxtB=100;TxtH=4;ComboBox1=不能;TxtQc=800;TxtQt2=200;TxtQp=1200;TxtL=120;TxtBc=80;TxtLmd=0.05;" &
        "TxtVp=2;TxtLo=20;ComboBox2=不考虑;TxtHmc=5;TxtBc1=70;TxtHcavg=3.5;TxtDcavg=2;TxtP=5;TextBoxVc=1.5;TxtHmt=2;TxtHt1avg=1.5;" &
        "TxtBt1=30;TxtHtavg=1.5;TxtIl=0.5;TxtPp=1.2;TxtHh=2;TxtB1=1.5;TxtDavg=2;TxtVh1=0.8;TxtKkac=1"

    Public Function NewFile(ByVal name As String) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), name & ".txt")
        IO.File.Delete(file)
        IO.File.Delete(Path.ChangeExtension(file, "xls"))
        Return file
    End Function

    ''' <summary>Sets controls of a form by name: "Name=text" pairs; a check box takes True or False.</summary>
    Public Sub Fill(ByVal form As Form, ByVal values As String)
        For Each pair As String In values.Split(";"c)
            If pair = "" Then Continue For
            Dim parts() As String = pair.Split(New Char() {"="c}, 2)
            Dim control As Control = form.GetType().GetProperty(parts(0), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(form)
            If TypeOf control Is CheckBox Then
                CType(control, CheckBox).Checked = CBool(parts(1))
            Else
                control.Text = parts(1)
            End If
        Next
    End Sub

    ''' <summary>新建 → Form5 (soil, wide river, ticks) → Form6 (parameters) → 计算冲刷; the results shown.</summary>
    Public Function Calculate(ByVal name As String, ByVal choices As String, ByVal parameters As String, ByVal ParamArray spans() As String) As List(Of String)
        Return Calculate(name, choices, parameters, Nothing, spans)
    End Function

    ''' <summary>The same, with a step on Form6 (程序帮助 and a pier-type form) before its 确定.</summary>
    Public Function Calculate(ByVal name As String, ByVal choices As String, ByVal parameters As String, ByVal help As Action, ByVal ParamArray spans() As String) As List(Of String)
        Dim answers As New List(Of String)
        answers.Add(NewFile(name))
        answers.AddRange(spans)
        Return Results(Ui.Run(Sub()
                                  LX11 = False
                                  LX12 = False
                                  frm2.Show()
                                  frm2.MenuItem2.PerformClick()
                                  Fill(frm5, choices)
                                  frm5.Button1.PerformClick()
                                  Fill(frm6, Fields & ";" & parameters)
                                  If help IsNot Nothing Then help()
                                  frm6.Button1.PerformClick()
                                  Assert.True(frm2.Button1.Visible, "计算冲刷 is not shown")
                                  frm2.Button1.PerformClick()
                              End Sub, answers.ToArray()))
    End Function

    ''' <summary>The messages shown, less the licence check's "您没有注册！".</summary>
    Public Function Results(ByVal shown As List(Of String)) As List(Of String)
        shown.RemoveAll(Function(m) m = "您没有注册！")
        Return shown
    End Function

    ''' <summary>The one result a step showed.</summary>
    Public Function Only(ByVal shown As List(Of String)) As String
        Assert.True(shown.Count = 1, "shown: " & String.Join(" | ", shown))
        Return shown(0)
    End Function

    ''' <summary>The last number in a message.</summary>
    Public Function Number(ByVal message As String) As Double
        Dim found As MatchCollection = Regex.Matches(message, "-?\d+(\.\d+)?(E[-+]?\d+)?")
        Return Double.Parse(found(found.Count - 1).Value, Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Sub Near(ByVal expected As Double, ByVal message As String)
        Dim actual As Double = Number(message)
        Assert.True(Math.Abs(actual - expected) <= 0.0001 * Math.Abs(expected), message & " expected " & expected)
    End Sub
End Module
