' Collects which bridge-scour calculations to run and the soil type, then records that choice
' before handing off to the data-entry form frm6. Timer2 rechecks the check boxes every tick and
' keeps their dependencies consistent while the user edits. Button1 validates the choice and
' writes a text header and the options to mystream. It records the same choice in rows 1–16 of
' mysheet, opened by neworopenExcelFile, and turns on only the frm6 inputs those options need. It
' then closes both outputs and swaps this form for frm6, while Button2 goes back to frm2 without
' writing anything.
Partial Public Class Form5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        LX10 = False
        frm6Txtbox不可见()
        ' In VB, And binds tighter than Or, so this reads as (no calculation box ticked) Or (soil
        ' empty) Or (river-type empty). It runs before the stream or workbook is opened, so
        ' rejected input leaves both untouched.
        If CheckBox3.Checked = False And CheckBox2.Checked = False And CheckBox1.Checked = False Or ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            MsgBox("未选择计算项目或土质，请重新选择")
            frm5.Show()
            Exit Sub
        End If
        ' Each press starts a new writer on myfile, and the header below is the first content
        ' written through it.
        mystream = New IO.StreamWriter(myfile)
        mystream.Write("***********************************************************" & vbCrLf)
        mystream.Write("*                                                         *" & vbCrLf)
        mystream.Write("*              桥梁冲刷计算系统V3.0                       *" & vbCrLf)
        mystream.Write("*     (根据《公路工程水文勘测设计规范》JTG C30-2002编制） *" & vbCrLf)
        mystream.Write("*                                 发布日期2005.11.11      *" & vbCrLf)
        mystream.Write("*                                                         *" & vbCrLf)
        mystream.Write("***********************************************************" & vbCrLf)
        mystream.Write(vbCrLf & "本次计算时间：" & Date.Now & vbCrLf)
        mystream.Write(vbCrLf & "已知条件：" & vbCrLf)
        ' The workbook must be open before the mysheet.Cells writes that follow, and
        ' closeExcelFile at the end is the only matching close.
        neworopenExcelFile()

        ' Column 1 holds fixed labels and column 2 holds the answers. Rows 12–14 are never written
        ' here, and rows 8–11 and 15–16 are only filled on the branches that reach them.
        mysheet.Cells(1, 1) = Date.Now
        mysheet.Cells(2, 1) = "计算内容"
        mysheet.Cells(2, 2) = "是否进行计算"
        mysheet.Cells(3, 1) = "一般冲刷"
        mysheet.Cells(4, 1) = "桥墩局部冲刷"
        mysheet.Cells(5, 1) = "桥台冲刷"
        mysheet.Cells(6, 1) = "土质"
        mysheet.Cells(7, 1) = "是否为变迁、游荡、宽滩河段"
        mysheet.Cells(8, 1) = "是否用64-2计算"
        mysheet.Cells(9, 1) = "是否用64-1计算"
        mysheet.Cells(10, 1) = "是否用65-2计算"
        mysheet.Cells(11, 1) = "是否用65-1计算"

        mysheet.Cells(15, 1) = "是否计算河槽部分"
        mysheet.Cells(16, 1) = "是否计算河滩部分"

        ' Soil text picks the branch. A value other than these two Case strings skips rows 3–4 and
        ' all method rows, but the abutment block and rows 6–7 below still run.
        Select Case ComboBox1.Text
            Case "粘性土"
                Select Case CheckBox1.Checked
                    Case False
                        mysheet.Cells(3, 2) = "否"
                    Case True
                        mystream.Write("本次计算需要计算：一般冲刷" & vbCrLf)
                        mysheet.Cells(3, 2) = "是"
                        '对话框是否选择
                        Select Case ChbHc.Checked
                            Case False
                                mysheet.Cells(15, 2) = "否"
                            Case True
                                mystream.Write("本次计算需要计算：一般冲刷---河槽部分" & vbCrLf)
                                mysheet.Cells(15, 2) = "是"
                                '在frm6中使下列文本框曲可见
                                frm6.TxtB.Visible = True
                                frm6.TxtH.Visible = True
                                frm6.TxtQt2.Visible = True
                                frm6.TxtQc.Visible = True
                                frm6.TxtQp.Visible = True
                                frm6.TxtVp.Visible = True
                                frm6.TxtLo.Visible = True
                                frm6.TxtBc1.Visible = True
                                frm6.TxtHmc.Visible = True
                                frm6.TxtHcavg.Visible = True
                                frm6.TxtIl.Visible = True
                        End Select
                        Select Case ChbHt.Checked
                            Case False
                                mysheet.Cells(16, 2) = "否"
                            Case True
                                mystream.Write("本次计算需要计算：一般冲刷---河滩部分" & vbCrLf)
                                mysheet.Cells(16, 2) = "是"
                                frm6.TxtQt2.Visible = True
                                frm6.TxtQc.Visible = True
                                frm6.TxtQp.Visible = True
                                frm6.TxtVp.Visible = True
                                frm6.TxtLo.Visible = True
                                frm6.TxtBt1.Visible = True
                                frm6.TxtHmt.Visible = True
                                frm6.TxtHtavg.Visible = True
                                frm6.TxtIl.Visible = True
                        End Select
                End Select

                ' For cohesive soil, pier scour has no method choice: one fixed set of frm6 inputs
                ' plus TxtKkac and Button3 is shown whenever CheckBox2 is ticked.
                Select Case CheckBox2.Checked
                    Case False
                        mysheet.Cells(4, 2) = "否"
                    Case True
                        mystream.Write("本次计算需要计算：桥墩局部冲刷" & vbCrLf)
                        mysheet.Cells(4, 2) = "是"
                        frm6.TxtB1.Visible = True
                        frm6.TxtIl.Visible = True
                        frm6.TxtDavg.Visible = True
                        frm6.TxtP.Visible = True
                        frm6.TxtKkac.Visible = True
                        frm6.Button3.Visible = True
                End Select
            Case "非粘性土"
                Select Case CheckBox1.Checked
                    Case False
                        mysheet.Cells(3, 2) = "否"
                    Case True
                        mystream.Write("本次计算需要计算：一般冲刷" & vbCrLf)
                        mysheet.Cells(3, 2) = "是"
                        '对话框是否选择
                        Select Case ChbHc.Checked
                            Case False
                                mysheet.Cells(15, 2) = "否"
                            Case True
                                mystream.Write("本次计算需要计算：一般冲刷---河槽部分" & vbCrLf)
                                mysheet.Cells(15, 2) = "是"
                                ' For non-cohesive soil, channel scour is split by method. Chb642
                                ' fills row 8 and Chb641 fills row 9, and each shows its own input
                                ' set, differing for example in TxtBc versus TxtBc1. Worked case:
                                ' ChbHc, Chb642 ticked and Chb641 not gives row 15 "是", row 8 "是",
                                ' row 9 "否".
                                Select Case Chb642.Checked
                                    Case False
                                        mysheet.Cells(8, 2) = "否"
                                    Case True
                                        mysheet.Cells(8, 2) = "是"
                                        '在frm6中使下列文本框曲可见
                                        frm6.TxtQc.Visible = True
                                        frm6.TxtQp.Visible = True
                                        frm6.TxtQt2.Visible = True
                                        frm6.TxtBc.Visible = True
                                        frm6.TxtL.Visible = True
                                        frm6.TxtLmd.Visible = True
                                        frm6.TxtVp.Visible = True
                                        frm6.TxtLo.Visible = True
                                        frm6.TxtHmc.Visible = True
                                        frm6.TxtB.Visible = True
                                        frm6.TxtH.Visible = True
                                        frm6.TextBoxVc.Visible = True
                                        frm6.TxtHcavg.Visible = True
                                End Select
                                Select Case Chb641.Checked
                                    Case False
                                        mysheet.Cells(9, 2) = "否"
                                    Case True
                                        mysheet.Cells(9, 2) = "是"
                                        frm6.TxtQc.Visible = True
                                        frm6.TxtQp.Visible = True
                                        frm6.TxtQt2.Visible = True
                                        frm6.TxtBc1.Visible = True
                                        frm6.TxtL.Visible = True
                                        frm6.TxtVp.Visible = True
                                        frm6.TxtLo.Visible = True
                                        frm6.TxtHmc.Visible = True
                                        frm6.TxtB.Visible = True
                                        frm6.TxtH.Visible = True
                                        frm6.TxtDcavg.Visible = True
                                        frm6.TxtHcavg.Visible = True
                                        frm6.TxtP.Visible = True
                                End Select
                        End Select
                        ' Floodplain inputs for non-cohesive soil use TxtHt1avg and TxtVh1 in
                        ' place of the cohesive TxtHtavg and TxtIl.
                        Select Case ChbHt.Checked
                            Case False
                                mysheet.Cells(16, 2) = "否"
                            Case True
                                mystream.Write("本次计算需要计算：一般冲刷---河滩部分" & vbCrLf)
                                mysheet.Cells(16, 2) = "是"
                                frm6.TxtQt2.Visible = True
                                frm6.TxtQc.Visible = True
                                frm6.TxtQp.Visible = True
                                frm6.TxtVp.Visible = True
                                frm6.TxtLo.Visible = True
                                frm6.TxtBt1.Visible = True
                                frm6.TxtHmt.Visible = True
                                frm6.TxtHt1avg.Visible = True
                                frm6.TxtVh1.Visible = True
                        End Select
                End Select
                Select Case CheckBox2.Checked
                    Case False
                        mysheet.Cells(4, 2) = "否"
                    Case True
                        'TxtKkac

                        frm6.TxtKkac.Visible = True
                        frm6.Button3.Visible = True
                        mysheet.Cells(4, 2) = "是"
                        Select Case Chb652.Checked
                            Case False
                                mysheet.Cells(10, 2) = "否"
                            Case True
                                mystream.Write("本次用65-2计算：桥墩局部冲刷" & vbCrLf)
                                mysheet.Cells(10, 2) = "是"
                                frm6.TxtB1.Visible = True
                                frm6.TxtDavg.Visible = True
                                frm6.TxtP.Visible = True
                        End Select
                        Select Case Chb651.Checked
                            Case False
                                mysheet.Cells(11, 2) = "否"
                            Case True
                                mystream.Write("本次用65-1计算：桥墩局部冲刷" & vbCrLf)
                                mysheet.Cells(11, 2) = "是"
                                frm6.TxtB1.Visible = True
                                frm6.TxtDavg.Visible = True
                                frm6.TxtP.Visible = True
                        End Select
                End Select

        End Select
        ' Abutment scour sits outside the soil Select, so it is recorded and its inputs shown for
        ' any soil text.
        Select Case CheckBox3.Checked
            Case False
                mysheet.Cells(5, 2) = "否"
            Case True
                mystream.Write("本次计算需要计算：桥台冲刷" & vbCrLf)
                mysheet.Cells(5, 2) = "是"
                frm6.TxtPp.Visible = True
                frm6.TxtHmc.Visible = True
                frm6.TxtHh.Visible = True
        End Select


        mysheet.Cells(6, 2) = ComboBox1.Text
        mysheet.Cells(7, 2) = ComboBox2.Text

        mystream.Write("土质为:" & ComboBox1.Text & vbCrLf)
        mystream.Write("是否为变迁、游荡、宽滩河段：" & ComboBox2.Text & vbCrLf)
        ' Both outputs are closed before the form switch, so frm6 starts with the file and
        ' workbook already released.
        mystream.Close()
        closeExcelFile()
        Me.Hide()
        frm6.Show()
    End Sub

    ''' <summary>
    ''' Leaves without touching mystream or the workbook.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        frm2.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The timer, not CheckedChanged events, enforces the check-box rules, so the rules apply
        ' only from the first tick after load onward.
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Runs the dependency rules on every tick, so any state the user creates that breaks them is
    ''' undone within one interval. For example, unticking both ChbHc and ChbHt while CheckBox1 is
    ''' ticked gets ChbHc re-ticked on the next tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The first tick uses the designer interval; from then on ticks come every 500 ms.
        Timer2.Interval = 500
        Select Case ComboBox1.Text
            Case "粘性土"
                ' Cohesive soil has no 64/65 method choice, so these are cleared as well as
                ' hidden. This means stale method ticks from a non-cohesive session cannot reach
                ' Button1's non-cohesive branch after switching back.
                Chb642.Checked = False
                Chb641.Checked = False
                Chb652.Checked = False
                Chb651.Checked = False
                Chb642.Visible = False
                Chb641.Visible = False
                Chb651.Visible = False
                Chb652.Visible = False
                Select Case CheckBox1.Checked
                    Case False
                        ChbHc.Visible = False
                        ChbHt.Visible = False
                    Case True
                        ChbHc.Visible = True
                        ChbHt.Visible = True
                        If ChbHc.Checked = False And ChbHt.Checked = False Then ChbHc.Checked = True
                End Select
                ' Pier scour forces general scour and its channel part on. Because the CheckBox1
                ' block above has already run in this tick, ChbHc and ChbHt become visible only on
                ' the following tick.
                Select Case CheckBox2.Checked
                    Case False
                    Case True
                        If CheckBox1.Checked = False Then
                            CheckBox1.Checked = True
                            If ChbHc.Checked = False Then
                                ChbHc.Checked = True
                            End If
                        End If

                End Select

            Case "非粘性土"
                Select Case CheckBox1.Checked
                    Case False
                        ChbHc.Visible = False
                        ChbHt.Visible = False
                    Case True
                        ChbHc.Visible = True
                        ChbHt.Visible = True
                        If ChbHc.Checked = False And ChbHt.Checked = False Then ChbHc.Checked = True
                End Select
                ' Method boxes 64-2/64-1 are tied to the channel part. When ChbHc is off they are
                ' hidden but keep their Checked state, which Button1 ignores because it reads them
                ' only inside its ChbHc branch. When on, at least one is kept ticked, defaulting
                ' to Chb642.
                Select Case ChbHc.Checked
                    Case False
                        frm5.Chb642.Visible = False
                        frm5.Chb641.Visible = False
                    Case True
                        frm5.Chb642.Visible = True
                        frm5.Chb641.Visible = True
                        If Chb642.Checked = False And Chb641.Checked = False Then Chb642.Checked = True
                End Select
                ' Pier scour under non-cohesive soil shows the 65-2/65-1 choice and defaults to
                ' Chb652. It also turns on CheckBox1 and ChbHc if needed, and then Chb642, so the
                ' channel method is never left blank. Worked case: only CheckBox2 ticked leads in
                ' one tick to CheckBox1, ChbHc, Chb642 and Chb652 all ticked.
                Select Case CheckBox2.Checked
                    Case False
                        frm5.Chb652.Visible = False
                        frm5.Chb651.Visible = False
                    Case True
                        frm5.Chb652.Visible = True
                        frm5.Chb651.Visible = True
                        If Chb652.Checked = False And Chb651.Checked = False Then Chb652.Checked = True
                        If CheckBox1.Checked = False Then
                            CheckBox1.Checked = True
                            If ChbHc.Checked = False Then
                                ChbHc.Checked = True
                                If Chb642.Checked = False Then Chb642.Checked = True
                            End If
                        End If
                End Select

        End Select
    End Sub
End Class
