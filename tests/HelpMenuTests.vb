''' <summary>帮助 › 注册, 帮助 and 版本信息, the refusals of 打开 and 另存 unregistered, and the control's events.</summary>
Public Class HelpMenuTests

    <Fact>
    Public Sub RegisterShowsThisMachinesCodeAndRefusesAWrongRegistrationCode()
        ' MenuItem7 swaps the main form for frm3. The control AxMYOCX2 stays hidden and is used
        ' only through its calls.
        Dim shown As List(Of String) = Ui.Run(Sub()
                                                  frm2.Show()
                                                  frm2.MenuItem7.PerformClick()
                                                  Assert.True(frm3.Visible)
                                                  Assert.False(frm2.Visible)
                                                  Assert.False(frm3.AxMYOCX2.Visible)
                                                  ' The expected machine code is rebuilt from the disk
                                                  ' ID, or from the MAC when the disk ID is empty. It
                                                  ' is upper-cased, trimmed and cut to eight
                                                  ' characters, and each character becomes its
                                                  ' character code, so "1A" gives "4965". A constant
                                                  ' is then added, and the sum is written in hex
                                                  ' without leading zeros.
                                                  Dim disk As String = frm3.AxMYOCX2.F_PC_DISK_获取硬盘出厂ID号(0)
                                                  Dim id As String = If(disk <> "", disk, frm3.AxMYOCX2.F_NET_获取网卡MAC()).ToUpper().Trim().Substring(0, 8)
                                                  Dim digits As String = ""
                                                  For Each letter As Char In id
                                                      digits &= Asc(letter)
                                                  Next
                                                  Assert.Equal(Hex(CStr(CDbl(digits) + 5468699)).TrimStart("0"c), frm3.TextBox2.Text)
                                                  ' A code that cannot match: Button1 refuses it,
                                                  ' Button2 goes back to frm2, and the refusal leaves
                                                  ' damaoB False with no damao.dll in anzPath.
                                                  frm3.TextBox1.Text = "1234ABCD"
                                                  frm3.Button1.PerformClick()
                                                  frm3.Button2.PerformClick()
                                                  Assert.True(frm2.Visible)
                                                  ' Read here on the form thread: a test body that names the module's
                                                  ' fields can have Mono build the module, and every form, on the test
                                                  ' thread, where their timers never tick.
                                                  Assert.False(damaoB)
                                                  Assert.False(IO.File.Exists(Path.Combine(anzPath, "damao.dll")))
                                              End Sub)
        ' Exactly one message box appears during the whole run: the refusal.
        Assert.Equal(New String() {"注册码错误，请购买正确的注册码，重新注册！"}, shown.ToArray())
    End Sub

    <Fact>
    Public Sub VersionInformationSaysUnregistered()
        ' Shown while unregistered, Label3 reports that state, and Button1 closes the window by
        ' hiding it.
        Ui.Run(Sub()
                   frm2.MenuItem9.PerformClick()
                   Assert.True(frm4.Visible)
                   Assert.Equal("您还未注册本软件", frm4.Label3.Text)
                   Assert.Equal("桥梁冲刷计算系统V3.0", frm4.Label1.Text)
                   frm4.Button1.PerformClick()
                   Assert.False(frm4.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenAndSaveAsRefuseAnUnregisteredUser()
        ' The refusals come in menu order, open (MenuItem3) before save as (MenuItem4). Results
        ' removes the licence-check message, so only these two remain.
        Dim shown As List(Of String) = Results(Ui.Run(Sub()
                                                          frm2.MenuItem3.PerformClick()
                                                          frm2.MenuItem4.PerformClick()
                                                      End Sub))
        Assert.Equal(New String() {"您还未注册，不能使用该功能，请注册后使用！", "您未注册，不能使用该功能，请注册后使用！"}, shown.ToArray())
    End Sub

    <Fact>
    Public Sub HelpOpensTheManualInTheProgramFolder()
        Ui.Run(Sub()
                   ' The quotes around the .chm path keep a folder name with spaces as one
                   ' argument for Process1.
                   frm2.MenuItem8.PerformClick()
                   Assert.Equal("""" & anzPath & "\冲刷计算.chm""", frm2.Process1.StartInfo.Arguments)
                   frm2.Process1.WaitForExit()
                   Assert.Equal(0, frm2.Process1.ExitCode)
               End Sub)
    End Sub

    <Fact>
    Public Sub AControlEventReachesTheHandlersAndComesBackChanged()
        ' This part runs with no form. The multicaster relays an event to the control's handlers
        ' with the control as sender. Values a handler sets in the event args come back in the
        ' caller's variables.
        Dim control As New AxGARNETOR.AxMYOCX
        Dim sender As Object = Nothing
        AddHandler control.TextReplaceClick, Sub(s, e)
                                                 sender = s
                                                 e.sReplaceNext = e.sFindNext & "桥"
                                                 e.bReplaceAll = True
                                             End Sub
        Dim find As String = "冲刷", replace As String = "", all As Boolean = False, matchCase As Boolean = True, whole As Boolean = False
        Dim multicaster As New AxGARNETOR.AxMYOCXEventMulticaster(control)
        ' The handler sets sReplaceNext to find plus 桥 and sets bReplaceAll. These come back as
        ' replace = 冲刷桥 and all = True, while matchCase, untouched, stays True.
        multicaster.TextReplaceClick(find, replace, all, matchCase, whole)
        Assert.Same(control, sender)
        Assert.Equal("冲刷桥", replace)
        Assert.True(all)
        Assert.True(matchCase)
    End Sub
End Class
