Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' Runs test steps on one WinForms thread, as the program runs, and answers the modal dialogs
''' (message boxes and ShowDialog forms) that the steps open, in the order they are queued.
''' </summary>
Module Ui
    Private host As Control
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly answered As New List(Of Form)
    ''' <summary>The captions of the dialogs answered so far, and of any that no answer was queued for.</summary>
    Public ReadOnly Dialogs As New List(Of String)
    Public ReadOnly Unexpected As New List(Of String)
    Private ReadOnly errors As New List(Of Exception)

    Private Sub Start()
        If host IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim thread As New Thread(
            Sub()
                host = New Control()
                Dim handle = host.Handle
                Dim poll As New System.Windows.Forms.Timer() With {.Interval = 50}
                AddHandler poll.Tick, AddressOf AnswerOpenDialog
                AddHandler Application.ThreadException, Sub(s, e) errors.Add(e.Exception)
                poll.Start()
                ready.Set()
                Application.Run()
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
    End Sub

    Private Sub AnswerOpenDialog(sender As Object, e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.Modal AndAlso form.Visible AndAlso Not answered.Contains(form) Then
                answered.Add(form)
                ' A modal form is hidden, not disposed, when it closes, so it may be shown again.
                AddHandler form.FormClosed, Sub(closed, args) answered.Remove(DirectCast(closed, Form))
                Dialogs.Add(form.Text)
                If answers.Count > 0 Then
                    answers.Dequeue()(form)
                Else
                    Unexpected.Add(form.Text)
                    form.DialogResult = DialogResult.Cancel
                End If
            End If
        Next
    End Sub

    ''' <summary>Queues the answer to the next dialog: a button's result, or steps on the form.</summary>
    Sub Answer(result As DialogResult)
        answers.Enqueue(Sub(f) f.DialogResult = result)
    End Sub

    Sub Answer(steps As Action(Of Form))
        answers.Enqueue(steps)
    End Sub

    ''' <summary>Queues the answer to a file dialog: types the path and clicks Open or Save.</summary>
    Sub AnswerFile(path As String)
        answers.Enqueue(Sub(f)
                            Dim all As New List(Of Control)
                            Dim pending As New Queue(Of Control)
                            pending.Enqueue(f)
                            While pending.Count > 0
                                Dim control = pending.Dequeue()
                                all.Add(control)
                                For Each child As Control In control.Controls
                                    pending.Enqueue(child)
                                Next
                            End While
                            all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                            all.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                        End Sub)
    End Sub

    ''' <summary>Runs the steps on the WinForms thread, fails on an error or an unanswered dialog.</summary>
    Sub Run(steps As Action)
        Start()
        Dim failure As Exception = Nothing
        Dim done = host.BeginInvoke(CType(Sub()
                                              Try
                                                  steps()
                                                  Application.DoEvents()
                                              Catch ex As Exception
                                                  failure = ex
                                              End Try
                                          End Sub, MethodInvoker))
        If Not done.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(60)) Then
            Dim stack As String = "(the WinForms thread does not answer)"
            Dim where = host.BeginInvoke(CType(Sub() stack = Environment.StackTrace, MethodInvoker))
            where.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(5))
            Throw New TimeoutException("The UI steps did not finish; dialogs: " & String.Join(", ", Dialogs) & vbLf & String.Join(vbLf, errors) & vbLf & stack)
        End If
        If failure Is Nothing AndAlso errors.Count > 0 Then failure = errors(0)
        errors.Clear()
        If failure IsNot Nothing Then Throw New Exception("UI step failed", failure)
        Assert.Empty(Unexpected)
        Assert.Empty(answers)
    End Sub

    ''' <summary>The Lead Manager's default instance; read it on the WinForms thread.</summary>
    ReadOnly Property Manager As frmLead_Manager
        Get
            Return PRIDARIO.My.MyProject.Forms.frmLead_Manager
        End Get
    End Property

    ''' <summary>A new program run: fresh edb.sdf, no open forms, no default form instances.</summary>
    Sub NewRun()
        FreshCopy()
        answers.Clear()
        errors.Clear()
        Unexpected.Clear()
        Run(Sub()
                For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    form.Dispose()
                Next
                Dim forms = PRIDARIO.My.MyProject.Forms
                For Each formProperty In forms.GetType().GetProperties()
                    If GetType(Form).IsAssignableFrom(formProperty.PropertyType) Then formProperty.SetValue(forms, Nothing, Nothing)
                Next
            End Sub)
        answered.Clear()
        Dialogs.Clear()
    End Sub
End Module
