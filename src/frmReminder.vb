Public Class frmReminder

    Public intReminderID As Integer = 0
    Dim datNewReminderDate As Date
    Dim intNewCalremindnum As Integer
    Dim intNewCalremindtnumtype As Integer
    Dim blnAcknowledge As Boolean = False

    Sub PlayAudio()
        If frmLead_Manager.blnAudibleReminders = True Then
            ' WaitToComplete blocks Load until the sound has finished.
            My.Computer.Audio.Play(My.Resources.ECHOBEL2, AudioPlayMode.WaitToComplete)
        End If
    End Sub


    ''' <summary>
    ''' Closing is cancelled until a button handler sets blnAcknowledge, so it must be set before
    ''' Me.Close.
    ''' </summary>
    Private Sub frmReminder_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If blnAcknowledge = False Then
            MessageBox.Show("You must click either ""Snooze"" or ""Dismiss"" to close this window.", frmLead_Manager.strWindowTitle & " - Reminder Close", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            e.Cancel = True
        End If
    End Sub

    Private Sub frmReminder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = frmLead_Manager.strWindowTitle & " - Calendar Reminder"
        ' Overwrites any intReminderID set before the form is shown.
        intReminderID = frmLead_Manager.intReminderNotifyID
        lblDueDate.Text = frmLead_Manager.datReminderNotifyDate
        lblEntryTitle.Text = frmLead_Manager.strReminderNotifyTitle
        tbDetails.Text = frmLead_Manager.strReminderNotifyDetails

        ' Only show job lead link if it is not empty
        If frmLead_Manager.strLeadLink = "" Then
            lblLeadLink.Visible = False
            lblJobLead.Visible = False
        Else
            lblLeadLink.Visible = True
            lblJobLead.Visible = True
            lblJobLead.Text = frmLead_Manager.strLeadLink
        End If


        ' Set default for combo box
        ComboBox1.Text = "Snooze for 5 minutes"

        ' Default New Reminder options to Five Minutes
        intNewCalremindnum = 5 ' Number of intervals to snooze 
        ' Must agree with the ComboBox1 default text above, otherwise the shown choice and the
        ' applied snooze differ.
        intNewCalremindtnumtype = 2 ' Type of snooze interval (0 = day; 1 = hour; 2 = minute)

        PlayAudio()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Matches on the displayed text, so these strings must equal the designer items exactly.
        ' Unmatched text keeps the previous interval.
        Select Case ComboBox1.Text

            Case "Snooze for 5 minutes"
                intNewCalremindnum = 5
                intNewCalremindtnumtype = 2

            Case "Snooze for 10 minutes"
                intNewCalremindnum = 10
                intNewCalremindtnumtype = 2

            Case "Snooze for 15 minutes"
                intNewCalremindnum = 15
                intNewCalremindtnumtype = 2

            Case "Snooze for 1 hour"
                intNewCalremindnum = 1
                intNewCalremindtnumtype = 1

            Case "Snooze for 1 day"
                intNewCalremindnum = 1
                intNewCalremindtnumtype = 0

        End Select

    End Sub

    Private Sub btnSnooze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnooze.Click
        ' Find returns -1 when no row has this calid, so the reminder must still exist in the
        ' calendar table.
        Dim Index As Integer = frmLead_Manager.CalendarBindingSource.Find("calid", intReminderID)

        ' Setup reminder options - SNOOZE
        frmLead_Manager.EdbDataSet.calendar(Index).calremind = 1

        ' Codes match the ones set in ComboBox1_SelectedIndexChanged; any other code leaves
        ' caldateremind unchanged.
        Select Case intNewCalremindtnumtype
            Case 2
                frmLead_Manager.EdbDataSet.calendar(Index).caldateremind = FixDateFormat(DateAdd(DateInterval.Minute, intNewCalremindnum, Now))
            Case 1
                frmLead_Manager.EdbDataSet.calendar(Index).caldateremind = FixDateFormat(DateAdd(DateInterval.Hour, intNewCalremindnum, Now))
            Case 0
                frmLead_Manager.EdbDataSet.calendar(Index).caldateremind = FixDateFormat(DateAdd(DateInterval.Day, intNewCalremindnum, Now))
        End Select


        ' Prepend the caption with the string "(Snoozing) " if it isn't there already
        If Strings.Left(frmLead_Manager.EdbDataSet.calendar(Index).caltitle, 11) <> "(Snoozing) " Then
            frmLead_Manager.EdbDataSet.calendar(Index).caltitle = "(Snoozing) " & frmLead_Manager.EdbDataSet.calendar(Index).caltitle
        End If

        ' Change calremindum and calremindtnumtype values
        frmLead_Manager.EdbDataSet.calendar(Index).calremindnum = intNewCalremindnum
        frmLead_Manager.EdbDataSet.calendar(Index).calremindtnumtype = intNewCalremindtnumtype

        ' Add entry to "Updates" section 
        frmLead_Manager.EdbDataSet.calendar(Index).caldetails = frmLead_Manager.EdbDataSet.calendar(Index).caldetails & vbCrLf & vbCrLf & "(" & Now & "): SNOOZING UNTIL: " & frmLead_Manager.EdbDataSet.calendar(Index).caldateremind

        ' Update Database Source with revised Deadline information
        frmLead_Manager.CalendarTableAdapter.Update(frmLead_Manager.EdbDataSet)

        ' Force reminder and To-Do List resorts
        frmLead_Manager.blnReminderChanged = True

        ' Force Close this form
        blnAcknowledge = True
        Me.Close()
    End Sub

    Private Sub btnDismiss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDismiss.Click

        Dim Index As Integer = frmLead_Manager.CalendarBindingSource.Find("calid", intReminderID)

        ' If this thing is stil snoozing, drop the "Snoozing" word from the title so as to keep things clean
        If Strings.Left(frmLead_Manager.EdbDataSet.calendar(Index).caltitle, 11) = "(Snoozing) " Then
            frmLead_Manager.EdbDataSet.calendar(Index).caltitle = Strings.Mid(frmLead_Manager.EdbDataSet.calendar(Index).caltitle, 12)
        End If

        ' Setup reminder options - DISMISS
        frmLead_Manager.EdbDataSet.calendar(Index).calremind = 2 ' No reminder
        ' Far-future date paired with calremind = 2 marks the entry as having no pending reminder.
        frmLead_Manager.EdbDataSet.calendar(Index).caldateremind = #12/30/9000#  ' No reminder date

        ' Add entry to "Updates" section 
        frmLead_Manager.EdbDataSet.calendar(Index).caldetails = frmLead_Manager.EdbDataSet.calendar(Index).caldetails & vbCrLf & vbCrLf & "(" & Now & "): DISMISSED"

        ' Update Database Source with revised Deadline information
        frmLead_Manager.CalendarTableAdapter.Update(frmLead_Manager.EdbDataSet)

        ' Force reminder and To-Do List resorts
        frmLead_Manager.blnReminderChanged = True
        frmLead_Manager.blnSortEvent = True
        frmLead_Manager.blnSortToDo = True

        ' Force Close this form
        blnAcknowledge = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Drops the seconds from the time in the system's own short time format, which keeps the AM/PM
    ''' marker where there is one: "3:07:45 PM" gives "3:07 PM", and "15:07:45" gives "15:07".
    ''' </summary>
    Public Function FixDateFormat(ByRef datOld As String) As Object
        Dim strNewDate As String = ""
        Dim strDate As String = ""
        Dim strTime As String = ""
        strDate = FormatDateTime(CDate(datOld), DateFormat.ShortDate).ToString
        strTime = CDate(datOld).ToShortTimeString
        strNewDate = strDate & " " & strTime
        Return strNewDate
    End Function

End Class
