''' <summary>
''' Drives the start-up menu of the scour calculation program: it creates, opens or copies a project
''' and runs the calculations. A project is a file whose path is kept in the shared variable myfile,
''' plus a sibling workbook with the same name ending in xls; its input cells are read through
''' mysheet between openExcelFile and closeExcelFile. Opening a project copies fixed cells into the
''' controls of frm5 and frm6, and a new project clears those same controls. The calculation button
''' reads the workbook's yes/no flags and calls the matching scour routines in a fixed order.
''' Several menu items first call damaoli and then check damaoB.
''' </summary>
Public Class Form2
#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器所必需的
        InitializeComponent()

    End Sub

#End Region
    ''' <summary>
    ''' Starts a new project. The chosen path is stored in myfile before the empty check, so
    ''' cancelling the dialog also leaves myfile empty.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        SaveFileDialog1.ShowDialog()
        myfile = SaveFileDialog1.FileName
        If myfile = "" Then
            Exit Sub
        Else
            ' Every control cleared below is one that MenuItem3_Click fills from the workbook. A
            ' new project therefore starts with no values carried over from a project opened
            ' earlier.
            Me.Hide()
            '初始化前五个窗体
            frm5.ComboBox1.Text = ""
            frm5.ComboBox2.Text = ""
            frm5.Chb641.Checked = False
            frm5.Chb642.Checked = False
            frm5.Chb651.Checked = False
            frm5.Chb652.Checked = False
            frm5.ChbHc.Checked = False
            frm5.ChbHt.Checked = False
            frm5.CheckBox1.Checked = False
            frm5.CheckBox2.Checked = False
            frm5.CheckBox3.Checked = False

            frm6.TxtB.Text = ""
            frm6.TxtBc.Text = ""
            frm6.TxtBc1.Text = ""
            frm6.TxtDcavg.Text = ""
            frm6.TxtH.Text = ""
            frm6.TxtHcavg.Text = ""
            frm6.TxtHmc.Text = ""
            frm6.TxtL.Text = ""
            frm6.TxtLmd.Text = ""
            frm6.TxtLo.Text = ""
            frm6.TxtP.Text = ""
            frm6.TxtQc.Text = ""
            frm6.TxtQp.Text = ""
            frm6.TxtQt2.Text = ""
            frm6.TxtVp.Text = ""

            frm6.TxtHmt.Text = ""
            frm6.TxtHt1avg.Text = ""
            frm6.TxtBt1.Text = ""
            frm6.TxtIl.Text = ""
            frm6.TxtPp.Text = ""
            frm6.TxtHh.Text = ""
            frm6.TxtHtavg.Text = ""
            frm6.TxtB1.Text = ""
            frm6.TxtDavg.Text = ""
            frm6.TxtVh1.Text = ""
            frm6.TxtKkac.Text = ""
            frm6.ComboBox1.Text = ""
            frm6.ComboBox2.Text = ""
            frm6.TextBoxVc.Text = ""
            frm5.Show()

        End If
    End Sub

    ''' <summary>
    ''' Button1 and Label1 start hidden, so Button1_Click can only be reached after other code makes
    ''' them visible.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Button1.Visible = False
        Me.Label1.Visible = False

    End Sub

    ''' <summary>
    ''' Opens an existing project. The handler runs only when damaoB is True after damaoli;
    ''' otherwise it shows the registration message and returns.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim key As Boolean = True
        Dim b As Boolean
        damaoli()
        b = damaoB
        If b = False Then
            MsgBox("您还未注册，不能使用该功能，请注册后使用！")
            Exit Sub
        ElseIf b = key Then
            MsgBox("请注意打开工程后修改数据会改变原工程，建议打开前先备份原工程")
            OpenFileDialog1.ShowDialog()

            myfile = OpenFileDialog1.FileName

            ' A cancelled dialog leaves FileName empty. The handler then stops before any workbook
            ' access.
            If myfile = "" Then
                MsgBox("未选中文件")
                Exit Sub
            Else
                Dim isexsitfile As Boolean
                ' The project can be opened only if its workbook exists. That path is myfile with
                ' its last three characters replaced: for example "D:\p\桥.dat" becomes
                ' "D:\p\桥.xls". The chosen file itself is not checked.
                isexsitfile = File.Exists(myfile.Remove(myfile.Length - 3, 3) & "xls")

                If isexsitfile = True Then
                    MsgBox("该工程可以打开")
                    openExcelFile()
                    frm5.ComboBox1.Text = mysheet.Range("b6").Text
                    frm5.ComboBox2.Text = mysheet.Range("b7").Text

                    ' Each flag cell holds "是" or "否". "是" ticks the box and "否" clears it; any
                    ' other text, including an empty cell, leaves the box as it already was.
                    Dim row3 As Object '复选框
                    row3 = mysheet.Range("b3").Text
                    If row3 = "是" Then
                        frm5.CheckBox1.Checked = True
                    ElseIf row3 = "否" Then
                        frm5.CheckBox1.Checked = False
                    End If


                    Dim row4 As Object '复选框
                    row4 = mysheet.Range("b4").Text
                    If row4 = "是" Then
                        frm5.CheckBox2.Checked = True
                    ElseIf row4 = "否" Then
                        frm5.CheckBox2.Checked = False
                    End If


                    Dim row5 As Object '复选框
                    row5 = mysheet.Range("b5").Text
                    If row5 = "是" Then
                        frm5.CheckBox3.Checked = True
                    ElseIf row5 = "否" Then
                        frm5.CheckBox3.Checked = False
                    End If

                    '河槽粘一类
                    Dim row15 As Object '复选框
                    row15 = mysheet.Range("b15").Text
                    If row15 = "是" Then
                        frm5.ChbHc.Checked = True
                    ElseIf row15 = "否" Then
                        frm5.ChbHc.Checked = False
                    End If

                    '河滩粘一类
                    Dim row16 As Object '复选框
                    row16 = mysheet.Range("b16").Text
                    If row16 = "是" Then
                        frm5.ChbHt.Checked = True
                    ElseIf row16 = "否" Then
                        frm5.ChbHt.Checked = False
                    End If


                    'b10
                    Dim row10 As Object '复选框
                    row10 = mysheet.Range("b10").Text
                    If row10 = "是" Then
                        frm5.Chb652.Checked = True
                    ElseIf row10 = "否" Then
                        frm5.Chb652.Checked = False
                    End If

                    'b11
                    Dim row11 As Object '复选框
                    row11 = mysheet.Range("b11").Text
                    If row11 = "是" Then
                        frm5.Chb651.Checked = True
                    ElseIf row11 = "否" Then
                        frm5.Chb651.Checked = False
                    End If


                    'b8
                    Dim row8 As Object '复选框
                    row8 = mysheet.Range("b8").Text
                    If row8 = "是" Then
                        frm5.Chb642.Checked = True
                    ElseIf row8 = "否" Then
                        frm5.Chb642.Checked = False
                    End If

                    'b9
                    Dim row9 As Object '复选框
                    row9 = mysheet.Range("b9").Text
                    If row9 = "是" Then
                        frm5.Chb641.Checked = True
                    ElseIf row9 = "否" Then
                        frm5.Chb641.Checked = False
                    End If
                    ' Column d holds the numeric and combo inputs of frm6, with h1 holding
                    ' TextBoxVc. Cells d19, d21 to d24 and d29 are not read here.
                    frm6.TxtB.Text = mysheet.Range("d3").Text
                    frm6.TxtH.Text = mysheet.Range("d4").Text
                    frm6.ComboBox1.Text = mysheet.Range("d5").Text
                    frm6.TxtQc.Text = mysheet.Range("d6").Text
                    frm6.TxtQt2.Text = mysheet.Range("d7").Text
                    frm6.TxtQp.Text = mysheet.Range("d8").Text
                    frm6.TxtL.Text = mysheet.Range("d9").Text
                    frm6.TxtBc.Text = mysheet.Range("d10").Text
                    frm6.TxtLmd.Text = mysheet.Range("d11").Text
                    frm6.TxtVp.Text = mysheet.Range("d12").Text
                    frm6.TxtLo.Text = mysheet.Range("d13").Text
                    frm6.ComboBox2.Text = mysheet.Range("d14").Text
                    frm6.TxtHmc.Text = mysheet.Range("d15").Text
                    frm6.TxtBc1.Text = mysheet.Range("d16").Text
                    frm6.TxtHcavg.Text = mysheet.Range("d17").Text
                    frm6.TxtDcavg.Text = mysheet.Range("d18").Text
                    frm6.TxtP.Text = mysheet.Range("d20").Text

                    frm6.TxtHmt.Text = mysheet.Range("d25").Text
                    frm6.TxtHt1avg.Text = mysheet.Range("d26").Text
                    frm6.TxtBt1.Text = mysheet.Range("d27").Text
                    frm6.TxtHtavg.Text = mysheet.Range("d28").Text
                    frm6.TxtIl.Text = mysheet.Range("d30").Text
                    frm6.TxtPp.Text = mysheet.Range("d31").Text
                    frm6.TxtHh.Text = mysheet.Range("d32").Text
                    frm6.TxtB1.Text = mysheet.Range("d33").Text
                    frm6.TxtDavg.Text = mysheet.Range("d34").Text
                    frm6.TxtVh1.Text = mysheet.Range("d35").Text
                    frm6.TxtKkac.Text = mysheet.Range("d36").Text
                    frm6.TextBoxVc.Text = mysheet.Range("h1").Text

                    ' The workbook is closed before frm5 is shown, so frm5 starts with plain
                    ' control values and no open sheet.
                    closeExcelFile()
                    Me.Hide()
                    frm5.Show()

                Else
                    ' Without the workbook the project is refused and frm2 is shown. This form is
                    ' not hidden on this path.
                    MsgBox("该工程已经损坏不能打开，请新建工程！")
                    frm2.Show()
                    Exit Sub
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs the calculation. It appends a results banner to myfile, reads the option flags from the
    ''' workbook, and dispatches to the scour routines. Finally it opens the result file or calls
    ''' findExcelFile.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim key As Boolean = True
        Dim b As Boolean, f As String
        ' The second argument True opens myfile for appending. The banner therefore follows the
        ' existing content, and a second click adds a second banner.
        mystream = New StreamWriter(myfile, True)
        mystream.Write(vbCrLf)
        mystream.Write("*********************************************************" & vbCrLf)
        mystream.Write("********************计算结果*****************************" & vbCrLf)
        mystream.Write("*********************************************************" & vbCrLf)
        mystream.Write(vbCrLf)
        mystream.Close()


        damaoli()
        b = damaoB
        ' When damaoB is False, kkFile is called before the calculations. In both cases execution
        ' continues.
        If b = False Then
            kkFile()
        ElseIf b = key Then
        End If


        Dim LX1, LX2, LX3, LX4, LX5, LX6, LX7, LX8, LX9 As String

        openExcelFile()


        ' Cell map for the dispatch below. b6 is the soil type, b3 is general scour, b4 is pier
        ' local scour and b5 is abutment scour. b8 and b9 are the two non-cohesive general
        ' methods, b10 and b11 the two non-cohesive pier methods, and b15 and b16 the channel and
        ' floodplain flags.
        LX1 = mysheet.Range("b6").Text
        LX2 = mysheet.Range("b3").Text
        LX7 = mysheet.Range("b4").Text
        LX8 = mysheet.Range("b5").Text
        LX3 = mysheet.Range("b8").Text
        LX4 = mysheet.Range("b9").Text
        LX5 = mysheet.Range("b10").Text
        LX6 = mysheet.Range("b11").Text
        '河槽
        LX9 = mysheet.Range("b15").Text
        '河滩
        f = mysheet.Range("b16").Text
        '十个类型

        LX10 = mysheet.Range("d40").Text
        LX11 = mysheet.Range("d50").Text
        LX12 = mysheet.Range("d60").Text
        ' The workbook is closed before any routine is called. All later decisions use only the
        ' text already copied into the local variables.
        closeExcelFile()
        ' Only the two exact soil strings run any routine. For any other b6 text, no scour routine
        ' is called, but the banner is already written and the final open step still runs.
        Select Case LX1
            Case "粘性土"

                ' For cohesive soil, the channel routine (b15) and the floodplain routine (b16)
                ' are tested independently. Both, either or neither may run when b3 is "是".
                Select Case LX2
                    Case "是" '是不是计算一般冲刷
                        'b15
                        Select Case LX9
                            Case "是" '河槽一般粘判别

                                一般冲刷粘河槽()
                            Case "否"
                        End Select
                        Select Case f
                            Case "是" '河滩一般粘判别
                                一般冲刷粘河滩()
                            Case "否"
                        End Select


                    Case "否"
                        Exit Select

                End Select '是不是计算一般冲刷
                Select Case LX7
                    Case "是"
                        ' A special pier case is chosen by priority, LX10 first, then LX11, then
                        ' LX12. The first one that compares equal to True wins. Only when none
                        ' matches does the default cohesive pier routine run.
                        If LX10 = key Then
                            Call 桥墩局部冲刷类型10()
                        ElseIf LX11 = key Then
                            Call 桥墩局部11()
                        ElseIf LX12 = key Then
                            Call 桥墩局部12()
                        Else
                            桥墩局部冲刷粘()
                        End If


                    Case "否"
                        Exit Select
                End Select

                Select Case LX8
                    Case "是"
                        桥台冲刷()

                    Case "否"
                        Exit Select
                End Select

            ' For non-cohesive soil, b15 gates both channel methods. With b15 "是", b8 and b9 are
            ' each checked, so both methods can run, b8's first. The floodplain routine depends
            ' only on b16.
            Case "非粘性土"
                Select Case LX2

                    Case "是"
                        'b15
                        Select Case LX9
                            Case "是"

                                Select Case LX3
                                    Case "是"
                                        一般冲刷非粘642()

                                    Case "否"
                                        Exit Select
                                End Select


                                Select Case LX4
                                    Case "是"
                                        一般冲刷非粘641()

                                    Case "否"
                                        Exit Select
                                End Select
                            Case "否"
                                Exit Select
                        End Select

                        'b16
                        Select Case f
                            Case "是"
                                ' 河滩一般冲刷
                                一般冲刷非粘河滩()

                            Case "否"
                                Exit Select
                        End Select

                    Case "否"
                        Exit Select
                End Select

                Select Case LX7
                    Case "是"
                        ' The special pier cases take the same priority as in the cohesive branch.
                        ' Only if none matches are the b10 and b11 methods considered, and both
                        ' run, b10 first, when both flags are "是".
                        If LX10 = key Then
                            Call 桥墩局部冲刷类型10()
                        ElseIf LX11 = key Then
                            Call 桥墩局部11()
                        ElseIf LX12 = key Then
                            Call 桥墩局部12()

                        Else

                            Select Case LX5
                                Case "是"
                                    桥墩局部冲刷非粘652()

                                Case "否"
                                    Exit Select
                            End Select

                            Select Case LX6
                                Case "是"
                                    桥墩局部冲刷非粘651()

                                Case "否"
                                    Exit Select
                            End Select
                        End If

                    Case "否"

                        Exit Select
                End Select

                ' Abutment scour runs last in both soil branches, after general and pier scour.
                Select Case LX8
                    Case "是"
                        桥台冲刷()

                    Case "否"
                        Exit Select
                End Select


        End Select

        ' frm2 is shown with its Label1 and Button1 hidden again, so another calculation needs
        ' them made visible first.
        frm2.Show()
        frm2.Label1.Visible = False
        frm2.Button1.Visible = False

        ' damaoli is called again here rather than reusing b. If damaoB is False, findExcelFile
        ' runs and the handler returns. Otherwise myfile is opened through Process2 by 用桌面程序打开.
        damaoli()
        Dim b1 As Boolean = damaoB
        If b1 = False Then
            findExcelFile()
            Exit Sub
        ElseIf b1 = key Then
            Process2.StartInfo.FileName = myfile
            用桌面程序打开(Process2)
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without running form closing events.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        End
    End Sub

    ''' <summary>
    ''' Copies a project under a new name, only when damaoB is True after damaoli. Choosing the
    ''' source sets myfile to it.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim key As Boolean = True
        Dim b As Boolean
        damaoli()
        b = damaoB
        If b = False Then
            MsgBox("您未注册，不能使用该功能，请注册后使用！")
            Exit Sub
        ElseIf b = key Then
            Dim myotherfile As String
            OpenFileDialog1.Title = "请选择要另存的工程文件名"
            OpenFileDialog1.ShowDialog()
            myfile = OpenFileDialog1.FileName
            If myfile <> "" Then
                SaveFileDialog1.Title = "请输入新的工程名"
                SaveFileDialog1.ShowDialog()
                myotherfile = SaveFileDialog1.FileName

                If myotherfile <> "" Then
                    ' Overwrite is True, so an existing file with the new name is replaced. This
                    ' copy runs before the workbook copy and outside the Try.
                    File.Copy(myfile, myotherfile, True)
                    Try
                        '如果另存，则将xls也另存
                        File.Copy(myfile.Remove(myfile.Length - 3, 3) & "xls", myotherfile.Remove(myotherfile.Length - 3, 3) & "xls", True)
                    Catch ex As Exception
                        MsgBox("工程文件已被损坏，不能另存请新建！", MsgBoxStyle.Critical)
                    End Try
                End If
            End If
            ' These titles are reset because the two dialogs are shared with the open and
            ' new-project handlers, which rely on their default prompts.
            OpenFileDialog1.Title = "请选择要打开的工程文件名"
            SaveFileDialog1.Title = "输入新建工程文件名（如桥名或河道名）"
        End If
    End Sub


    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Me.Hide()
        '注册快捷方式
        frm3.Show()

    End Sub

    ''' <summary>
    ''' frm4 is shown before the check, and its label then reports the registration state taken from
    ''' damaoB.
    ''' </summary>
    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        frm4.Show()
        damaoli()
        Dim l As Boolean
        l = damaoB
        If l = True Then
            frm4.Label3.Text = "您已经注册本软件"
        Else
            frm4.Label3.Text = "您还未注册本软件"
        End If

    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click

        ' The help file is looked up in the folder held by anzPath, with the file name fixed.
        Process1.StartInfo.FileName = anzPath & "\冲刷计算.chm"

        用桌面程序打开(Process1)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Starts a project through SaveFileDialog2. Cancelling returns to frm2; a chosen name is kept
    ''' in myfile and frm31 is shown.
    ''' </summary>
    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        SaveFileDialog2.ShowDialog()

        myfile = SaveFileDialog2.FileName
        If myfile = "" Then
            Me.Hide()
            frm2.Show()
            Exit Sub
        Else
            Me.Hide()
            frm31.Show()
        End If
    End Sub

End Class
