''' <summary>
''' Runs test steps on one thread that owns every form, as the program's own thread does, and answers
''' the modal windows a step opens: message boxes are read and closed, input boxes and file dialogs
''' take the next queued answer.
''' </summary>
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New Queue(Of String)
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly ready As New Object

    Sub New()
        Dim thread As New Thread(AddressOf RunSteps)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
    End Sub

    Private Sub RunSteps()
        For Each item As Action In work.GetConsumingEnumerable()
            item()
        Next
    End Sub

    ''' <summary>Runs a step on the form thread, answering its modal windows; returns the messages it showed.</summary>
    Public Function Run(ByVal stepAction As Action, ByVal ParamArray answersGiven() As String) As List(Of String)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim(False)
        work.Add(Sub()
                     Messages.Clear()
                     Answers.Clear()
                     For Each answer As String In answersGiven
                         Answers.Enqueue(answer)
                     Next
                     Dim timer As New System.Windows.Forms.Timer
                     timer.Interval = 50
                     AddHandler timer.Tick, AddressOf Answer
                     timer.Start()
                     Try
                         If 冲刷计算主模块.anzPath Is Nothing Then 冲刷计算主模块.anzPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
                         stepAction()
                         Application.DoEvents()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         timer.Stop()
                         timer.Dispose()
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Throw New Exception("step failed: " & failure.ToString(), failure)
        Return New List(Of String)(Messages)
    End Function

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        Dim forms As New List(Of Form)
        For Each open As Form In Application.OpenForms
            forms.Add(open)
        Next
        For Each open As Form In forms
            If Not open.Visible Then Continue For
            Dim type As Type = open.GetType()
            If type.Name = "MessageBoxForm" Then
                Messages.Add(CStr(type.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)))
                open.Close()
            ElseIf type.Name = "DialogForm" Then
                Dim dialog As Object = type.GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)
                Dim fileDialogType As Type = GetType(FileDialog)
                Dim combo As ComboBox = fileDialogType.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                If Answers.Count = 0 Then
                    fileDialogType.GetMethod("OnClickCancelButton", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dialog, New Object() {Nothing, EventArgs.Empty})
                Else
                    combo.Text = Answers.Dequeue()
                    fileDialogType.GetMethod("OnClickOpenSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dialog, New Object() {Nothing, EventArgs.Empty})
                End If
            ElseIf type Is GetType(Form) Then
                For Each control As Control In open.Controls
                    If TypeOf control Is TextBox Then control.Text = Answers.Dequeue()
                Next
                open.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a picture box.</summary>
    Public Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the form thread's timers run for a while, as time passes for a user.</summary>
    Public Sub Wait(ByVal milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub
End Module
