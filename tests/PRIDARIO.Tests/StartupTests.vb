Imports System.Windows.Forms

Public Class StartupTests

    ''' <summary>
    ''' Reads the single misc row through a new adapter and data set on each call, so every read
    ''' sees what the program has saved to the current test's database copy rather than an earlier
    ''' copy of the row.
    ''' </summary>
    Friend Shared Function Misc() As edbDataSet.miscRow
        Dim ds As New edbDataSet()
        Call New miscTableAdapter().Fill(ds.misc)
        Return ds.misc(0)
    End Function

    ''' <summary>Stores the licence state that a start reads.</summary>
    Friend Shared Sub SetMisc(agreeeula As Byte, installdate As Date, regcode As String)
        ' Fills and updates through the same adapter so that Update writes back the changed row 0.
        ' Tests call this after NewRun, so it edits the fresh copy before the start form reads it.
        Dim adapter As New miscTableAdapter()
        Dim ds As New edbDataSet()
        adapter.Fill(ds.misc)
        ds.misc(0).agreeeula = agreeeula
        ds.misc(0).installdate = installdate
        ds.misc(0).regcode = regcode
        adapter.Update(ds)
    End Sub

    ''' <summary>
    ''' This is the default instance, which NewRun clears, so each test gets a new form on first
    ''' read; read it only inside Run.
    ''' </summary>
    Private Shared ReadOnly Property Startup As frmStartup
        Get
            Return PRIDARIO.My.MyProject.Forms.frmStartup
        End Get
    End Property

    <Fact>
    Public Sub FirstRunAcceptStartsTheTrial()
        ' Answers are queued before Run because the EULA opens modally inside Show, and the poll
        ' timer answers dialogs in queue order.
        NewRun()
        Answer(Sub(f)
                   Dim eula = DirectCast(f, frmEula)
                   Assert.False(eula.btnAccept.Enabled)
                   eula.cbAgree.Checked = True
                   eula.btnAccept.PerformClick()
               End Sub)
        Run(Sub() Startup.Show())
        Assert.Contains("End User License Agreement", Dialogs(0))
        Assert.Equal(CByte(1), Misc().agreeeula)
        ' Install time is set during Show, so it is compared with Now within a five-minute window
        ' rather than exactly.
        Assert.True(Math.Abs((Misc().installdate - Now).TotalMinutes) < 5)
        Run(Sub()
                Assert.True(Startup.Visible)
                Assert.Equal("Try it out!", Startup.btnEvaluate.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FirstRunDeclineClosesAndStoresNothing()
        NewRun()
        Answer(Sub(f) DirectCast(f, frmEula).btnDecline.PerformClick())
        Run(Sub() Startup.Show())
        Assert.Equal(CByte(0), Misc().agreeeula)
        Assert.Equal(New Date(2000, 1, 1), Misc().installdate)
        ' After a decline no form is left visible, so the program has closed.
        Run(Sub() Assert.Empty(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible)))
    End Sub

    <Fact>
    Public Sub StartInsideTheTrialOpensTheLeadManager()
        NewRun()
        SetMisc(1, Now.AddDays(-2), "00000-00000-00000-00000-00000")
        ' Two days after install, the start form must show 12 days left.
        Answer(DialogResult.OK) ' no job leads yet
        Run(Sub()
                Startup.Show()
                Assert.Contains("(12 Days Remaining)", Startup.Text)
                Startup.btnEvaluate.PerformClick()
            End Sub)
        Assert.Contains("No Job Leads to Manage", Dialogs(0))
        Run(Sub()
                Assert.True(PRIDARIO.My.MyProject.Forms.frmLead_Manager.Visible)
                Assert.True(PRIDARIO.My.MyProject.Forms.frmLead_Manager.Timer1.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ForeignRegistrationCodeClosesTheProgram()
        NewRun()
        SetMisc(1, Now, "12345-12345-12345-12345-12345")
        Answer(DialogResult.OK)
        Run(Sub() Startup.Show())
        Assert.Contains("Invalid Activation Code", Dialogs(0))
        Run(Sub() Assert.Empty(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible)))
    End Sub

    <Fact>
    Public Sub ExpiredTrialActivationRefusesEmptyAndWrongCodes()
        NewRun()
        SetMisc(1, Now.AddDays(-20), "00000-00000-00000-00000-00000")
        ' Posts the typing and click with BeginInvoke so they run from the message loop after the
        ' poll tick that answers the dialog returns.
        Dim enter = Sub(code As String)
                        Dim activate = PRIDARIO.My.MyProject.Forms.frmActivate
                        activate.BeginInvoke(CType(Sub()
                                                       activate.tbActivationCode.Text = code
                                                       activate.btnActivate.PerformClick()
                                                   End Sub, MethodInvoker))
                    End Sub
        ' Queue order: the first answer is for the activation form, the second for the message
        ' refusing the empty code, and the third for the message refusing the wrong code, which
        ' then cancels activation.
        Answer(Sub(f) enter(""))
        Answer(Sub(f)
                   f.DialogResult = DialogResult.OK
                   enter("11111-22222-33333-44444-55555")
               End Sub)
        Answer(Sub(f)
                   f.DialogResult = DialogResult.OK
                   Dim activate = PRIDARIO.My.MyProject.Forms.frmActivate
                   activate.BeginInvoke(CType(Sub() activate.btnCancel.PerformClick(), MethodInvoker))
               End Sub)
        Run(Sub()
                Startup.Show()
                Assert.Contains("Trial Period Expired", Startup.Text)
                Assert.Equal("Activate", Startup.btnEvaluate.Text)
                Startup.btnEvaluate.PerformClick()
            End Sub)
        ' Exactly two refusals: one for the empty code and one for the wrong code.
        Assert.Equal(2, Dialogs.FindAll(Function(t) t.Contains("Invalid Activation Code")).Count)
        ' A refused code leaves the stored regcode unchanged.
        Assert.Equal("00000-00000-00000-00000-00000", Misc().regcode)
        Run(Sub() Assert.True(PRIDARIO.My.MyProject.Forms.frmLead_Manager.Visible = False))
    End Sub
End Class
