''' <summary>
''' Computes bridge general scour and pier or abutment local scour from inputs on the first sheet of
''' an Excel workbook that sits beside a text report, and appends each step to that report. Most
''' calculation routines follow one sequence: registration check, open the report for append, start
''' Excel and open the workbook, read cells, write lines, save and quit Excel, close the report,
''' then check again. The five general-scour routines store depth in column F and velocity in column
''' J, and the local-scour routines read them back from there. The damaoB flag decides what reaches
''' the report and whether the report is kept.
''' </summary>
Module 冲刷计算主模块
    Public anzDir As System.IO.Directory
    ''' <summary>
    ''' Folder that holds the program, set once in Main; damao and damaoli write and read the
    ''' registration file damao.dll in this folder.
    ''' </summary>
    Public anzPath As String
    ''' <summary>
    ''' Full path of the text report. Its last three characters are replaced by "xls" to form the
    ''' workbook path, so it needs a three-letter extension: for example "D:\calc\bridge.txt" pairs
    ''' with "D:\calc\bridge.xls".
    ''' </summary>
    Public myfile, mypath As String
    ''' <summary>
    ''' Report writer shared by all calculation routines. Each routine opens it in append mode on
    ''' myfile and closes it after saving the workbook, so lines from earlier runs stay in the
    ''' report.
    ''' </summary>
    Public mystream As System.IO.StreamWriter
    '用于循环打开excel对象
    Public myexcel As Excel.Application
    ''' <summary>
    ''' Workbook and first worksheet of the Excel instance that openExcelFile started; they are
    ''' valid only until closeExcelFile quits that instance.
    ''' </summary>
    Public mybook As Excel.Workbook
    Public mysheet As Excel.Worksheet
    ''' <summary>
    ''' Module fields that 桥墩局部11 fills from d50–d55 and 桥墩局部12 fills from d60–d63; they keep the
    ''' last values read after those routines return.
    ''' </summary>
    Public LX10 As Boolean
    Public LX11 As Boolean
    Public LX12 As Boolean
    Public lx11d As Double
    Public lx11c As Double
    Public lx11z As Double
    Public lx11h As Double
    Public lx11hby As Double
    Public lx12ka As Double
    Public lx12kzh As Double
    Public lx12hby As Double
    Public myFso As Scripting.FileSystemObject
    ''' <summary>
    ''' Registration flag. getDriveID sets it true once a machine code is built, and damao and
    ''' damaoli then set it from the code check. Calculation routines read it to decide whether
    ''' detail lines go into the report and whether the report is deleted at the end.
    ''' </summary>
    Public damaoB As Boolean
    ''' <summary>
    ''' Form instances created once and shared by the whole program. frm2 is run as the main window;
    ''' frm3 holds the machine-code box TextBox2, the registration-code box TextBox1 and the
    ''' AxMYOCX2 control that reports hardware IDs.
    ''' </summary>
    Public frm1 As New Form1
    Public frm2 As New Form2
    Public frm5 As New Form5
    Public frm6 As New Form6
    Public frm3 As New Form3
    Public frm4 As New Form4
    Public frm30 As New Form30
    Public frm31 As New Form31
    Public frm33 As New Form33
    Public frm32 As New Form32
    Public frm10 As New Form10
    Public frm11 As New Form11
    Public frm12 As New Form12
    Public frm13 As New Form13
    Public frm14 As New Form14
    Public frm9 As New Form9
    Public frm21 As New Form21
    Public frm22 As New Form22
    Public frm15 As New Form15
    Public frm16 As New Form16
    Public frm17 As New Form17
    Public frm18 As New Form18
    Public frm19 As New Form19
    Public frm20 As New Form20

    '程序入口：安装目录为程序所在目录，主菜单为主窗体
    Sub Main()
        anzPath = Application.StartupPath
        ' Application.Run blocks until frm2 closes, so anzPath has to be set before it for the
        ' registration checks made from the forms.
        Application.Run(frm2)
    End Sub

    ''' <summary>
    ''' Deletes the workbook paired with myfile when it exists, which discards every input and
    ''' result stored in it.
    ''' </summary>
    Sub findExcelFile()
        If System.IO.File.Exists(myfile.Remove(myfile.Length - 3, 3) & "xls") Then
            Kill(myfile.Remove(myfile.Length - 3, 3) & "xls")
        End If
    End Sub

    ''' <summary>
    ''' Leaves an open workbook behind. When none exists, newExcelFile creates, saves and quits one,
    ''' and openExcelFile then starts a fresh instance on the saved file; the caller must end with
    ''' closeExcelFile.
    ''' </summary>
    Sub neworopenExcelFile()
        If System.IO.File.Exists(myfile.Remove(myfile.Length - 3, 3) & "xls") Then
            openExcelFile()
        Else
            newExcelFile()
            openExcelFile()
        End If
    End Sub
    ''' <summary>
    ''' Starts Excel through late-bound COM, adds a workbook and saves it under the paired .xls
    ''' path, then quits. The module's Excel fields keep pointing at the ended instance until
    ''' openExcelFile replaces them.
    ''' </summary>
    Sub newExcelFile()
        myexcel = CreateObject("excel.application")
        mybook = myexcel.Workbooks.Add
        mysheet = mybook.Worksheets(1)

        myexcel.Visible = False
        mysheet.SaveAs(myfile.Remove(myfile.Length - 3, 3) & "xls")
        myexcel.Quit()
    End Sub
    ''' <summary>
    ''' Each call starts a new hidden Excel process and opens the paired workbook. The matching
    ''' closeExcelFile is what saves and ends it, so every open needs one close. Because
    ''' Worksheets(1) is used, every cell address in this module refers to the first sheet.
    ''' </summary>
    Sub openExcelFile()
        myexcel = CreateObject("excel.application")
        mybook = myexcel.Workbooks.Open(myfile.Remove(myfile.Length - 3, 3) & "xls")
        mysheet = mybook.Worksheets(1)
        myexcel.Visible = False

    End Sub

    ''' <summary>
    ''' Saves the workbook in place before quitting. Values written through mysheet.Cells therefore
    ''' persist for the next routine that reopens the file.
    ''' </summary>
    Sub closeExcelFile()
        mybook.Save()
        myexcel.Quit()

    End Sub


    ''' <summary>
    ''' Hides the listed frm6 input boxes and Button3. Only Visible changes, so text already typed
    ''' into the boxes is kept.
    ''' </summary>
    Sub frm6Txtbox不可见()
        frm6.TxtB.Visible = False
        frm6.TxtBc.Visible = False
        frm6.TxtBc1.Visible = False
        frm6.TxtBt1.Visible = False
        frm6.TxtDcavg.Visible = False
        frm6.TxtH.Visible = False
        frm6.TxtHcavg.Visible = False
        frm6.TxtHh.Visible = False
        frm6.TxtHmc.Visible = False
        frm6.TxtHmt.Visible = False
        frm6.TxtHt1avg.Visible = False
        frm6.TxtIl.Visible = False
        frm6.TxtL.Visible = False
        frm6.TxtLmd.Visible = False
        frm6.TxtLo.Visible = False
        frm6.TxtP.Visible = False
        frm6.TxtPp.Visible = False
        frm6.TxtQc.Visible = False
        frm6.TxtQp.Visible = False
        frm6.TxtQt2.Visible = False
        frm6.TxtVp.Visible = False
        frm6.TxtHtavg.Visible = False
        frm6.TxtB1.Visible = False
        frm6.TxtDavg.Visible = False
        frm6.TxtVh1.Visible = False
        frm6.TxtKkac.Visible = False
        frm6.Button3.Visible = False
        frm6.TextBoxVc.Visible = False
        frm6.TxtHcavg.Visible = False

    End Sub

    ''' <summary>
    ''' Builds the machine code shown in frm3.TextBox2 from a hardware ID reported by AxMYOCX2,
    ''' trying the disk factory ID first and the network MAC second. The ID is upper-cased, trimmed
    ''' and cut to eight characters, then turned into a string of character codes. A fixed offset is
    ''' added, and the result is written in hexadecimal without leading zeros.
    ''' </summary>
    Sub getDriveID()

        Dim temp As String
        Dim tempDrive As String
        Dim tempNo As String
        Dim i As Integer

        '优先获取硬盘序列号作为验证码
        If frm3.AxMYOCX2.F_PC_DISK_获取硬盘出厂ID号(0) <> "" Then
            '获取硬盘id号为纯0时转为获取网卡号
            Try
                ' Comparing the returned string with 0 forces a numeric conversion. A non-numeric
                ' ID throws, and the Catch takes that ID and jumps past the MAC branch. An ID
                ' equal to 0 jumps to NET, and any other numeric ID also falls through to NET,
                ' because nothing jumps past it.
                If frm3.AxMYOCX2.F_PC_DISK_获取硬盘出厂ID号(0) = 0 Then GoTo NET
            Catch
                temp = frm3.AxMYOCX2.F_PC_DISK_获取硬盘出厂ID号(0)
                temp = temp.ToUpper()
                temp = temp.Trim()
                GoTo CONTINUES
            End Try
        End If
NET:
        '不能获取硬盘id号时获取网卡mac地址
100:
        If frm3.AxMYOCX2.F_NET_获取网卡MAC <> "" Then
            Try
                ' Same test for the MAC. A value equal to 0 skips straight to CONTINUES, a
                ' non-numeric value is taken in the Catch, and a nonzero number leaves temp as it
                ' was.
                If frm3.AxMYOCX2.F_NET_获取网卡MAC = 0 Then GoTo CONTINUES
            Catch
                temp = frm3.AxMYOCX2.F_NET_获取网卡MAC
                temp = temp.ToUpper()
                temp = temp.Trim()
            End Try
        End If
' An ID of four characters or fewer, including an unset temp whose Len is 0, ends the routine with
' an error message and leaves TextBox2 and damaoB unchanged. A longer ID is cut to its first eight
' characters.
CONTINUES:
        '如果硬盘id和网卡mac都不能获取则退出
200:
        '将获取的id或mac取前八位
        If Len(temp) <= 4 Then
            MsgBox("您的系统不能安装注册本程序，错误号１，请将此情况反映给作者！Ｅmail:support@vendor.example 或 support@mail.example")
            Exit Sub
        Else

            If Len(temp) > 8 Then temp = temp.Substring(0, 8)

        End If


        ' Concatenates the decimal character code of each of the first eight characters. For
        ' example, "AB12CD34" gives 65, 66, 49, 50, 67, 68, 51, 52, which joins to
        ' "6566495067685152". The loop reads exactly eight characters.
        For i = 0 To 7
            tempNo = tempNo & Asc(temp.Substring(i, 1))
        Next

        ' Adding a Double to the digit string makes VB convert the string to a number and add the
        ' offset; the sum is stored back as text, which Hex then converts to an integer and
        ' formats in hexadecimal.
        tempNo = tempNo + CDbl(5468699)
        tempDrive = Hex(tempNo)
        tempDrive = tempDrive.Trim
        tempDrive = tempDrive.ToUpper
        Do While tempDrive.Substring(0, 1) = "0"
            tempDrive = tempDrive.Remove(0, 1)
        Loop

        frm3.TextBox2.Text = tempDrive
        ' Setting the flag here is only a side effect of producing a code: damaoli calls this
        ' routine first and then overwrites the flag with its own check result.
        damaoB = True

    End Sub
    ''' <summary>
    ''' Registers the program. The code typed in TextBox1 is read as hexadecimal and XORed with a
    ''' fixed constant, and that result in hexadecimal must equal the machine code in TextBox2. On a
    ''' match the entered code is saved to damao.dll in the install folder, where damaoli reads it
    ''' on every later check.
    ''' </summary>
    Public Sub damao()
        Dim mysystem As Scripting.FileSystemObject
        Dim damaoSteam As System.IO.StreamWriter
        Dim txt1, txt2, myPostPth As String
        Dim txt11 As Double
        mysystem = CreateObject("scripting.filesystemobject")
        txt1 = frm3.TextBox2.Text
        txt2 = frm3.TextBox1.Text
        ' Val with the "&h" prefix parses the text as hexadecimal, and parsing stops at the first
        ' character that is not a hex digit, so an empty entry gives 0. The Double is converted to
        ' an integer for the Xor.
        txt11 = Val("&h" & txt2)
        If txt1 = Hex(txt11 Xor 9879846546) Then
            '如果注册码正确
            myPostPth = anzPath

            myPostPth = myPostPth & "\"
            '删除安装目录中原有的damao.dll文件
            If System.IO.File.Exists(myPostPth & "damao.dll") Then
                Kill(myPostPth & "damao.dll")
            End If
            damaoSteam = New System.IO.StreamWriter((myPostPth & "damao.dll"), True)
            damaoSteam.Write(frm3.TextBox1.Text)
            damaoSteam.Close()
            damaoB = True

            MsgBox("注册成功！")

        Else
            MsgBox("注册码错误，请购买正确的注册码，重新注册！")
            damaoB = False
        End If

    End Sub
    ''' <summary>
    ''' Repeats the registration check from scratch: getDriveID recomputes the machine code, the
    ''' first line of damao.dll is read, and the same hexadecimal XOR comparison as in damao decides
    ''' the flag. The calculation routines call this many times per run, so each call queries the
    ''' hardware ID and reads the file again.
    ''' </summary>
    Public Sub damaoli()

        getDriveID()
        Dim txt1, myPostPth As String
        Dim txt2 As Double
        Dim mysystem As Scripting.FileSystemObject
        Dim damaoSteam As System.IO.StreamReader

        txt1 = frm3.TextBox2.Text
        mysystem = CreateObject("scripting.filesystemobject")
        myPostPth = anzPath
        myPostPth = myPostPth & "\"
        ' An exception anywhere in this block, such as a missing or unreadable damao.dll, goes to
        ' the Catch, which shows the not-registered message and clears the flag. An empty file
        ' does not throw here, because ReadLine gives Nothing and Val of "&H" alone is 0.
        Try

            damaoSteam = New System.IO.StreamReader(myPostPth & "damao.dll")
            Dim frmLine As String
            frmLine = damaoSteam.ReadLine()
            damaoSteam.Close()
            txt2 = Val("&H" & frmLine)
            If txt1 = Hex(txt2 Xor 9879846546) Then

                damaoB = True
            Else
                damaoB = False
            End If
        Catch
            MsgBox("您没有注册！")
            damaoB = False
        End Try

    End Sub

    '用桌面的打开程序（xdg-open）打开文件：Mono 不会把文档交给打开程序，故直接启动它
    Public Sub 用桌面程序打开(ByVal p As Process)
        ' The document path that was in StartInfo.FileName becomes one quoted argument, so a path
        ' containing spaces reaches xdg-open as a single argument. For example, FileName "report
        ' 1.txt" becomes Arguments "\"report 1.txt\"" with FileName "xdg-open". The caller must
        ' set FileName to the document before calling.
        p.StartInfo.Arguments = """" & p.StartInfo.FileName & """"
        p.StartInfo.FileName = "xdg-open"
        p.Start()
    End Sub

    ''' <summary>
    ''' Deletes the text report itself. The calculation routines call it at their end when the
    ''' registration flag is false, so an unregistered run leaves no report behind.
    ''' </summary>
    Public Sub kkFile()
        If System.IO.File.Exists(myfile) Then
            Kill(myfile)
        End If
    End Sub
    ''' <summary>
    ''' Pier local scour with the 类型10 formula. Soil type in b6 chooses which general-scour results
    ''' to use. For 非粘性土 they are the 64-2, 64-1 and floodplain results (flags b8, b9, b16; depths
    ''' f1, f2, f4; velocities j1, j2, j3). For 粘性土 they are the channel and floodplain results
    ''' (flags b15, b16; depths f3, f4; velocities j4, j5). The general-scour routines fill those
    ''' cells, so they must run first.
    ''' </summary>
    Public Sub 桥墩局部冲刷类型10()
        Dim yes_no As Boolean = True
        Dim hpjs64_1, hpjs64_2, hb As Single
        Dim mohu, i, beta As Single

        damaoli()
        ' Append mode, so this run's section goes after earlier sections in the same report until
        ' kkFile deletes the file.
        mystream = New StreamWriter(myfile, True)
        openExcelFile()
        If damaoB = True Then
            mystream.Write("****************************************************" & vbNewLine)
            mystream.Write("**************用65-1计算桥墩局部冲刷****************" & vbNewLine)
        End If
        ' Range.Text gives the displayed text, which VB converts to Single; a blank or non-numeric
        ' cell throws an InvalidCastException here, before any result is written. The values from
        ' d33, d34 and d36 feed every block below.
        mohu = mysheet.Range("d33").Text
        i = mysheet.Range("d34").Text
        hb = mysheet.Range("d20").Text
        beta = mysheet.Range("d36").Text

        ' Only the exact strings 非粘性土 and 粘性土 match. Any other b6 value skips every block and
        ' writes only the closing lines.
        Select Case mysheet.Range("b6").Text

            Case "非粘性土"
                mystream.Write("---用64-2计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
                Select Case mysheet.Range("b8").Text
                    Case "否"
                        mystream.Write("-------------------未用64-2计算一般冲刷-------------------" & vbNewLine)
                    Case "是"

                        hpjs64_2 = mysheet.Range("f1").Text
                        Dim V, vo, vo1, Kn2, n1 As Single
                        V = mysheet.Range("j1").Text
                        ' Vo and Vo' depend only on hp, i and mohu. For example, hp=4 and i=1 give
                        ' Vo = 0.0246*4^0.14*(332+14)^0.5 ≈ 0.0246*1.214*18.60 ≈ 0.556, and Vo' =
                        ' 0.462*(1/mohu)^0.06*Vo.
                        vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                        vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                        If damaoB = True Then
                            mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                        End If
                        ' With i=1 both power terms equal 1, so Kn2 = 0.8*(1+1) = 1.6. The
                        ' exponent in the next line becomes 0.25, giving n1 = (Vo/V)^0.25.
                        Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                        If damaoB = True Then
                            mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                        End If
                        n1 = (vo / V) ^ (0.25 * i ^ 0.19)
                        If damaoB = True Then
                            mystream.Write("n1=" & n1 & vbNewLine)
                        End If
                        ' When V equals Vo the ratio is 1, n1 is 1, and hb reduces to
                        ' beta*Kn2*(Vo-Vo').
                        hpjs64_1 = beta * Kn2 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n1
                        If damaoB = True Then
                            mystream.Write("----当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用 类型10 计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                        End If

                        ' The flag is checked again before each result. Case True and Case yes_no
                        ' (also True) do nothing, so only an unregistered state reaches Case Else,
                        ' where the result appears in a message box instead of in the report.
                        damaoli()
                        Select Case damaoB

                            Case True
                            Case yes_no
                            Case Else
                                MsgBox("----当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用 类型10 计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                        End Select


                End Select
                ' This header and the 否 lines are written without the damaoB guard. When
                ' unregistered they still go into the report, which kkFile deletes at the end.
                mystream.Write("---用64-1计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
                Select Case mysheet.Range("b9").Text
                    Case "否"
                        mystream.Write("----------------未用64-1计算一般冲刷---------------" & vbNewLine)
                    Case "是"
                        hpjs64_2 = mysheet.Range("f2").Text
                        ' Each Case block declares its own V, vo, vo1, Kn2 and n1 scoped to that
                        ' block, so values from one result cannot carry into the next.
                        Dim V, vo, vo1, Kn2, n1 As Single
                        V = mysheet.Range("j2").Text
                        vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                        vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                        If damaoB = True Then
                            mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                        End If
                        Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                        If damaoB = True Then
                            mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                        End If
                        n1 = (vo / V) ^ (0.25 * i ^ 0.19)
                        If damaoB = True Then
                            mystream.Write("n1=" & n1 & vbNewLine)
                        End If
                        hpjs64_1 = beta * Kn2 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n1
                        If damaoB = True Then
                            mystream.Write("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用 类型10 计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                        End If

                        damaoli()
                        Select Case damaoB

                            Case True
                            Case yes_no
                            Case Else
                                MsgBox("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用 类型10 计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)

                        End Select

                End Select
                ' The floodplain block takes its depth from f4, which both floodplain
                ' general-scour routines write, so it uses whichever of them ran last. Its
                ' velocity comes from j3 here but from j5 in the 粘性土 branch.
                mystream.Write("---用非粘性土河滩计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
                Select Case mysheet.Range("b16").Text
                    Case "否"
                        mystream.Write("-----------------未计算河滩一般冲刷----------------" & vbNewLine)
                    Case "是"
                        hpjs64_2 = mysheet.Range("f4").Text
                        Dim V, vo, vo1, Kn2, n1 As Single
                        V = mysheet.Range("j3").Text
                        vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                        vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                        If damaoB = True Then
                            mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                        End If
                        Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                        If damaoB = True Then
                            mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                        End If
                        n1 = (vo / V) ^ (0.25 * i ^ 0.19)
                        If damaoB = True Then
                            mystream.Write("n1=" & n1 & vbNewLine)
                        End If
                        hpjs64_1 = beta * Kn2 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n1
                        If damaoB = True Then
                            mystream.Write("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用 类型10 计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                        End If

                        damaoli()
                        Select Case damaoB

                            Case True
                            Case yes_no
                            Case Else
                                MsgBox("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用 类型10 计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)

                        End Select
                End Select


            ' For 粘性土 the same formulas run on the channel result (f3, j4) and the floodplain
            ' result (f4, j5).
            Case "粘性土"
                mystream.Write("---用粘性土河槽计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
                Select Case mysheet.Range("b15").Text
                    Case "否"
                        mystream.Write("-----------------未计算粘性土河道河槽一般冲刷----------------" & vbNewLine)
                    Case "是"
                        hpjs64_2 = mysheet.Range("f3").Text
                        Dim V, vo, vo1, Kn2, n1 As Single
                        V = mysheet.Range("j4").Text
                        vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                        vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                        If damaoB = True Then
                            mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                        End If
                        Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                        If damaoB = True Then
                            mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                        End If
                        n1 = (vo / V) ^ (0.25 * i ^ 0.19)
                        If damaoB = True Then
                            mystream.Write("n1=" & n1 & vbNewLine)
                        End If
                        hpjs64_1 = beta * Kn2 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n1
                        If damaoB = True Then
                            mystream.Write("---粘性土河道当用河槽计算的一般冲刷hp= " & hpjs64_2 & "时用 类型10 计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                        End If

                        damaoli()
                        Select Case damaoB

                            Case True
                            Case yes_no
                            Case Else
                                MsgBox("---粘性土河道当用河槽计算的一般冲刷hp= " & hpjs64_2 & "时用 类型10 计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)

                        End Select

                End Select
                mystream.Write("---用粘性土河滩计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
                Select Case mysheet.Range("b16").Text
                    Case "否"
                        mystream.Write("-----------------未计算粘性土河道河滩一般冲刷----------------" & vbNewLine)
                    Case "是"
                        hpjs64_2 = mysheet.Range("f4").Text
                        Dim V, vo, vo1, Kn2, n1 As Single
                        V = mysheet.Range("j5").Text
                        vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                        vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                        If damaoB = True Then
                            mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                        End If
                        Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                        If damaoB = True Then
                            mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                        End If
                        n1 = (vo / V) ^ (0.25 * i ^ 0.19)
                        If damaoB = True Then
                            mystream.Write("n1=" & n1 & vbNewLine)
                        End If
                        hpjs64_1 = beta * Kn2 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n1
                        If damaoB = True Then
                            mystream.Write("---粘性土河道当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用 类型10 计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                        End If

                        damaoli()
                        Select Case damaoB

                            Case True
                            Case yes_no
                            Case Else

                                MsgBox("---粘性土河道当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用 类型10 计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)

                        End Select
                End Select
        End Select


        mystream.Write("*******************************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        ' The workbook is saved and Excel quit before the report is closed. The final registration
        ' check then decides whether kkFile deletes the finished report.
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                kkFile()

        End Select

    End Sub

    ''' <summary>
    ''' Pier local scour for the 类型11 shape. It runs only when b4 is 是 and computes hb = (0.2 +
    ''' 0.4*(c/h)^0.3*(1 + (z/hby)^0.6))*hby, with c, z, h and hby read from d51, d52, d53 and d54
    ''' into the lx11 fields.
    ''' </summary>
    Public Sub 桥墩局部11()
        Dim yes_no As Boolean = True
        Dim hby As Double

        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()
        If damaoB = True Then
            mystream.Write("**********************************************" & vbNewLine)
            mystream.Write("**************计算桥墩局部冲刷****************" & vbNewLine)
            mystream.Write("**************墩形系数为""类型11""****************" & vbNewLine)
        End If
        ' LX11 takes d50 as a Boolean, so that cell must hold text VB can convert to Boolean, such
        ' as TRUE, FALSE or a number.
        lx11d = mysheet.Range("d55").Text
        lx11hby = mysheet.Range("d54").Text
        lx11h = mysheet.Range("d53").Text
        lx11z = mysheet.Range("d52").Text
        lx11c = mysheet.Range("d51").Text
        LX11 = mysheet.Range("d50").Text

        Select Case mysheet.Range("b4").Text

            Case "否"
                mystream.Write("-------------不计算局部冲刷-----------------" & vbNewLine)
            Case "是"

                ' Example: c=1, h=1, z=0 and hby=2 give (0.2 + 0.4*1*(1+0))*2 = 1.2 m.
                hby = (0.2 + 0.4 * (lx11c / lx11h) ^ 0.3 * (1 + (lx11z / lx11hby) ^ 0.6)) * lx11hby
                If damaoB = True Then
                    mystream.Write("----按墩形系数为""类型11""计算的局部冲刷深度hb=Kcd*hby=: " & hby & "m" & vbNewLine)
                End If

                damaoli()
                Select Case damaoB

                    Case True
                    Case yes_no
                    Case Else

                        MsgBox("----按墩形系数为""类型11""计算的局部冲刷深度hb=Kcd*hby=: " & hby & "m" & vbNewLine)

                End Select


        End Select

        mystream.Write("*******************************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        closeExcelFile()
        mystream.Close()
        ' No new check comes before this final decision, so damaoB holds the result of the last
        ' damaoli call, made either at the start or inside the 是 branch.
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                kkFile()

        End Select
    End Sub
    ''' <summary>
    ''' Pier local scour for the 类型12 shape: when b4 is 是, hb is the product of the three factors in
    ''' d61, d62 and d63.
    ''' </summary>
    Public Sub 桥墩局部12()
        Dim yes_no As Boolean = True
        Dim hb As Double

        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()
        If damaoB = True Then
            mystream.Write("**********************************************" & vbNewLine)
            mystream.Write("**************计算桥墩局部冲刷****************" & vbNewLine)
            mystream.Write("**************墩形系数为""类型12""****************" & vbNewLine)
        End If
        LX12 = mysheet.Range("d60").Text
        lx12ka = mysheet.Range("d61").Text
        lx12kzh = mysheet.Range("d62").Text
        lx12hby = mysheet.Range("d63").Text

        Select Case mysheet.Range("b4").Text

            Case "否"
                mystream.Write("-------------不计算局部冲刷-----------------" & vbNewLine)
            Case "是"

                ' Example: Ka=0.9, Kzh=1.2 and hby=2.0 give hb = 0.9*1.2*2.0 = 2.16 m.
                hb = lx12ka * lx12kzh * lx12hby
                If damaoB = True Then
                    mystream.Write("----按墩形系数为""类型12""计算的局部冲刷深度hb=Ka*Kzh*hby=: " & hb & "m" & vbNewLine)
                End If

                damaoli()
                Select Case damaoB

                    Case True
                    Case yes_no
                    Case Else

                        MsgBox("----按墩形系数为""类型12""计算的局部冲刷深度hb=Ka*Kzh*hby=: " & hb & "m" & vbNewLine)

                End Select


        End Select

        mystream.Write("*******************************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                kkFile()

        End Select
    End Sub

    ''' <summary>
    ''' Pier local scour by 65-1 on non-cohesive beds for the 64-2, 64-1 and floodplain results
    ''' (flags b8, b9, b16; depths f1, f2, f4; velocities j1, j2, j3). Unlike 类型10, each result is
    ''' multiplied by mohu^0.6, and the formula changes on whether V exceeds Vo.
    ''' </summary>
    Public Sub 桥墩局部冲刷非粘651()
        Dim yes_no As Boolean = True
        Dim hb, n As Single
        Dim mohu, i, beta As Single

        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()
        If damaoB = True Then
            mystream.Write("****************************************************" & vbNewLine)
            mystream.Write("**************用65-1计算桥墩局部冲刷****************" & vbNewLine)
            mystream.Write("****************************************************" & vbNewLine)
        End If
        mohu = mysheet.Range("d33").Text
        i = mysheet.Range("d34").Text
        hb = mysheet.Range("d20").Text
        beta = mysheet.Range("d36").Text

        Dim em As Single
        ' E is chosen from the d20 value: above 10 gives 0.86, below 1 gives 0.46, and 1 through
        ' 10 inclusive gives 0.66. For example, 5 gives 0.66 and 0.5 gives 0.46.
        Select Case hb
            Case Is > 10

                em = 0.86
                If damaoB = True Then
                    mystream.Write("ρ=" & hb & ">10  E=" & em & vbNewLine)
                End If
            Case Is < 1

                em = 0.46
                If damaoB = True Then
                    mystream.Write("ρ=" & hb & "<1  E=" & em & vbNewLine)
                End If
            Case Else

                em = 0.66
                If damaoB = True Then
                    mystream.Write("ρ=" & hb & "在1~10中  E=" & em & vbNewLine)
                End If
        End Select

        If damaoB = True Then
            mystream.Write("---------------------------------------------------" & vbNewLine)
            mystream.Write("---用64-2计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        End If

        Select Case mysheet.Range("b8").Text

            Case "否"
                mystream.Write("-------------------未用64-2（简化式）计算一般冲刷-------------------" & vbNewLine)
            Case "是"

                Dim hpjs64_2, V, vo, vo1, Kn2, hpjs65_2 As Single
                hpjs64_2 = mysheet.Range("f1").Text
                V = mysheet.Range("j1").Text

                vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                If damaoB = True Then
                    mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                End If
                Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                If damaoB = True Then
                    mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                End If
                n = (vo / V) ^ (0.25 * i ^ 0.19)
                If damaoB = True Then
                    mystream.Write("n=" & n & vbNewLine)
                End If

                ' At or below Vo, hb grows linearly with V-Vo'. Above Vo, the ratio
                ' (V-Vo')/(Vo-Vo') raised to n applies. At V=Vo both give
                ' beta*Kn2*mohu^0.6*(Vo-Vo'), so the result has no jump at the switch.
                If V <= vo Then


                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (V - vo1)

                    If damaoB = True Then

                        mystream.Write("----当用64-2（简化式）计算的一般冲刷hp= " & hpjs64_2 & "时用65-1（修正式）计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If

                    damaoli()
                    Select Case damaoB

                        Case True
                        Case yes_no
                        Case Else

                            MsgBox("----当用64-2（简化式）计算的一般冲刷hp= " & hpjs64_2 & "时用65-1（修正式）计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)

                    End Select


                Else
                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n
                    If damaoB = True Then
                        mystream.Write("----当用64-2（简化式）计算的一般冲刷hp= " & hpjs64_2 & "时用65-1（修正式）计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If
                    damaoli()
                    Select Case damaoB

                        Case True
                        Case yes_no
                        Case Else

                            MsgBox("----当用64-2（简化式）计算的一般冲刷hp= " & hpjs64_2 & "时用65-1（修正式）计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End Select

                End If
                mystream.Write("---------------------------------------------------" & vbNewLine)


        End Select


        If damaoB = True Then
            mystream.Write("---------------------------------------------------" & vbNewLine)
            mystream.Write("---用64-1计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        End If

        Select Case mysheet.Range("b9").Text

            Case "否"
                mystream.Write("----------------未用64-1计算一般冲刷---------------" & vbNewLine)
            Case "是"

                Dim hpjs64_2, V, vo, vo1, Kn2, hpjs65_2 As Single
                hpjs64_2 = mysheet.Range("f2").Text
                V = mysheet.Range("j2").Text

                vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                If damaoB = True Then
                    mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                End If
                Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                If damaoB = True Then
                    mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                End If
                n = (vo / V) ^ (0.25 * i ^ 0.19)
                If damaoB = True Then
                    mystream.Write("n=" & n & vbNewLine)
                End If
                If V <= vo Then


                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (V - vo1)
                    If damaoB = True Then
                        mystream.Write("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If

                    damaoli()
                    Select Case damaoB

                        Case True
                        Case yes_no
                        Case Else

                            MsgBox("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End Select


                Else

                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n
                    If damaoB = True Then
                        mystream.Write("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If
                    damaoli()
                    Select Case damaoB

                        Case True
                        Case yes_no
                        Case Else

                            MsgBox("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End Select

                End If
                mystream.Write("---------------------------------------------------" & vbNewLine)

        End Select


        If damaoB = True Then
            mystream.Write("---------------------------------------------------" & vbNewLine)
            mystream.Write("---用河滩计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        End If

        Select Case mysheet.Range("b16").Text

            Case "否"
                mystream.Write("-----------------未计算河滩一般冲刷----------------" & vbNewLine)
            Case "是"
                Dim hpjs64_2, V, vo, vo1, Kn2, hpjs65_2 As Single
                hpjs64_2 = mysheet.Range("f4").Text
                V = mysheet.Range("j3").Text

                vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                If damaoB = True Then
                    mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                End If
                Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                If damaoB = True Then
                    mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                End If
                n = (vo / V) ^ (0.25 * i ^ 0.19)
                If damaoB = True Then
                    mystream.Write("n=" & n & vbNewLine)
                End If
                If V <= vo Then


                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (V - vo1)
                    If damaoB = True Then
                        mystream.Write("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)

                    End If

                    damaoli()
                    Select Case damaoB

                        Case True
                        Case yes_no
                        Case Else

                            MsgBox("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End Select


                Else


                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n
                    If damaoB = True Then
                        mystream.Write("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If
                    damaoli()
                    Select Case damaoB

                        Case True
                        Case yes_no
                        Case Else

                            MsgBox("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End Select

                End If
                mystream.Write("---------------------------------------------------" & vbNewLine)

        End Select


        mystream.Write("*******************************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                kkFile()

        End Select
    End Sub
    ''' <summary>
    ''' Pier local scour by 65-2 on non-cohesive beds for the same three results as 桥墩局部冲刷非粘651.
    ''' Here Vo, Vo' and Kn2 depend only on i, and n depends on i and V. Depth enters only through
    ''' hp^0.15.
    ''' </summary>
    Public Sub 桥墩局部冲刷非粘652()
        Dim yes_no As Boolean = True
        Dim n As Single
        Dim hb As Single
        Dim mohu, i, beta As Single

        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()
        If damaoB = True Then
            mystream.Write("*****************************************************" & vbNewLine)
            mystream.Write("**************用65-2计算桥墩局部冲刷*****************" & vbNewLine)
            mystream.Write("*****************************************************" & vbNewLine)
        End If
        mohu = mysheet.Range("d33").Text
        i = mysheet.Range("d34").Text
        hb = mysheet.Range("d20").Text
        beta = mysheet.Range("d36").Text

        mystream.Write("---------------------------------------------------" & vbNewLine)
        mystream.Write("---用64-2计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)

        Select Case mysheet.Range("b8").Text


            Case "是"
                Dim hpjs64_2, V, vo, vo1, hpjs65_2 As Single
                Dim Kn2 As Double

                hpjs64_2 = mysheet.Range("f1").Text
                V = mysheet.Range("j1").Text

                ' Example with i=1: Vo = 0.28*1.7^0.5 ≈ 0.365, Vo' = 0.12*1.5^0.55 ≈ 0.150, and
                ' Kn2 = 0.0023 + 0.375 ≈ 0.377.
                vo = 0.28 * (i + 0.7) ^ 0.5
                vo1 = 0.12 * (i + 0.5) ^ 0.55
                ' Math.Log(i, 10) needs i above 0. At i=1 the log is 0, so n = (Vo/V)^0.23.
                n = (vo / V) ^ (0.23 + 0.19 * Math.Log(i, 10))
                Kn2 = 0.0023 / (i ^ 2.2) + 0.375 * i ^ 0.24
                If damaoB = True Then
                    mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & "kn2=" & Kn2 & vbNewLine)

                End If

                ' At or below Vo, hb = beta*Kn2*mohu^0.6*hp^0.15*(V-Vo')/Vo. Above Vo the same
                ' bracket is raised to n. Since n = (Vo/V)^… equals 1 at V=Vo, both formulas give
                ' the same value there.
                If V <= vo Then
                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.15 * (V - vo1) / vo
                    If damaoB = True Then
                        mystream.Write("一般冲刷后墩前行近流速小于等于河床泥砂起动流速：" & vbNewLine)
                        mystream.Write("---当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If

                Else

                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.15 * ((V - vo1) / vo) ^ n
                    If damaoB = True Then
                        mystream.Write("一般冲刷后墩前行近流速大于河床泥砂起动流速：" & vbNewLine)
                        mystream.Write("---当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If

                End If

                mystream.Write("---------------------------------------------------" & vbNewLine)

                damaoli()
                Select Case damaoB
                    Case True

                    Case yes_no
                    Case Else
                        MsgBox("---当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)


                End Select


            Case "否"


                mystream.Write("------------------未用64-2计算一般冲刷----------------------" & vbNewLine)

                mystream.Write("---------------------------------------------------" & vbNewLine)
                ' Even the skipped-result line is shown in a message box when unregistered,
                ' because the report that holds it is deleted at the end.
                damaoli()
                Select Case damaoB

                    Case True
                    Case yes_no
                    Case Else
                        MsgBox("------------------未用64-2计算一般冲刷----------------------" & vbNewLine)
                End Select


        End Select
        mystream.Write("---------------------------------------------------" & vbNewLine)

        mystream.Write("---用64-1计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        Select Case mysheet.Range("b9").Text

            Case "是"


                Dim hpjs64_2, V, vo, vo1, hpjs65_2 As Single
                Dim Kn2 As Double

                hpjs64_2 = mysheet.Range("f2").Text
                V = mysheet.Range("j2").Text

                vo = 0.28 * (i + 0.7) ^ 0.5
                vo1 = 0.12 * (i + 0.5) ^ 0.55
                n = (vo / V) ^ (0.23 + 0.19 * Math.Log(i, 10))
                Kn2 = 0.0023 / (i ^ 2.2) + 0.375 * i ^ 0.24
                If damaoB = True Then
                    mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & "kn2=" & Kn2 & vbNewLine)

                End If

                If V <= vo Then
                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.15 * (V - vo1) / vo
                    If damaoB = True Then
                        mystream.Write("一般冲刷后墩前行近流速小于等于河床泥砂起动流速：" & vbNewLine)
                        mystream.Write("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If

                Else
                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.15 * ((V - vo1) / vo) ^ n
                    If damaoB = True Then
                        mystream.Write("一般冲刷后墩前行近流速大于河床泥砂起动流速：" & vbNewLine)
                        mystream.Write("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If

                End If

                mystream.Write("---------------------------------------------------" & vbNewLine)

                damaoli()
                Select Case damaoB
                    Case True

                    Case yes_no
                    Case Else

                        MsgBox("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)

                End Select

            Case "否"


                mystream.Write("----------------未用64-1计算一般冲刷---------------" & vbNewLine)

                mystream.Write("---------------------------------------------------" & vbNewLine)
                damaoli()
                Select Case damaoB

                    Case True
                    Case yes_no
                    Case Else
                        MsgBox("----------------未用64-1计算一般冲刷---------------" & vbNewLine)
                End Select


        End Select


        mystream.Write("---------------------------------------------------" & vbNewLine)
        mystream.Write("---用河滩计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        Select Case mysheet.Range("b16").Text

            Case "否"
                mystream.Write("---------------------未计算河滩一般冲刷--------------------" & vbNewLine)

                mystream.Write("---------------------------------------------------" & vbNewLine)
                damaoli()
                Select Case damaoB

                    Case True
                    Case yes_no
                    Case Else
                        MsgBox("---------------------未计算河滩一般冲刷--------------------" & vbNewLine)
                End Select

            Case "是"

                Dim hpjs64_2, V, vo, vo1, hpjs65_2 As Single
                Dim Kn2 As Double

                hpjs64_2 = mysheet.Range("f4").Text
                V = mysheet.Range("j3").Text

                vo = 0.28 * (i + 0.7) ^ 0.5
                vo1 = 0.12 * (i + 0.5) ^ 0.55
                n = (vo / V) ^ (0.23 + 0.19 * Math.Log(i, 10))
                Kn2 = 0.0023 / (i ^ 2.2) + 0.375 * i ^ 0.24
                If damaoB = True Then
                    mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & "kn2=" & Kn2 & vbNewLine)

                End If

                If V <= vo Then
                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.15 * (V - vo1) / vo
                    If damaoB = True Then
                        mystream.Write("一般冲刷后墩前行近流速小于等于河床泥砂起动流速：" & vbNewLine)
                        mystream.Write("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If

                Else
                    hpjs65_2 = beta * Kn2 * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.15 * ((V - vo1) / vo) ^ n
                    If damaoB = True Then
                        mystream.Write("一般冲刷后墩前行近流速大于河床泥砂起动流速：" & vbNewLine)

                        mystream.Write("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                    End If

                End If

                mystream.Write("---------------------------------------------------" & vbNewLine)
                damaoli()
                Select Case damaoB

                    Case True

                    Case yes_no
                    Case Else

                        MsgBox("---当河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)

                End Select


        End Select

        mystream.Write("************************************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                kkFile()

        End Select
    End Sub
    ''' <summary>
    ''' Abutment scour. P from d31, h from d32 and the depth from d15 give hb = P*((depth-h)*h/depth
    ''' + h). The d15 value is held in hb only until the result overwrites it.
    ''' </summary>
    Public Sub 桥台冲刷()
        Dim yes_no As Boolean = True
        Dim hb, halfbk, mohu As Single

        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()
        mohu = mysheet.Range("d31").Text
        halfbk = mysheet.Range("d32").Text
        hb = mysheet.Range("d15").Text
        If damaoB = True Then
            mystream.Write("**************************************************" & vbNewLine)
            mystream.Write("***************桥台冲刷计算****************" & vbNewLine)
            mystream.Write("P=" & mohu & vbNewLine)
            mystream.Write("h=" & halfbk & vbNewLine)
        End If
        ' Example: P=1.5, depth 6 and h=2 give 1.5*((6-2)*2/6 + 2) = 1.5*3.333 = 5.0 m.
        hb = mohu * ((hb - halfbk) * halfbk / hb + halfbk)
        If damaoB = True Then
            mystream.Write("桥台冲刷为：（米）" & hb & vbNewLine)
            mystream.Write("******************************************" & vbNewLine)
            mystream.Write("" & vbNewLine)
            mystream.Write("" & vbNewLine)
        End If

        closeExcelFile()
        mystream.Close()
        ' Here the message box and the report deletion sit in the same Case, so an unregistered
        ' run shows the one result and then removes the report.
        damaoli()
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                MsgBox("桥台冲刷为：（米）" & hb & vbNewLine)
                kkFile()

        End Select
    End Sub

    ''' <summary>
    ''' A 65-2 variant that derives V from the depth instead of reading column J: V =
    ''' E*i^(1/6)*hp^(2/3), with E picked from d20. It does not check registration at the start and
    ''' writes every line unconditionally. damaoB is read only for the message boxes and the final
    ''' deletion.
    ''' </summary>
    Public Sub 桥墩局部冲刷非粘652旧()
        Dim yes_no As Boolean = True
        Dim hb, n As Single
        Dim mohu, i, beta As Single

        mystream = New StreamWriter(myfile, True)
        openExcelFile()
        mystream.Write("*****************************************************" & vbNewLine)
        mystream.Write("**************用65-2计算桥墩局部冲刷****************" & vbNewLine)
        mohu = mysheet.Range("d33").Text
        i = mysheet.Range("d34").Text
        hb = mysheet.Range("d20").Text
        beta = mysheet.Range("d36").Text

        Dim em As Single
        Select Case hb
            Case Is > 10
                em = 0.86
                mystream.Write("ρ=" & hb & ">10  E=" & em & vbNewLine)
            Case Is < 1
                em = 0.46
                mystream.Write("ρ=" & hb & "<1  E=" & em & vbNewLine)
            Case Else
                em = 0.66
                mystream.Write("ρ=" & hb & "在1~10中  E=" & em & vbNewLine)
        End Select

        mystream.Write("---用64-2计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        Select Case mysheet.Range("b8").Text

            Case "是"
                Dim hpjs64_2, V, vo, vo1, hpjs65_2 As Single
                hpjs64_2 = mysheet.Range("f1").Text
                ' i is used as read in V, but it is divided by 1000 in Vo, Vo', n and the final
                ' hb.
                V = em * i ^ (1 / 6) * hpjs64_2 ^ (2 / 3)
                vo = (hpjs64_2 / (i / 1000)) ^ 0.14 * (29 * (i / 1000) + 6.049999999999999E-07 * (10 + hpjs64_2) / (i / 1000) ^ 0.72) ^ 0.5
                vo1 = 0.645 * (i / 1000 / mohu) ^ 0.053 * vo
                mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                ' n is 1 when V does not exceed Vo. Otherwise n = (Vo/V)^(9.35 +
                ' 2.23*log10(i/1000)); for example, i=1 gives an exponent of 9.35 - 6.69 = 2.66.
                If V <= vo Then
                    n = 1
                    mystream.Write("为清水冲刷，n=1.0" & vbNewLine)
                Else
                    n = (vo / V) ^ (9.35 + 2.23 * Math.Log(i / 1000, 10))
                    mystream.Write("为动床冲刷，n=" & n & vbNewLine)
                End If
                ' With n=1 and V=Vo the velocity ratio is 1, so hb =
                ' 0.46*beta*mohu^0.6*hp^0.15*(i/1000)^-0.068.
                hpjs65_2 = 0.46 * beta * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.15 * (i / 1000) ^ -0.068 * ((V - vo1) / (vo - vo1)) ^ n
                mystream.Write("---当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)

                damaoli()
                Select Case damaoB
                    Case True

                    Case yes_no
                    Case Else
                        MsgBox("---当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                End Select

            Case "否"
                mystream.Write("------------------未用64-2计算一般冲刷----------------------" & vbNewLine)
                damaoli()
                Select Case damaoB
                    Case True
                    Case yes_no
                    Case Else
                        MsgBox("------------------未用64-2计算一般冲刷----------------------" & vbNewLine)
                End Select

        End Select

        mystream.Write("---用64-1计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        Select Case mysheet.Range("b9").Text

            Case "是"
                Dim hpjs64_2, V, vo, vo1, hpjs65_2 As Single
                hpjs64_2 = mysheet.Range("f2").Text
                V = em * i ^ (1 / 6) * hpjs64_2 ^ (2 / 3)
                vo = (hpjs64_2 / (i / 1000)) ^ 0.14 * (29 * (i / 1000) + 6.049999999999999E-07 * (10 + hpjs64_2) / (i / 1000) ^ 0.72) ^ 0.5
                vo1 = 0.645 * (i / 1000 / mohu) ^ 0.053 * vo
                mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                If V <= vo Then
                    n = 1
                    mystream.Write("为清水冲刷，n=1.0" & vbNewLine)
                Else
                    n = (vo / V) ^ (9.35 + 2.23 * Math.Log(i / 1000, 10))
                    mystream.Write("为动床冲刷，n=" & n & vbNewLine)
                End If
                hpjs65_2 = 0.46 * beta * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.15 * (i / 1000) ^ -0.068 * ((V - vo1) / (vo - vo1)) ^ n
                mystream.Write("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)

                damaoli()
                Select Case damaoB
                    Case True

                    Case yes_no
                    Case Else
                        MsgBox("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                End Select

            Case "否"
                mystream.Write("----------------未用64-1计算一般冲刷---------------" & vbNewLine)
                damaoli()
                Select Case damaoB
                    Case True
                    Case yes_no
                    Case Else
                        MsgBox("----------------未用64-1计算一般冲刷---------------" & vbNewLine)
                End Select

        End Select

        mystream.Write("---用河滩计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        Select Case mysheet.Range("b16").Text

            Case "否"
                mystream.Write("---------------------未计算河滩一般冲刷--------------------" & vbNewLine)
                damaoli()
                Select Case damaoB
                    Case True
                    Case yes_no
                    Case Else
                        MsgBox("---------------------未计算河滩一般冲刷--------------------" & vbNewLine)
                End Select

            Case "是"
                Dim hpjs64_2, V, vo, vo1, hpjs65_2 As Single
                hpjs64_2 = mysheet.Range("f4").Text
                V = em * i ^ (1 / 6) * hpjs64_2 ^ (2 / 3)
                vo = (hpjs64_2 / (i / 1000)) ^ 0.14 * (29 * (i / 1000) + 6.049999999999999E-07 * (10 + hpjs64_2) / (i / 1000) ^ 0.72) ^ 0.5
                vo1 = 0.645 * (i / 1000 / mohu) ^ 0.053 * vo
                mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                If V <= vo Then
                    n = 1
                    mystream.Write("为清水冲刷，n=1.0" & vbNewLine)
                Else
                    n = (vo / V) ^ (9.35 + 2.23 * Math.Log(i / 1000, 10))
                    mystream.Write("为动床冲刷，n=" & n & vbNewLine)
                End If
                hpjs65_2 = 0.46 * beta * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.15 * (i / 1000) ^ -0.068 * ((V - vo1) / (vo - vo1)) ^ n
                mystream.Write("---当河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)

                damaoli()
                Select Case damaoB
                    Case True

                    Case yes_no
                    Case Else
                        MsgBox("---当河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-2计算的局部冲刷为，hb=" & hpjs65_2 & vbNewLine)
                End Select

        End Select

        mystream.Write("************************************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                kkFile()

        End Select
    End Sub

    ''' <summary>
    ''' A 65-1 variant that, like 桥墩局部冲刷非粘652旧, derives V as E*i^(1/6)*hp^(2/3) instead of reading
    ''' column J, and writes every line unconditionally. Its Vo, Vo', Kn2, n and hb formulas and the
    ''' V-versus-Vo switch are the same as in 桥墩局部冲刷非粘651.
    ''' </summary>
    Public Sub 桥墩局部冲刷非粘651旧()
        Dim yes_no As Boolean = True
        Dim hb, n As Single
        Dim mohu, i, beta As Single

        mystream = New StreamWriter(myfile, True)
        openExcelFile()
        mystream.Write("****************************************************" & vbNewLine)
        mystream.Write("**************用65-1计算桥墩局部冲刷****************" & vbNewLine)
        mohu = mysheet.Range("d33").Text
        i = mysheet.Range("d34").Text
        hb = mysheet.Range("d20").Text
        beta = mysheet.Range("d36").Text

        Dim em As Single
        Select Case hb
            Case Is > 10
                em = 0.86
                mystream.Write("ρ=" & hb & ">10  E=" & em & vbNewLine)
            Case Is < 1
                em = 0.46
                mystream.Write("ρ=" & hb & "<1  E=" & em & vbNewLine)
            Case Else
                em = 0.66
                mystream.Write("ρ=" & hb & "在1~10中  E=" & em & vbNewLine)
        End Select

        mystream.Write("---用64-2计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        Select Case mysheet.Range("b8").Text

            Case "否"
                mystream.Write("-------------------未用64-2计算一般冲刷-------------------" & vbNewLine)
            Case "是"
                Dim hpjs64_2, V, vo, vo1, Kn2, hpjs65_1 As Single
                hpjs64_2 = mysheet.Range("f1").Text
                ' Example: E=0.66, i=1 and hp=8 give V = 0.66*1*8^(2/3) = 0.66*4 = 2.64.
                V = em * i ^ (1 / 6) * hpjs64_2 ^ (2 / 3)
                vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                n = (vo / V) ^ (0.25 * i ^ 0.19)
                mystream.Write("n=" & n & vbNewLine)
                If V <= vo Then
                    hpjs65_1 = beta * Kn2 * (mohu) ^ 0.6 * (V - vo1)
                    mystream.Write("----当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    damaoli()
                    Select Case damaoB
                        Case True
                        Case yes_no
                        Case Else
                            MsgBox("----当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    End Select
                Else
                    hpjs65_1 = beta * Kn2 * (mohu) ^ 0.6 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n
                    mystream.Write("----当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    damaoli()
                    Select Case damaoB
                        Case True
                        Case yes_no
                        Case Else
                            MsgBox("----当用64-2计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    End Select
                End If

        End Select

        mystream.Write("---用64-1计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        Select Case mysheet.Range("b9").Text

            Case "否"
                mystream.Write("----------------未用64-1计算一般冲刷---------------" & vbNewLine)
            Case "是"
                Dim hpjs64_2, V, vo, vo1, Kn2, hpjs65_1 As Single
                hpjs64_2 = mysheet.Range("f2").Text
                V = em * i ^ (1 / 6) * hpjs64_2 ^ (2 / 3)
                vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                n = (vo / V) ^ (0.25 * i ^ 0.19)
                mystream.Write("n=" & n & vbNewLine)
                If V <= vo Then
                    hpjs65_1 = beta * Kn2 * (mohu) ^ 0.6 * (V - vo1)
                    mystream.Write("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    damaoli()
                    Select Case damaoB
                        Case True
                        Case yes_no
                        Case Else
                            MsgBox("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    End Select
                Else
                    hpjs65_1 = beta * Kn2 * (mohu) ^ 0.6 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n
                    mystream.Write("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    damaoli()
                    Select Case damaoB
                        Case True
                        Case yes_no
                        Case Else
                            MsgBox("---当用64-1计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    End Select
                End If

        End Select

        mystream.Write("---用河滩计算的一般冲刷hp,计算的局部冲刷" & vbNewLine)
        Select Case mysheet.Range("b16").Text

            Case "否"
                mystream.Write("-----------------未计算河滩一般冲刷----------------" & vbNewLine)
            Case "是"
                Dim hpjs64_2, V, vo, vo1, Kn2, hpjs65_1 As Single
                hpjs64_2 = mysheet.Range("f4").Text
                V = em * i ^ (1 / 6) * hpjs64_2 ^ (2 / 3)
                vo = 0.0246 * (hpjs64_2 / i) ^ 0.14 * (332 * i + (10 + hpjs64_2) / (i) ^ 0.72) ^ 0.5
                vo1 = 0.462 * (i / mohu) ^ 0.06 * vo
                mystream.Write("V=" & V & "   Vo=" & vo & "   Vo'=" & vo1 & vbNewLine)
                Kn2 = 0.8 * (1 / i ^ 0.45 + 1 / i ^ 0.15)
                mystream.Write("河床颗粒影响系数为：" & Kn2 & vbNewLine)
                n = (vo / V) ^ (0.25 * i ^ 0.19)
                mystream.Write("n=" & n & vbNewLine)
                If V <= vo Then
                    hpjs65_1 = beta * Kn2 * (mohu) ^ 0.6 * (V - vo1)
                    mystream.Write("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    damaoli()
                    Select Case damaoB
                        Case True
                        Case yes_no
                        Case Else
                            MsgBox("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    End Select
                Else
                    hpjs65_1 = beta * Kn2 * (mohu) ^ 0.6 * (vo - vo1) * ((V - vo1) / (vo - vo1)) ^ n
                    mystream.Write("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    damaoli()
                    Select Case damaoB
                        Case True
                        Case yes_no
                        Case Else
                            MsgBox("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时用65-1计算的局部冲刷为，hb=" & hpjs65_1 & vbNewLine)
                    End Select
                End If

        End Select

        mystream.Write("*******************************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                kkFile()

        End Select
    End Sub

    ''' <summary>
    ''' Pier local scour on cohesive beds for the channel result (b15, f3, j4) and the floodplain
    ''' result (b16, f4, j5). The liquidity index IL is read from d30 into beta and clamped, and the
    ''' pier factor is read from d36 into ki.
    ''' </summary>
    Public Sub 桥墩局部冲刷粘()
        Dim yes_no As Boolean = True
        Dim mohu, i, ki As Single
        Dim hpjs64_1, hpjs64_2, em, hb, beta As Single

        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()
        If damaoB = True Then
            mystream.Write("**********************************************" & vbNewLine)
            mystream.Write("**************计算桥墩局部冲刷****************" & vbNewLine)
        End If
        mohu = mysheet.Range("d33").Text
        i = mysheet.Range("d34").Text
        ' Here beta holds IL, not the d36 factor that the non-cohesive routines call beta.
        beta = mysheet.Range("d30").Text
        hb = mysheet.Range("d20").Text
        ki = mysheet.Range("d36").Text


        Select Case hb
            Case Is > 10

                em = 0.86
                If damaoB = True Then
                    mystream.Write("ρ=" & hb & ">10  E=" & em & vbNewLine)
                End If
            Case Is < 1

                em = 0.46
                If damaoB = True Then
                    mystream.Write("ρ=" & hb & "<1  E=" & em & vbNewLine)
                End If
            Case Else

                em = 0.66
                If damaoB = True Then
                    mystream.Write("ρ=" & hb & "在1~10中  E=" & em & vbNewLine)
                End If
        End Select
        ' The clamp range is 0.16–1.48. For example, IL 0.1 becomes 0.16 and 2.0 becomes 1.48, and
        ' the clamped value feeds both formulas below.
        If beta < 0.16 Then
            beta = 0.16
            If damaoB = True Then
                mystream.Write("IL<0.16,取IL=0.16" & vbNewLine)
            End If
        ElseIf beta > 1.48 Then
            beta = 1.48
            If damaoB = True Then
                mystream.Write("IL>1.48,取IL=1.48" & vbNewLine)
            End If
        Else
            If damaoB = True Then
                mystream.Write("IL=" & beta & vbNewLine)
            End If
        End If


        Select Case mysheet.Range("b15").Text
            Case "否"
                mystream.Write("-------------未计算河槽一般冲刷-----------------" & vbNewLine)
            Case "是"
                Dim V As Single
                hpjs64_2 = mysheet.Range("f3").Text
                V = mysheet.Range("j4").Text
                If damaoB = True Then
                    mystream.Write("V=" & V & vbNewLine)
                End If
                ' The ratio hp/mohu selects the formula. At 2.5 or more, hb =
                ' 0.83*ki*mohu^0.6*IL^1.25*V; below it, hb = 0.55*ki*mohu^0.6*hp^0.1*IL*V. For
                ' example, hp=5 and mohu=2 give exactly 2.5 and take the first formula.
                If (hpjs64_2 / mohu) >= 2.5 Then
                    hpjs64_1 = 0.83 * ki * (mohu) ^ 0.6 * (beta) ^ 1.25 * (V)
                    If damaoB = True Then
                        mystream.Write("----当用河槽计算的一般冲刷hp= " & hpjs64_2 & "时计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                    End If

                    damaoli()
                    Select Case damaoB

                        Case True
                        Case yes_no
                        Case Else
                            MsgBox("----当用河槽计算的一般冲刷hp= " & hpjs64_2 & "时计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                    End Select

                Else
                    hpjs64_1 = 0.55 * ki * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.1 * (beta) ^ 1 * V
                    If damaoB = True Then
                        mystream.Write("-----当用河槽计算的一般冲刷hp= " & hpjs64_2 & "时计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                    End If
                    damaoli()
                    Select Case damaoB

                        Case True
                        Case yes_no
                        Case Else
                            MsgBox("-----当用河槽计算的一般冲刷hp= " & hpjs64_2 & "时计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                    End Select

                End If


        End Select
        Select Case mysheet.Range("b16").Text
            Case "否"
                mystream.Write("-----------------------未计算河滩一般冲刷---------------------" & vbNewLine)
            Case "是"

                Dim V As Single
                hpjs64_2 = mysheet.Range("f4").Text
                V = mysheet.Range("j5").Text
                If damaoB = True Then
                    mystream.Write("V=" & V & vbNewLine)
                End If
                If (hpjs64_2 / mohu) >= 2.5 Then
                    hpjs64_1 = 0.83 * ki * (mohu) ^ 0.6 * (beta) ^ 1.25 * (V)
                    If damaoB = True Then
                        mystream.Write("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                    End If

                    damaoli()
                    Select Case damaoB

                        Case True
                        Case yes_no
                        Case Else

                            MsgBox("---当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)

                    End Select


                Else
                    hpjs64_1 = 0.55 * ki * (mohu) ^ 0.6 * (hpjs64_2) ^ 0.1 * (beta) ^ 1 * V
                    If damaoB = True Then
                        mystream.Write("----当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                    End If
                    damaoli()
                    Select Case damaoB

                        Case True
                        Case yes_no
                        Case Else
                            MsgBox("----当用河滩计算的一般冲刷hp= " & hpjs64_2 & "时计算的局部冲刷为，hb=" & hpjs64_1 & vbNewLine)
                    End Select

                End If


        End Select
        mystream.Write("*******************************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB

            Case True

            Case yes_no
            Case Else
                kkFile()
        End Select
    End Sub


    ''' <summary>
    ''' Channel general scour by the simplified 64-2 formula. It reads site data from column D and
    ''' the mean velocity from h1, then works out the flow concentration factor A, the channel flow
    ''' and the pier contraction factor μ. It writes hp to F1 and the matching velocity to J1, with
    ''' labels in E1 and I1, where the local-scour routines pick them up.
    ''' </summary>
    Public Sub 一般冲刷非粘642()
        Dim yes_no As Boolean = True
        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()

        Dim mb() As Single, ylycpj() As Single
        Dim FlagKbkNumber As Integer
        Dim hcavg As Double
        Dim i As Short
        Dim beta1, b1, hb, vh, h2_1, hmc, hpjs64_2, ValueQ1wr, ValueLv11wr As Single
        Dim bb, beta, QB1, QJ, lb1, h1, jpg As Single
        Dim caodibo As String
        Dim HL As String
        Dim ylycbz As String

        caodibo = mysheet.Range("b7").Text
        HL = mysheet.Range("d5").Text
        ylycbz = mysheet.Range("d14").Text
        b1 = mysheet.Range("d3").Text
        h2_1 = mysheet.Range("d4").Text
        QJ = mysheet.Range("d6").Text
        h1 = mysheet.Range("d7").Text
        lb1 = mysheet.Range("d8").Text
        ValueQ1wr = mysheet.Range("d9").Text
        vh = mysheet.Range("d10").Text
        ValueLv11wr = mysheet.Range("d11").Text
        jpg = mysheet.Range("d12").Text
        Dim vc As Double
        Dim vcavg As Double = mysheet.Range("h1").Text
        hcavg = mysheet.Range("d17").Text
        ' d13 is one span length, used only when spans are not weighted one by one; for 要考虑 the
        ' span lengths are asked for below instead.
        If ylycbz <> "要考虑" Then
            bb = mysheet.Range("d13").Text
        End If
        hmc = mysheet.Range("d15").Text
        If damaoB = True Then
            mystream.Write("**********************************************" & vbNewLine)
            mystream.Write("*******用64-2简化式计算一般冲刷*******" & vbNewLine)
            mystream.Write("------------计算单宽流量集中系数A----------" & vbNewLine)
        End If

        Select Case caodibo

            Case "是"

                ' A = (sqrt(B)/H)^0.15, with B from d3 and H from d4. For example, B=400 and H=2
                ' give 10^0.15 ≈ 1.41. In the 是 case A is capped at 1.8, so B=10000 and H=1 give
                ' 100^0.15 ≈ 2.0, which is cut to 1.8.
                beta1 = (Math.Sqrt(b1) / h2_1) ^ 0.15
                If damaoB = True Then
                    mystream.Write("该河段是变迁、游荡、宽滩河段" & vbNewLine)
                End If
                If beta1 > 1.8 Then
                    beta1 = 1.8
                    If damaoB = True Then
                        mystream.Write("A>1.8,取A=1.8" & vbNewLine)
                    End If
                Else
                    If damaoB = True Then
                        mystream.Write("A=" & beta1 & vbNewLine)
                    End If
                End If

            Case "不是"

                beta1 = (Math.Sqrt(b1) / h2_1) ^ 0.15
                If damaoB = True Then
                    mystream.Write("A=" & beta1 & vbNewLine)
                End If
        End Select

        ' When the channel can widen to the whole bridge (能), all of d8 counts as channel flow and
        ' the width comes from d9. Otherwise d8 is split by d6/(d6+d7) and the width comes from
        ' d10. For example, d6=3000, d7=1000 and d8=4500 give 4500*3000/4000 = 3375.
        Select Case HL
            Case "能"
                mystream.Write("建桥后桥下河槽能扩宽至全桥" & vbNewLine)
                QB1 = lb1
                hb = ValueQ1wr
                If damaoB = True Then
                    mystream.Write("建桥后桥下断面河槽宽度为：" & hb & vbNewLine)
                    mystream.Write("河槽部分通过的设计流量为：" & QB1 & vbNewLine)
                End If
            Case "不能"
                QB1 = QJ * lb1 / (QJ + h1)
                hb = vh
                If damaoB = True Then
                    mystream.Write("建桥后桥下断面河槽宽度为：" & hb & vbNewLine)
                    mystream.Write("河槽部分通过的设计流量为：" & QB1 & vbNewLine)
                End If

        End Select
        mystream.Write("-----------计算桥墩水流恻向压缩系数μ：---------------" & vbNewLine)
        ' The d12 value is capped at 4. Then μ = 1 - 0.375*value/span, with the span clamped to
        ' 10–50, and μ = 1 when the value is below 1. For example, value 2 and span 20 give 1 -
        ' 0.0375 = 0.9625.
        If jpg > 4 Then
            jpg = 4
        End If
        Select Case ylycbz

            Case "要考虑"
                If damaoB = True Then
                    mystream.Write("要考虑桥梁不等跨对μ的影响" & vbNewLine)
                End If
                ' For 要考虑 the user types the span count and then each span length. InputBox text
                ' is converted to a number, so a non-numeric or cancelled entry throws here. The
                ' arrays are sized from the count.
                FlagKbkNumber = InputBox("该桥共几跨：", "输入桥跨数")
                If damaoB = True Then
                    mystream.Write("桥共" & FlagKbkNumber & "跨" & vbNewLine)
                End If
                If FlagKbkNumber > 0 Then
                    ReDim mb(FlagKbkNumber - 1)
                End If
                If FlagKbkNumber > 0 Then
                    ReDim ylycpj(FlagKbkNumber - 1)
                End If
                beta = 0
                ' Each span gets its own μ and the average is taken. For example, spans 8 and 30
                ' with value 1.5 give 0.94375 (8 is raised to 10) and 0.98125, with a mean of
                ' 0.9625.
                For i = 0 To UBound(mb)
                    mb(i) = InputBox("输入第" & i + 1 & "跨长度：（米）", "输入桥跨长")
                    If damaoB = True Then
                        mystream.Write("桥第" & i + 1 & "跨长：" & mb(i) & "米" & vbNewLine)
                    End If
                    bb = mb(i)
                    If bb < 10 Then
                        bb = 10
                    End If
                    If bb > 50 Then
                        bb = 50
                    End If
                    If jpg < 1 Then
                        ylycpj(i) = 1
                    Else
                        ylycpj(i) = 1 - 0.375 * jpg / bb
                    End If
                    If damaoB = True Then
                        mystream.Write("桥第" & i + 1 & "跨μ为：" & ylycpj(i) & vbNewLine)
                    End If
                    beta = beta + ylycpj(i)
                Next
                beta = beta / FlagKbkNumber
                If damaoB = True Then
                    mystream.Write("平均μ为：" & beta & vbNewLine)
                End If

            Case "不考虑"
                mystream.Write("不考虑桥梁不等跨对μ的影响" & vbNewLine)
                If bb < 10 Then
                    bb = 10
                End If
                If bb > 50 Then
                    bb = 50
                End If
                If jpg < 1 Then
                    beta = 1
                Else
                    beta = 1 - 0.375 * jpg / bb
                End If
                If damaoB = True Then
                    mystream.Write("μ为：" & beta & vbNewLine)
                End If

        End Select

        ' hp = 1.04*(A*Q2/d6)^0.9*(d10/((1-d11)*μ*width))^0.66*d15, where width is the value
        ' chosen above. In the 不能 case width is d10 itself, so that bracket reduces to
        ' 1/((1-d11)*μ).
        hpjs64_2 = 1.04 * (beta1 * QB1 / QJ) ^ 0.9 * (vh / (1 - ValueLv11wr) / beta / hb) ^ 0.66 * hmc
        ' The velocity uses the same two ratios with exponents 0.1 and 0.34, and is scaled by
        ' (d15/d17)^(2/3) and by the mean velocity read from h1.
        vc = beta1 ^ 0.1 / 1.04 * (QB1 / QJ) ^ 0.1 * (vh / beta / (1 - ValueLv11wr) / hb) ^ 0.34 * (hmc / hcavg) ^ 0.66666666 * vcavg
        If damaoB = True Then
            mystream.Write("用64-2简化式计算河槽部分：一般冲刷为：" & hpjs64_2 & vbNewLine)
            mystream.Write("64-2简化式 对应的一般冲刷后墩前行进流速：V=" & vc & "(m/s)" & vbNewLine)
            mystream.Write("*******************************************" & vbNewLine)
            mystream.Write("" & vbNewLine)
            mystream.Write("" & vbNewLine)
        End If
        ' Row 1 of columns E/F and I/J is this routine's slot. 类型10, 651 and 652 read F1 and J1
        ' when b8 is 是, and closeExcelFile saves these writes.
        mysheet.Cells(1, 9) = "64-2(简化式)对应：V="
        mysheet.Cells(1, 10) = vc
        mysheet.Cells(1, 5) = "64-2"
        mysheet.Cells(1, 6) = hpjs64_2
        closeExcelFile()
        mystream.Close()
        ' If the final check fails, the result is shown in a message box and kkFile deletes the
        ' report, including the lines written above without the damaoB guard.
        damaoli()
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                MsgBox("用64-2简化式计算河槽部分：一般冲刷为：" & hpjs64_2 & vbNewLine)
                kkFile()

        End Select
    End Sub

    ''' <summary>
    ''' Channel general scour by the 64-1 formula: hp = (A*Q2*(d15/d17)^(5/3)/(μ*Bc*E*d^(1/6)))^0.6,
    ''' with Bc from d16, d from d18 and E chosen from d20. Then V = E*d^(1/6)*hp^(2/3). Results go
    ''' to F2 and J2, with labels in E2 and I2.
    ''' </summary>
    Public Sub 一般冲刷非粘641()
        Dim yes_no As Boolean = True
        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()

        Dim mb() As Single, ylycpj() As Single
        Dim FlagKbkNumber As Integer
        Dim i As Short
        Dim beta1, b1, bc, davg, em, h2_1, hcavg, hmc, hpjs64_1, bb, beta, rou As Single
        Dim QB1, QJ, lb1, h1, jpg As Single
        Dim caodibo As String
        Dim HL As String
        Dim ylycbz As String

        caodibo = mysheet.Range("b7").Text
        HL = mysheet.Range("d5").Text
        ylycbz = mysheet.Range("d14").Text
        b1 = mysheet.Range("d3").Text
        h2_1 = mysheet.Range("d4").Text
        QJ = mysheet.Range("d6").Text
        h1 = mysheet.Range("d7").Text
        lb1 = mysheet.Range("d8").Text
        jpg = mysheet.Range("d12").Text
        If ylycbz <> "要考虑" Then
            bb = mysheet.Range("d13").Text
        End If
        hmc = mysheet.Range("d15").Text
        bc = mysheet.Range("d16").Text
        hcavg = mysheet.Range("d17").Text
        davg = mysheet.Range("d18").Text
        rou = mysheet.Range("d20").Text
        mystream.Write("*************************************************" & vbNewLine)
        mystream.Write("*******用64-1修正式计算一般冲刷*******" & vbNewLine)
        mystream.Write("----------计算单宽流量集中系数A------------" & vbNewLine)
        Dim vc As Double

        Select Case caodibo

            Case "是"

                beta1 = (Math.Sqrt(b1) / h2_1) ^ 0.15
                If damaoB = True Then
                    mystream.Write("该河段是变迁、游荡、宽滩河段" & vbNewLine)
                End If
                If beta1 > 1.8 Then
                    beta1 = 1.8
                    If damaoB = True Then
                        mystream.Write("A>1.8,取A=1.8" & vbNewLine)
                    End If
                Else
                    If damaoB = True Then
                        mystream.Write("A=" & beta1 & vbNewLine)
                    End If
                End If

            Case "不是"

                beta1 = (Math.Sqrt(b1) / h2_1) ^ 0.15
                If damaoB = True Then
                    mystream.Write("A=" & beta1 & vbNewLine)
                End If
        End Select

        Select Case HL
            Case "能"
                mystream.Write("建桥后桥下河槽能扩宽至全桥" & vbNewLine)
                QB1 = lb1
                If damaoB = True Then
                    mystream.Write("河槽部分通过的设计流量为：" & QB1 & vbNewLine)
                End If
            Case "不能"
                QB1 = QJ * lb1 / (QJ + h1)
                If damaoB = True Then
                    mystream.Write("河槽部分通过的设计流量为：" & QB1 & vbNewLine)
                End If

        End Select
        mystream.Write("---------计算桥墩水流恻向压缩系数μ：---------------" & vbNewLine)
        If jpg > 4 Then
            jpg = 4
        End If
        Select Case ylycbz

            Case "要考虑"
                If damaoB = True Then
                    mystream.Write("要考虑桥梁不等跨对μ的影响" & vbNewLine)
                End If
                FlagKbkNumber = InputBox("该桥共几跨：", "输入桥跨数")
                If damaoB = True Then
                    mystream.Write("桥共" & FlagKbkNumber & "跨" & vbNewLine)
                End If
                If FlagKbkNumber > 0 Then
                    ReDim mb(FlagKbkNumber - 1)
                End If
                If FlagKbkNumber > 0 Then
                    ReDim ylycpj(FlagKbkNumber - 1)
                End If
                beta = 0
                For i = 0 To UBound(mb)
                    mb(i) = InputBox("输入第" & i + 1 & "跨长度：（米）", "输入桥跨长")
                    If damaoB = True Then
                        mystream.Write("桥第" & i + 1 & "跨长：" & mb(i) & "米" & vbNewLine)
                    End If
                    bb = mb(i)
                    If bb < 10 Then
                        bb = 10
                    End If
                    If bb > 50 Then
                        bb = 50
                    End If
                    If jpg < 1 Then
                        ylycpj(i) = 1
                    Else
                        ylycpj(i) = 1 - 0.375 * jpg / bb
                    End If
                    If damaoB = True Then
                        mystream.Write("桥第" & i + 1 & "跨μ为：" & ylycpj(i) & vbNewLine)
                    End If
                    beta = beta + ylycpj(i)
                Next
                beta = beta / FlagKbkNumber
                If damaoB = True Then
                    mystream.Write("平均μ为：" & beta & vbNewLine)
                End If

            Case "不考虑"
                mystream.Write("不考虑桥梁不等跨对μ的影响" & vbNewLine)
                If bb < 10 Then
                    bb = 10
                End If
                If bb > 50 Then
                    bb = 50
                End If
                If jpg < 1 Then
                    beta = 1
                Else
                    beta = 1 - 0.375 * jpg / bb
                End If
                If damaoB = True Then
                    mystream.Write("μ为：" & beta & vbNewLine)
                End If

        End Select

        ' Same E thresholds as the pier routines. For example, d20 = 0.5 gives E = 0.46, and d20 =
        ' 10 gives 0.66.
        Select Case rou
            Case Is > 10
                em = 0.86
                If damaoB = True Then
                    mystream.Write("ρ=" & rou & ">10  E=" & em & vbNewLine)
                End If
            Case Is < 1
                em = 0.46
                If damaoB = True Then
                    mystream.Write("ρ=" & rou & "<1  E=" & em & vbNewLine)
                End If
            Case Else
                em = 0.66
                If damaoB = True Then
                    mystream.Write("ρ=" & rou & "在1~10中  E=" & em & vbNewLine)
                End If
        End Select

        ' Example: if the bracket evaluates to 32, hp = 32^0.6 = 8. With E=0.66 and d=1 the next
        ' line gives V = 0.66*8^(2/3) = 2.64.
        hpjs64_1 = (beta1 * QB1 * (hmc / hcavg) ^ (5 / 3) / beta / bc / em / davg ^ (1 / 6)) ^ 0.6
        vc = em * davg ^ (1 / 6) * hpjs64_1 ^ (2 / 3)
        If damaoB = True Then
            mystream.Write("用64-1修正式计算河槽部分：一般冲刷为：" & hpjs64_1 & vbNewLine)
            mystream.Write("64-1修正式 对应的一般冲刷后墩前行近流速：V=" & vc & "(m/s)" & vbNewLine)
        End If
        mystream.Write("********************************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        ' Row 2 is this routine's slot. The pier routines read F2 and J2 when b9 is 是.
        mysheet.Cells(2, 9) = "64-1修正式 对应 V="
        mysheet.Cells(2, 10) = vc
        mysheet.Cells(2, 5) = "64-1"
        mysheet.Cells(2, 6) = hpjs64_1
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                MsgBox("用64-1修正式计算河槽部分：一般冲刷为：" & hpjs64_1 & vbNewLine)
                kkFile()

        End Select
    End Sub

    ''' <summary>
    ''' Floodplain general scour for non-cohesive soil. The floodplain flow is Q1 = d7/(d6+d7)*d8.
    ''' Then hp = (Q1*(d25/d26)^(5/3)/(μ*d27*d35))^(5/6) and V = d35*hp^0.2. Depth goes to F4 and
    ''' velocity to J3.
    ''' </summary>
    Public Sub 一般冲刷非粘河滩()
        Dim yes_no As Boolean = True
        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()

        Dim mb() As Single, ylycpj() As Single
        Dim FlagKbkNumber As Integer
        Dim i As Short
        Dim bt1, hmt, hpjs64_2, htavg, bb, beta, QJ, lb1, Q1, h1, vh1, jpg As Single
        Dim caodibo As String
        Dim HL As String
        Dim ylycbz As String

        caodibo = mysheet.Range("b7").Text
        HL = mysheet.Range("d5").Text
        ylycbz = mysheet.Range("d14").Text
        QJ = mysheet.Range("d6").Text
        h1 = mysheet.Range("d7").Text
        lb1 = mysheet.Range("d8").Text
        jpg = mysheet.Range("d12").Text
        vh1 = mysheet.Range("d35").Text
        If ylycbz <> "要考虑" Then
            bb = mysheet.Range("d13").Text
        End If
        hmt = mysheet.Range("d25").Text
        bt1 = mysheet.Range("d27").Text
        htavg = mysheet.Range("d26").Text
        If damaoB = True Then
            mystream.Write("********************************************" & vbNewLine)
            mystream.Write("***********计算河滩一般冲刷*****************" & vbNewLine)
        End If
        ' This is the floodplain share matching the channel split. For example, d6=3000, d7=1000
        ' and d8=4500 give Q1 = 1000/4000*4500 = 1125, which together with the channel's 3375 adds
        ' up to d8.
        Q1 = h1 / (QJ + h1) * lb1
        If damaoB = True Then
            mystream.Write("河滩槽部分通过的设计流量为：" & Q1 & vbNewLine)
        End If
        mystream.Write("-----------计算桥墩水流恻向压缩系数μ：---------------" & vbNewLine)
        If jpg > 4 Then
            jpg = 4
        End If
        Dim vc As Double
        Select Case ylycbz

            Case "要考虑"
                If damaoB = True Then
                    mystream.Write("要考虑桥梁不等跨对μ的影响" & vbNewLine)
                End If
                FlagKbkNumber = InputBox("该桥共几跨：", "输入桥跨数")
                If damaoB = True Then
                    mystream.Write("桥共" & FlagKbkNumber & "跨" & vbNewLine)
                End If
                If FlagKbkNumber > 0 Then
                    ReDim mb(FlagKbkNumber - 1)
                End If
                If FlagKbkNumber > 0 Then
                    ReDim ylycpj(FlagKbkNumber - 1)
                End If
                beta = 0
                For i = 0 To UBound(mb)
                    mb(i) = InputBox("输入第" & i + 1 & "跨长度：（米）", "输入桥跨长")
                    If damaoB = True Then
                        mystream.Write("桥第" & i + 1 & "跨长：" & mb(i) & "米" & vbNewLine)
                    End If
                    bb = mb(i)
                    If bb < 10 Then
                        bb = 10
                    End If
                    If bb > 50 Then
                        bb = 50
                    End If
                    If jpg < 1 Then
                        ylycpj(i) = 1
                    Else
                        ylycpj(i) = 1 - 0.375 * jpg / bb
                    End If
                    If damaoB = True Then
                        mystream.Write("桥第" & i + 1 & "跨μ为：" & ylycpj(i) & vbNewLine)
                    End If
                    beta = beta + ylycpj(i)
                Next
                beta = beta / FlagKbkNumber
                If damaoB = True Then
                    mystream.Write("平均μ为：" & beta & vbNewLine)
                End If

            Case "不考虑"
                mystream.Write("不考虑桥梁不等跨对μ的影响" & vbNewLine)
                If bb < 10 Then
                    bb = 10
                End If
                If bb > 50 Then
                    bb = 50
                End If
                If jpg < 1 Then
                    beta = 1
                Else
                    beta = 1 - 0.375 * jpg / bb
                End If
                If damaoB = True Then
                    mystream.Write("μ为：" & beta & vbNewLine)
                End If

        End Select

        ' Example: a bracket value of 1 gives hp = 1 and V = d35, since 1^0.2 is 1.
        hpjs64_2 = (Q1 * (hmt / htavg) ^ (5 / 3) / beta / bt1 / vh1) ^ (5 / 6)
        vc = vh1 * hpjs64_2 ^ 0.2
        If damaoB = True Then
            mystream.Write("计算河滩部分：一般冲刷为：" & hpjs64_2 & vbNewLine)
            mystream.Write("非粘性土河滩一般冲刷 对应的一般冲刷后墩前行近流速：V=" & vc & "(m/s)" & vbNewLine)
            mystream.Write("***************************************" & vbNewLine)
            mystream.Write("" & vbNewLine)
        End If
        mystream.Write("" & vbNewLine)
        mysheet.Cells(3, 9) = "非粘性土河滩一般冲刷 对应的一般冲刷后墩前行近流速：V="
        mysheet.Cells(3, 10) = vc
        ' F4 is also where 一般冲刷粘河滩 writes its depth, so whichever of the two runs later decides
        ' what the pier routines read from F4.
        mysheet.Cells(4, 5) = "非粘性土河滩hp"
        mysheet.Cells(4, 6) = hpjs64_2
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB
            Case True

            Case yes_no
            Case Else
                MsgBox("计算河滩部分：一般冲刷为：" & hpjs64_2 & vbNewLine)
                kkFile()

        End Select
    End Sub

    ''' <summary>
    ''' Channel general scour for cohesive soil. A is clamped to 1–1.2 and IL from d30 to 0.16–1.19.
    ''' Then hp = (A*Q2*(d15/d17)^(5/3)/(μ*d16*0.33/IL))^0.625 and V = (0.33/IL)*hp^0.6. Results go
    ''' to F3 and J4.
    ''' </summary>
    Public Sub 一般冲刷粘河槽()
        Dim yes_no As Boolean = True
        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()

        Dim mb() As Single, ylycpj() As Single
        Dim FlagKbkNumber As Integer
        Dim i As Short
        Dim beta1, b1, bc, h2_1, hcavg, hmc, hpjs64_2, IL, bb, beta, QB1, QJ, lb1, h1, jpg As Single
        Dim caodibo As String
        Dim HL As String
        Dim ylycbz As String

        caodibo = mysheet.Range("b7").Text
        HL = mysheet.Range("d5").Text
        ylycbz = mysheet.Range("d14").Text
        b1 = mysheet.Range("d3").Text
        h2_1 = mysheet.Range("d4").Text
        QJ = mysheet.Range("d6").Text
        h1 = mysheet.Range("d7").Text
        lb1 = mysheet.Range("d8").Text
        jpg = mysheet.Range("d12").Text
        If ylycbz <> "要考虑" Then
            bb = mysheet.Range("d13").Text
        End If
        hmc = mysheet.Range("d15").Text
        bc = mysheet.Range("d16").Text
        hcavg = mysheet.Range("d17").Text
        IL = mysheet.Range("d30").Text
        If damaoB = True Then
            mystream.Write("******************************" & vbNewLine)
            mystream.Write("*******计算一般冲刷*******" & vbNewLine)
            mystream.Write("-------计算单宽流量集中系数A-----------" & vbNewLine)
        End If

        ' Unlike the non-cohesive routines, b7 is not consulted and A is clamped on both sides.
        ' For example, B=400 and H=2 give 1.41, which is cut to 1.2.
        beta1 = (Math.Sqrt(b1) / h2_1) ^ 0.15
        Dim vc As Double
        If beta1 < 1 Then
            beta1 = 1
            If damaoB = True Then
                mystream.Write("A<1,取A=1" & vbNewLine)
            End If
        ElseIf beta1 > 1.2 Then
            beta1 = 1.2
            If damaoB = True Then
                mystream.Write("A>1.2,取A=1.2" & vbNewLine)
            End If
        Else
            If damaoB = True Then
                mystream.Write("A=" & beta1 & vbNewLine)
            End If
        End If

        Select Case HL
            Case "能"
                mystream.Write("建桥后桥下河槽能扩宽至全桥" & vbNewLine)
                QB1 = lb1
                If damaoB = True Then
                    mystream.Write("河槽部分通过的设计流量为：" & QB1 & vbNewLine)
                End If
            Case "不能"
                QB1 = QJ * lb1 / (QJ + h1)
                If damaoB = True Then
                    mystream.Write("河槽部分通过的设计流量为：" & QB1 & vbNewLine)
                End If

        End Select
        mystream.Write("-------------计算桥墩水流恻向压缩系数μ：----------------" & vbNewLine)
        If jpg > 4 Then
            jpg = 4
        End If
        Select Case ylycbz

            Case "要考虑"
                If damaoB = True Then
                    mystream.Write("要考虑桥梁不等跨对μ的影响" & vbNewLine)
                End If
                FlagKbkNumber = InputBox("该桥共几跨：", "输入桥跨数")
                If damaoB = True Then
                    mystream.Write("桥共" & FlagKbkNumber & "跨" & vbNewLine)
                End If
                If FlagKbkNumber > 0 Then
                    ReDim mb(FlagKbkNumber - 1)
                End If
                If FlagKbkNumber > 0 Then
                    ReDim ylycpj(FlagKbkNumber - 1)
                End If
                beta = 0
                For i = 0 To UBound(mb)
                    mb(i) = InputBox("输入第" & i + 1 & "跨长度：（米）", "输入桥跨长")
                    If damaoB = True Then
                        mystream.Write("桥第" & i + 1 & "跨长：" & mb(i) & "米" & vbNewLine)
                    End If
                    bb = mb(i)
                    If bb < 10 Then
                        bb = 10
                    End If
                    If bb > 50 Then
                        bb = 50
                    End If
                    If jpg < 1 Then
                        ylycpj(i) = 1
                    Else
                        ylycpj(i) = 1 - 0.375 * jpg / bb
                    End If
                    If damaoB = True Then
                        mystream.Write("桥第" & i + 1 & "跨μ为：" & ylycpj(i) & vbNewLine)
                    End If
                    beta = beta + ylycpj(i)
                Next
                beta = beta / FlagKbkNumber
                If damaoB = True Then
                    mystream.Write("平均μ为：" & beta & vbNewLine)
                End If

            Case "不考虑"
                mystream.Write("不考虑桥梁不等跨对μ的影响" & vbNewLine)
                If bb < 10 Then
                    bb = 10
                End If
                If bb > 50 Then
                    bb = 50
                End If
                If jpg < 1 Then
                    beta = 1
                Else
                    beta = 1 - 0.375 * jpg / bb
                End If
                If damaoB = True Then
                    mystream.Write("μ为：" & beta & vbNewLine)
                End If

        End Select

        ' For example, IL 0.1 becomes 0.16 and 1.5 becomes 1.19. Both hp and V use the clamped
        ' value.
        If IL < 0.16 Then
            IL = 0.16
            If damaoB = True Then
                mystream.Write("IL<0.16,取IL=0.16" & vbNewLine)
            End If
        ElseIf IL > 1.19 Then
            IL = 1.19
            If damaoB = True Then
                mystream.Write("IL>1.19,取IL=1.19" & vbNewLine)
            End If
        Else
            If damaoB = True Then
                mystream.Write("IL=" & IL & vbNewLine)
            End If
        End If

        ' Dividing by 0.33 and then by 1/IL equals dividing by 0.33/IL. For example, IL=0.5 makes
        ' that factor 0.66, and the next line gives V = 0.66*hp^0.6.
        hpjs64_2 = (beta1 * QB1 * (hmc / hcavg) ^ (5 / 3) / beta / bc / 0.33 / (1 / IL)) ^ 0.625
        vc = 0.33 / IL * hpjs64_2 ^ 0.6
        If damaoB = True Then
            mystream.Write("计算河槽部分：一般冲刷为：" & hpjs64_2 & vbNewLine)
            mystream.Write("粘性土河槽一般冲刷后墩前行近流速:V=" & vc & "(m/s)" & vbNewLine)
        End If
        mystream.Write("******************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        ' Row 4 of I/J and row 3 of E/F are this routine's slots. 类型10 and 桥墩局部冲刷粘 read F3 and J4
        ' when b15 is 是.
        mysheet.Cells(4, 9) = "粘性土河槽一般冲刷后墩前行近流速:V="
        mysheet.Cells(4, 10) = vc
        mysheet.Cells(3, 5) = "粘性土河槽hp"
        mysheet.Cells(3, 6) = hpjs64_2
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB

            Case True

            Case yes_no
            Case Else
                MsgBox("计算河槽部分：一般冲刷为：" & hpjs64_2 & vbNewLine)
                kkFile()
        End Select
    End Sub

    ''' <summary>
    ''' Floodplain general scour for cohesive soil. Q1 is formed as in the non-cohesive floodplain
    ''' routine, and IL is clamped to 0.16–1.19. Then hp =
    ''' (Q1*(d25/d28)^(5/3)/(μ*d27*0.33/IL))^(6/7) and V = (0.33/IL)*hp^(1/6). Depth goes to F4 and
    ''' velocity to J5.
    ''' </summary>
    Public Sub 一般冲刷粘河滩()
        Dim yes_no As Boolean = True
        damaoli()
        mystream = New StreamWriter(myfile, True)
        openExcelFile()

        Dim mb() As Single, ylycpj() As Single
        Dim FlagKbkNumber As Integer
        Dim i As Short
        Dim b1, bt1, h2_1, hmc, hmt, hpjs64_2, htq, IL, bb, beta, QJ, lb1, Q1, h1, jpg As Single
        Dim caodibo As String
        Dim HL As String
        Dim ylycbz As String

        caodibo = mysheet.Range("b7").Text
        HL = mysheet.Range("d5").Text
        ylycbz = mysheet.Range("d14").Text
        b1 = mysheet.Range("d3").Text
        h2_1 = mysheet.Range("d4").Text
        QJ = mysheet.Range("d6").Text
        h1 = mysheet.Range("d7").Text
        lb1 = mysheet.Range("d8").Text
        jpg = mysheet.Range("d12").Text
        If ylycbz <> "要考虑" Then
            bb = mysheet.Range("d13").Text
        End If
        hmc = mysheet.Range("d15").Text
        hmt = mysheet.Range("d25").Text
        bt1 = mysheet.Range("d27").Text
        htq = mysheet.Range("d28").Text
        IL = mysheet.Range("d30").Text

        mystream.Write("******************************" & vbNewLine)
        mystream.Write("***********计算河滩一般冲刷**************" & vbNewLine)

        Q1 = h1 / (QJ + h1) * lb1
        If damaoB = True Then

            mystream.Write("河滩部分通过的设计流量为：" & Q1 & vbNewLine)
        End If
        mystream.Write("------------计算桥墩水流恻向压缩系数μ：-------------" & vbNewLine)
        If jpg > 4 Then
            jpg = 4
        End If
        Dim vc As Double
        Select Case ylycbz

            Case "要考虑"
                If damaoB = True Then
                    mystream.Write("要考虑桥梁不等跨对μ的影响" & vbNewLine)
                End If
                FlagKbkNumber = InputBox("该桥共几跨：", "输入桥跨数")
                If damaoB = True Then
                    mystream.Write("桥共" & FlagKbkNumber & "跨" & vbNewLine)
                End If
                If FlagKbkNumber > 0 Then
                    ReDim mb(FlagKbkNumber - 1)
                End If
                If FlagKbkNumber > 0 Then
                    ReDim ylycpj(FlagKbkNumber - 1)
                End If
                beta = 0
                For i = 0 To UBound(mb)
                    mb(i) = InputBox("输入第" & i + 1 & "跨长度：（米）", "输入桥跨长")
                    If damaoB = True Then
                        mystream.Write("桥第" & i + 1 & "跨长：" & mb(i) & "米" & vbNewLine)
                    End If
                    bb = mb(i)
                    If bb < 10 Then
                        bb = 10
                    End If
                    If bb > 50 Then
                        bb = 50
                    End If
                    If jpg < 1 Then
                        ylycpj(i) = 1
                    Else
                        ylycpj(i) = 1 - 0.375 * jpg / bb
                    End If
                    If damaoB = True Then
                        mystream.Write("桥第" & i + 1 & "跨μ为：" & ylycpj(i) & vbNewLine)
                    End If
                    beta = beta + ylycpj(i)
                Next
                beta = beta / FlagKbkNumber
                If damaoB = True Then
                    mystream.Write("平均μ为：" & beta & vbNewLine)
                End If

            Case "不考虑"
                mystream.Write("不考虑桥梁不等跨对μ的影响" & vbNewLine)
                If bb < 10 Then
                    bb = 10
                End If
                If bb > 50 Then
                    bb = 50
                End If
                If jpg < 1 Then
                    beta = 1
                Else
                    beta = 1 - 0.375 * jpg / bb
                End If
                If damaoB = True Then
                    mystream.Write("μ为：" & beta & vbNewLine)
                End If

        End Select

        If IL < 0.16 Then
            IL = 0.16
            If damaoB = True Then
                mystream.Write("IL<0.16,取IL=0.16" & vbNewLine)
            End If
        ElseIf IL > 1.19 Then
            IL = 1.19
            If damaoB = True Then
                mystream.Write("IL>1.19,取IL=1.19" & vbNewLine)
            End If
        Else
            If damaoB = True Then
                mystream.Write("IL=" & IL & vbNewLine)
            End If
        End If

        ' The exponent 6/7 here differs from the channel's 0.625, and the next line uses hp^(1/6).
        ' For example, a bracket of 128 gives hp = 128^(6/7) = 64.
        hpjs64_2 = (Q1 * (hmt / htq) ^ (5 / 3) / beta / bt1 / 0.33 / (1 / IL)) ^ (6 / 7)
        vc = 0.33 / IL * hpjs64_2 ^ (1 / 6)
        If damaoB = True Then
            mystream.Write("计算河滩部分：一般冲刷为：" & hpjs64_2 & vbNewLine)
            mystream.Write("粘性土河滩一般冲刷后墩前行近流速V=" & vc & "(m/s)" & vbNewLine)
        End If

        mystream.Write("****************************************" & vbNewLine)
        mystream.Write("" & vbNewLine)
        mystream.Write("" & vbNewLine)
        ' J5 is read only by the 粘性土 floodplain blocks of 类型10 and 桥墩局部冲刷粘, while the depth in F4
        ' is shared with the non-cohesive floodplain routine.
        mysheet.Cells(5, 9) = "粘性土河滩一般冲刷后墩前行近流速V="
        mysheet.Cells(5, 10) = vc
        mysheet.Cells(4, 5) = "粘性土河滩hp"
        mysheet.Cells(4, 6) = hpjs64_2
        closeExcelFile()
        mystream.Close()
        damaoli()
        Select Case damaoB

            Case True

            Case yes_no
            Case Else
                MsgBox("计算河滩部分：一般冲刷为：" & hpjs64_2 & vbNewLine)
                kkFile()

        End Select
    End Sub

End Module
