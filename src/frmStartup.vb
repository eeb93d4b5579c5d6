''' <summary>
''' Startup form that decides, from the first row of the misc table, whether to show the EULA, run
''' the 15-day trial, or check a stored registration code with authKey before opening
''' frmLead_Manager. Load reads the table, sets the trial state and button captions, and may open
''' the main form or close itself at once. btnEvaluate then either opens the main form while the
''' trial lasts, or shows frmActivate and rechecks the code. strAppVersion serves both as the window
''' title and as the name that authKey sums, so the text appended to it during an active trial
''' changes what authKey would compute.
''' </summary>
Public Class frmStartup
    Public blnTrialPeriodActive As Boolean = False  'if the trial period is active
    Public strAppVersion As String = "Job Lead Organizer" 'the name/version of the application
    Public strCompanyName As String = "BRIDEDOR Software"       'the name of the company
    ''' <summary>
    ''' Whole days left in the trial, set only in Load's demo branch and shown in the title.
    ''' </summary>
    Private daysremaining As Integer = 0

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnEvaluate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvaluate.Click
        If blnTrialPeriodActive = True Then 'if the trial period has not yet expired
            frmLead_Manager.blnMaintenance = False
            frmLead_Manager.Timer1.Enabled = True
            frmLead_Manager.Show()
            Me.Close()
        Else 'if the trial period has expired since the last time the application was opened
            frmActivate.ShowDialog()

            Dim strRegCode As String 'Registration Code
            'retrieve the regcode from the database
            strRegCode = frmLead_Manager.EdbDataSet.misc(0).regcode

            If authKey(strRegCode, strAppVersion) = True Then
                frmLead_Manager.blnMaintenance = False
                frmLead_Manager.Timer1.Enabled = True
                frmLead_Manager.Show()
                Me.Close()
            End If
        End If

    End Sub

    Private Sub frmStartup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps the main form's timer off until one of the branches below shows that form.
        frmLead_Manager.Timer1.Enabled = False
        ' The table must be filled here, because every later read of misc(0) depends on it.
        frmLead_Manager.MiscTableAdapter.Fill(frmLead_Manager.EdbDataSet.misc)
        Me.Text = strAppVersion

        Dim strRegCode As String = "" 'Registration Code
        'this variable holds information which determines
        '   what the application will do on startup

        'retrieve the regcode from the database
        strRegCode = frmLead_Manager.EdbDataSet.misc(0).regcode

        Dim dateTrialStarted As Date
        Dim response As Integer

        If frmLead_Manager.EdbDataSet.misc(0).agreeeula = 1 Then
            If (strRegCode = "00000-00000-00000-00000-00000") = True Then 'if the application is in "DemoMode"
                dateTrialStarted = frmLead_Manager.EdbDataSet.misc(0).installdate
                ' The trial runs for 15 days counted from installdate, which the EULA branch below
                ' stores.
                If (DateAdd(DateInterval.Day, 15, dateTrialStarted) > Now.Date) = True Then
                    daysremaining = DateDiff(DateInterval.Day, Now, DateAdd(DateInterval.Day, 15, dateTrialStarted))
                    ' Clamps the count so a count at or below zero, which DateDiff can give on the
                    ' last day because Now carries a time of day, never shows as negative.
                    If daysremaining <= 0 Then
                        daysremaining = 0
                    End If
                    blnTrialPeriodActive = True
                Else
                    blnTrialPeriodActive = False
                End If

                If blnTrialPeriodActive = True Then 'if the trial period has not yet expired
                    btnEvaluate.Text = "Try it out!"
                    strAppVersion = strAppVersion _
                    & " - Trial Version (" & daysremaining & " Days Remaining)"
                    Me.Text = strAppVersion
                    frmLead_Manager.mnuHelpActivate.Visible = True
                    frmLead_Manager.mnuHelpPurchase.Visible = True
                Else
                    Me.Text = strAppVersion _
                    & " - Trial Period Expired"
                    btnEvaluate.Text = "Activate"
                End If
                ' Set in both trial cases; in the expired case strAppVersion still holds only the
                ' base name.
                frmLead_Manager.strWindowTitle = strAppVersion

            Else
                ' Any stored code other than the demo value must pass authKey, or startup ends
                ' with an error message.
                If authKey(strRegCode, strAppVersion) = False Then
                    MessageBox.Show("This installation is not authorized.", _
                    strAppVersion & " - Invalid Activation Code", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                Else
                    frmLead_Manager.strWindowTitle = strAppVersion
                    'reset these two fields
                    frmLead_Manager.blnMaintenance = False
                    frmLead_Manager.Timer1.Enabled = True
                    frmLead_Manager.Show()
                    Me.Close()
                End If
            End If

        Else
            response = 7
            ' ShowDialog returns a DialogResult; 6 is DialogResult.Yes, which is the only result
            ' that starts the trial.
            response = frmEula.ShowDialog()
            If response = 6 Then
                strAppVersion = strAppVersion & " - Trial Version (14 Days Remaining)"
                frmLead_Manager.strWindowTitle = strAppVersion
                frmLead_Manager.EdbDataSet.misc(0).installdate = Now
                frmLead_Manager.EdbDataSet.misc(0).username = My.User.Name
                frmLead_Manager.MiscTableAdapter.Update(frmLead_Manager.EdbDataSet)
                blnTrialPeriodActive = True
                btnEvaluate.Text = "Try it out!"
                frmLead_Manager.mnuHelpActivate.Visible = True
                frmLead_Manager.mnuHelpPurchase.Visible = True
                frmLead_Manager.strWindowTitle = strAppVersion
                Me.Text = strAppVersion
            Else
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' True when the upper-cased character's code is below 77, that is for A through L and also for
    ''' digits, spaces and punctuation. For example, "J" gives 74-65=9, which is True, and "o"
    ''' becomes "O", giving 14, which is False.
    ''' </summary>
    Private Function getPlusMinus(ByVal chrr) As Boolean
        chrr = UCase(chrr)
        If Asc(chrr) - 65 < 12 Then
            getPlusMinus = True
        Else
            getPlusMinus = False
        End If
    End Function

    Public Function authKey(ByVal key As String, ByVal appName As String) As Boolean
        Dim keyMD5 As Long
        Dim i As Integer
        Dim keyUser As Long
        Dim keyLong() As String
        Dim keyTemp As String
        Dim checkValid As Boolean = False

        ' A key with fewer than five dash-separated groups makes keyLong(4) fail, and execution
        ' jumps to vlderror with checkValid still False.
        On Error GoTo vlderror

        key = UCase(key)

        ' keyMD5 is the plain sum of the character codes of appName.
        For i = 1 To (Len(appName) - 0)
            keyMD5 = keyMD5 + Val(Asc(Mid(appName, i, 1)))
        Next

        keyLong = Split(key, "-")
        ' Blanks the fifth group, so only the first four groups and their dashes, including the
        ' trailing one, feed the checksum.
        keyLong(4) = ""
        keyTemp = Join(keyLong, "-")

        For i = 1 To (Len(keyTemp) - 0)
            ' While i is below the length of appName, the sign of each key character's code is
            ' chosen by getPlusMinus on the matching appName character. After that, even positions
            ' subtract and odd positions add.
            If i < Len(appName) Then
                If Not getPlusMinus(Mid(appName, i, 1)) Then
                    keyUser = keyUser + Val(Asc(Mid(keyTemp, i, 1)))
                Else
                    keyUser = keyUser - Val(Asc(Mid(keyTemp, i, 1)))
                End If
            Else
                If Int(i / 2) = i / 2 Then
                    keyUser = keyUser - Val(Asc(Mid(keyTemp, i, 1)))
                Else
                    keyUser = keyUser + Val(Asc(Mid(keyTemp, i, 1)))
                End If
            End If
        Next

        If keyUser < 0 Then keyUser = -keyUser

        keyLong = Split(key, "-")

        If keyUser = (Val(keyLong(4)) / keyMD5) Then
            checkValid = True
        Else
            checkValid = False
        End If

        ' The key is accepted only when its fifth group equals the first five characters of
        ' keyMD5*keyUser followed by "BR549". The suffix pads products that are shorter than five
        ' digits.
        If Mid((keyMD5 * keyUser) _
        & "BR549", 1, 5) = keyLong(4) Then
            Return True
        Else
            Return False
        End If

vlderror:

        Return checkValid
    End Function

    Private Sub btnPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchase.Click
        ' The caption that Load set tells which activation route applies to the current state.
        If btnEvaluate.Text = "Try it out!" Then
            MessageBox.Show("After you have received your activation code, click the ""Try it out!"" button." _
            & vbCrLf & vbCrLf & "Then click on ""Help"", ""Activate"", " & vbCrLf & "and enter your activation code in the activation window.", _
            strAppVersion & " - Activation Instructions", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("After you have received your activation code, click on the ""Activate"" button " _
            & vbCrLf & vbCrLf & "Then enter your activation code in the activation window.", _
            strAppVersion & " - Activation Instructions", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If


        Dim strURL As String = "http://www.softwarevendor.example/BRIDEDOR-Software/job-lead-organizer.htm"
        OpenWithSystem(strURL)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim strURL As String = "http://www.softwarevendor.example/BRIDEDOR-Software/job-lead-organizer.htm"
        OpenWithSystem(strURL)
    End Sub

End Class
