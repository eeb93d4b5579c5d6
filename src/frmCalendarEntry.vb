Public Class frmCalendarEntry

    Dim blnEvent As Boolean
    Dim dateDue As Date
    Dim strTitle As String
    Dim strDetails As String
    Dim blnNotify As Boolean
    Dim dateToNotify As Date
    Dim intTimeType As Integer ' 0 = DAYS 1 = HOURS 2 = MINUTES

    Dim blnJobLink As Boolean
    Dim intJobLinkID As Integer
    Dim strJobLinkTitle As String
    Dim tempIDArray As Object()
    Dim tempTitleArray As Object()
    Dim blnFormLoaded As Boolean = False
    Dim blnCompleted As Boolean

    Private Sub frmCalendarEntry_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Load disabled the lead manager and set blnMaintenance, and this handler undoes both on
        ' every kind of close.
        frmLead_Manager.Enabled = True
        frmLead_Manager.blnMaintenance = False
    End Sub

    Private Sub frmCalendarEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' blnMaintenance stays True while this dialog is open. FormClosed sets it back to False on
        ' every close.
        frmLead_Manager.blnMaintenance = True
        Me.Text = frmLead_Manager.strWindowTitle & " - Calendar Entry"
        frmLead_Manager.blnSortEvent = False
        frmLead_Manager.blnSortToDo = False

        '   Disable Lead Manager while processing Calendar Entries
        frmLead_Manager.Enabled = False

        '   Refresh Calendar Data
        frmLead_Manager.CalendarTableAdapter.Fill(frmLead_Manager.EdbDataSet.calendar)

        '************************************************************************
        '*
        '*   B U I L D   J O B   L E A D   C O M B O B O X
        '*
        '************************************************************************

        Dim tbl As DataTable
        Dim row As Object
        Dim selectedRows() As DataRow
        Dim totalrows As Integer

        tbl = frmLead_Manager.EdbDataSet.Tables("leads")
        ' The wildcard pattern selects the lead rows, and the order they come back in fixes the
        ' order of the combo items.
        selectedRows = tbl.Select("status like '*'") 'Find All Records

        totalrows = 0

        For Each row In selectedRows
            totalrows = totalrows + 1
            ' Each ReDim to totalrows leaves one spare slot at the end, so UBound is always one
            ' past the last lead. The search in the edit path therefore stops at UBound - 1.
            ReDim Preserve tempIDArray(totalrows)
            ReDim Preserve tempTitleArray(totalrows)

            ' Item i of both arrays belongs to combo item i, because all three are filled in the
            ' same order. ComboBoxJobLeadTitle_SelectedIndexChanged depends on this to map
            ' SelectedIndex to a lead id.
            tempIDArray(totalrows - 1) = row.id.ToString
            tempTitleArray(totalrows - 1) = row.title.ToString

            ComboBoxJobLeadTitle.Items.Add(row.title.ToString)
        Next

        '   DISABLE COMBOBOX WHEN NO RECORDS EXIST
        If frmLead_Manager.EdbDataSet.leads.Rows.Count = 0 Then
            ComboBoxJobLeadTitle.Enabled = False
            CheckBoxLink.Enabled = False
        Else
            ComboBoxJobLeadTitle.Enabled = True
            CheckBoxLink.Enabled = True
        End If

        '   Check if this is a NEW Calendar Entry
        If frmLead_Manager.blnNewCalendarEntry = True Then
            btnDelete.Enabled = False

            '   Prepopulate Calendar Info
            '       Default type to "Event"
            RadioEvent.Checked = True

            '   Prepopulate Calendar Info
            '       Default reminder Due Date to 1 hour in the future
            '       Exclude seconds
            DateTimePickerDate.Value = FixDateFormat(DateAdd(DateInterval.Hour, 1, Now).ToString)

            '   Prepopulate Calendar Info
            CheckBoxNotify.Enabled = True
            ' blnFormLoaded is still False at this point, so the CheckedChanged handler skips its
            ' body. The reminder controls were already enabled by the picker's ValueChanged event,
            ' because the default due time is in the future.
            CheckBoxNotify.Checked = True
            ComboBoxNotify.Text = "01"
            RadioMinutes.Checked = True
            blnNotify = True

            '   Enable User Updates to Form
            blnFormLoaded = True

            '   Check if form was accessed from Lead Details
            If frmLead_Manager.blnNewCalEntryFromLeadDetails Then
                '   Enable this lead job to be linked
                intJobLinkID = frmLead_Manager.selectedDataBaseID
                CheckBoxLink.Checked = True
                ComboBoxJobLeadTitle.Text = frmLead_Manager.tbJobTitle.Text
                frmLead_Manager.blnNewCalEntryFromLeadDetails = False
            End If

            '   Change Form Title
            Me.Text = frmLead_Manager.strWindowTitle & " - New Calendar Entry"
            ' The code below this point handles only the edit of an existing entry.
            Exit Sub

        End If

        '   ENABLE DELETE BUTTON
        btnDelete.Enabled = True

        '   This must be an EDIT record
        '   Change Form Title
        Me.Text = frmLead_Manager.strWindowTitle & " - Edit Calendar Entry"

        '   Define variables
        Dim Findex As Integer
        Dim FselectedCalID As Integer
        Dim Ftype As Integer

        '   Set Variables
        FselectedCalID = frmLead_Manager.intselectedCalendarItem

        '   Find Calendar Record to Edit
        Findex = frmLead_Manager.CalendarBindingSource.Find("calid", FselectedCalID)

        '   Assign as "Event" or "To-Do List Item"
        Ftype = frmLead_Manager.EdbDataSet.calendar.Item(Findex).caltype

        ' caltype 1 is an event. Every other value loads as a to-do item.
        Select Case Ftype
            Case 1      'EVENT
                RadioEvent.Checked = True
                RadioToDo.Checked = False
            Case Else
                RadioEvent.Checked = False
                RadioToDo.Checked = True
        End Select

        '   Assign Date/time due
        dateDue = frmLead_Manager.EdbDataSet.calendar.Item(Findex).caldatedue
        ' This fires DateTimePickerDate_ValueChanged, which refreshes dateDue and enables or
        ' disables the reminder controls. ChangeNotifyDateTime does nothing yet because
        ' blnFormLoaded is still False, so the stored reminder values read below are kept.
        DateTimePickerDate.Value = dateDue

        '   Assign Title
        tbTitle.Text = frmLead_Manager.EdbDataSet.calendar.Item(Findex).caltitle
        strTitle = tbTitle.Text

        '   Assign Details
        tbDetails.Text = frmLead_Manager.EdbDataSet.calendar.Item(Findex).caldetails
        strDetails = tbDetails.Text

        '   Determine if Reminder is set
        If frmLead_Manager.EdbDataSet.calendar.Item(Findex).calremind = 1 Then
            blnNotify = True

            '   Check if calendar Date Due 
            '       HAS Passed... Disable Reminder
            '       HAS NOT Passed... Enable Reminder

            If frmLead_Manager.EdbDataSet.calendar.Item(Findex).caldatedue > Now Then
                ComboBoxNotify.Enabled = True
                CheckBoxNotify.Checked = True
                RadioDays.Enabled = True
                RadioHours.Enabled = True
                RadioMinutes.Enabled = True
                lblBefore.Enabled = True
            Else
                blnNotify = False
                ComboBoxNotify.Enabled = False
                CheckBoxNotify.Checked = False
                RadioDays.Enabled = False
                RadioHours.Enabled = False
                RadioMinutes.Enabled = False
                lblBefore.Enabled = False
            End If

            '   Assign Notification Date/time 
            dateToNotify = frmLead_Manager.EdbDataSet.calendar.Item(Findex).caldateremind

            '   Assign Notification Selection Amount
            ComboBoxNotify.Text = frmLead_Manager.EdbDataSet.calendar.Item(Findex).calremindnum

            '   Assign Notification Selection Type
            intTimeType = frmLead_Manager.EdbDataSet.calendar.Item(Findex).calremindtnumtype
        Else
            blnNotify = False
            CheckBoxNotify.Enabled = True
            CheckBoxNotify.Checked = False
            ComboBoxNotify.Text = "01"
            ' Minutes is the default unit when there is no stored reminder.
            intTimeType = 2
            RadioDays.Enabled = False
            RadioHours.Enabled = False
            RadioMinutes.Enabled = False
            lblBefore.Enabled = False
        End If

        '   Assign Notification Unit of Time
        Select Case intTimeType
            Case Is = 0
                RadioDays.Checked = True
            Case Is = 1
                RadioHours.Checked = True
            Case Is = 2
                RadioMinutes.Checked = True
        End Select

        '   DETERMINE IF JOB LEAD TITLE IS NEEDED OR IF A JOB LEAD IS LINKED

        intJobLinkID = frmLead_Manager.EdbDataSet.calendar.Item(Findex).calleadlink

        ' A value of -1 means no lead is linked. Save writes -1 whenever CheckBoxLink is
        ' unchecked.
        If intJobLinkID = -1 Then             '   Job Lead not associated
            '   Update Calendar Entry
            CheckBoxLink.Checked = False
            ComboBoxJobLeadTitle.Text = ""
            ComboBoxJobLeadTitle.Enabled = False
        Else
            '   Check if there are at least "1" Job Lead Title records 
            '   available to link.  This should always be the case,
            '   just add safety check
            If frmLead_Manager.EdbDataSet.leads.Rows.Count > 0 Then
                '   Display Job Lead Title from calendarID value
                totalrows = 0
                ' Every entry that does not match clears the link. Only a match, which leaves the
                ' loop, keeps it checked, so a link to a lead that is no longer in the table loads
                ' as unlinked.
                For totalrows = 0 To UBound(tempIDArray) - 1

                    ' tempIDArray holds the ids as strings, so this comparison with the Integer
                    ' intJobLinkID is made through Visual Basic's late-bound conversion.
                    If tempIDArray(totalrows) = intJobLinkID Then
                        ComboBoxJobLeadTitle.Text = tempTitleArray(totalrows)
                        CheckBoxLink.Checked = True
                        Exit For
                    Else
                        '   Assume Job Lead Title was removed from database.
                        '   Set CheckboxLink to false
                        CheckBoxLink.Checked = False
                        ComboBoxJobLeadTitle.Enabled = False
                        ComboBoxJobLeadTitle.Text = ""
                    End If

                Next
            Else
                '   Set CheckboxLink to false
                CheckBoxLink.Checked = False
                ComboBoxJobLeadTitle.Enabled = False
                ComboBoxJobLeadTitle.Text = ""
            End If

        End If

        '   Enable User Updates to Form
        blnFormLoaded = True

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If frmLead_Manager.blnNewCalendarEntry = True Then

            '   This is a NEW Calendar Entry
            Dim tempCalendarRow As edbDataSet.calendarRow
            tempCalendarRow = frmLead_Manager.EdbDataSet.calendar.NewcalendarRow

            '   SAVE VALUES

            '   BUILD AND ADD NEW ROW TO DATABASE
            If blnEvent Then
                '   THIS Calendar Entry is set to "TYPE = EVENT"
                tempCalendarRow.caltype = 1
                frmLead_Manager.blnSortEvent = True
            Else
                '   THIS Calendar Entry is set to "TYPE = TO-DO LIST ITEM"
                tempCalendarRow.caltype = 0
                frmLead_Manager.blnSortToDo = True
            End If

            '   ASSIGN DATE/TIME DUE
            tempCalendarRow.caldatedue = Date.Parse(dateDue)

            '   ASSIGN DATE/TIME FOR REMINDER NOTIFICATION
            If blnNotify = True Then
                tempCalendarRow.calremind = 1
                '   Update datetonotify
                ChangeNotifyDateTime()
                tempCalendarRow.caldateremind = Date.Parse(dateToNotify)
            Else
                '   NO Notification
                tempCalendarRow.calremind = 0
                ' #12/31/9000# marks an entry that has no reminder. The edit path writes the same
                ' value.
                tempCalendarRow.caldateremind = #12/31/9000#
                ' The unit is reset to minutes, so an entry without a reminder stores
                ' calremindtnumtype = 2.
                intTimeType = 2     'Minutes
            End If

            '   ASSURE TITLE IS ENTERED
            If strTitle = "" Then
                MessageBox.Show("Please Enter a Title for this Calendar Entry.", frmLead_Manager.strWindowTitle & " - Calendar Entry Missing Title", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            '   ASSURE DETAILS ARE ENTERED
            If strDetails = "" Then
                MessageBox.Show("Please Enter a Description for this Calendar Entry.", frmLead_Manager.strWindowTitle & " - Calendar Entry Missing Title", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            '   ASSIGN TITLE
            tempCalendarRow.caltitle = strTitle

            '   ASSIGN DETAILS
            tempCalendarRow.caldetails = strDetails

            '   Check if Job Lead exists
            '       LINKED
            '       Not LINKED
            If CheckBoxLink.Checked Then
                tempCalendarRow.calleadlink = intJobLinkID
            Else
                '   MUST ASSURE TO LET FORM KNOW TO DISABLE JOB LEAD
                tempCalendarRow.calleadlink = -1
            End If

            '   ASSIGN TIME AMOUNT FOR Reminder Notification
            tempCalendarRow.calremindnum = Integer.Parse(ComboBoxNotify.Text)

            '   ASSIGN TIME UNIT FOR Reminder Notification
            tempCalendarRow.calremindtnumtype = intTimeType

            frmLead_Manager.EdbDataSet.calendar.Rows.Add(tempCalendarRow)
            ' Update writes the added row in the calendar table to the database.
            frmLead_Manager.CalendarTableAdapter.Update(frmLead_Manager.EdbDataSet)

        Else
            '   This Calendar Record exists.  Edit it.

            '   Define variables
            Dim Findex As Integer
            Dim FselectedCalID As Integer

            '   Set Variables
            FselectedCalID = frmLead_Manager.intselectedCalendarItem

            '   ****************************************************
            '   *
            '   *   F I N D   E X I S T I N G   R E C O R D   I N D E X
            '   *
            '   ****************************************************

            Findex = frmLead_Manager.CalendarBindingSource.Find("calid", FselectedCalID)

            '   ****************************************************
            '   *
            '   *   C H A N G E   E X I S T I N G   C A L E N D A R
            '   *       E N T R Y   R E C O R D 
            '   *
            '   ****************************************************

            '   ASSURE TITLE IS ENTERED, before the shared row is changed
            If strTitle = "" Then
                MessageBox.Show("Please Enter a Title for this Calendar Entry.", frmLead_Manager.strWindowTitle & " - Calendar Entry Missing Title", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            '   ASSURE DETAILS ARE ENTERED
            If strDetails = "" Then
                MessageBox.Show("Please Enter a Description for this Calendar Entry.", frmLead_Manager.strWindowTitle & " - Calendar Entry Missing Title", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            '   ASSIGN AS "Event" or "To-Do List Item"
            If RadioEvent.Checked Then
                frmLead_Manager.EdbDataSet.calendar.Item(Findex).caltype = 1
                frmLead_Manager.blnSortEvent = True
            Else
                frmLead_Manager.EdbDataSet.calendar.Item(Findex).caltype = 0
                frmLead_Manager.blnSortToDo = True
            End If

            '   ASSIGN DATE/TIME DUE
            frmLead_Manager.EdbDataSet.calendar.Item(Findex).caldatedue = dateDue

            '   ASSIGN DATE/TIME FOR REMINDER NOTIFICATION
            If blnNotify = True Then

                '   Remove "Dismiss/Snooze" if necessary
                If Microsoft.VisualBasic.Left(frmLead_Manager.EdbDataSet.calendar.Item(Findex).caltitle, 12) = "(Dismissed) " Then
                    tbTitle.Text = Mid$(frmLead_Manager.EdbDataSet.calendar.Item(Findex).caltitle, 13)
                ElseIf Microsoft.VisualBasic.Left(frmLead_Manager.EdbDataSet.calendar.Item(Findex).caltitle, 11) = "(Snoozing) " Then
                    tbTitle.Text = Mid$(frmLead_Manager.EdbDataSet.calendar.Item(Findex).caltitle, 12)
                End If

                frmLead_Manager.EdbDataSet.calendar.Item(Findex).calremind = 1
                frmLead_Manager.EdbDataSet.calendar.Item(Findex).caldateremind = dateToNotify
            Else
                '   NO Notification
                frmLead_Manager.EdbDataSet.calendar.Item(Findex).calremind = 0
                frmLead_Manager.EdbDataSet.calendar.Item(Findex).caldateremind = #12/31/9000#
            End If

            '   ASSIGN TITLE
            frmLead_Manager.EdbDataSet.calendar.Item(Findex).caltitle = tbTitle.Text

            '   ASSIGN DETAILS
            frmLead_Manager.EdbDataSet.calendar.Item(Findex).caldetails = tbDetails.Text

            '   UPDATE/UNLINK JOB LEAD LINK
            If CheckBoxLink.Checked Then
                frmLead_Manager.EdbDataSet.calendar.Item(Findex).calleadlink = intJobLinkID
            Else
                '       MUST ASSURE TO LET FORM KNOW TO DISABLE JOB LEAD
                frmLead_Manager.EdbDataSet.calendar.Item(Findex).calleadlink = -1
            End If

            '   ASSIGN TIME AMOUNT FOR Reminder Notification
            frmLead_Manager.EdbDataSet.calendar.Item(Findex).calremindnum = Integer.Parse(ComboBoxNotify.Text)

            '   ASSIGN TIME UNIT FOR Reminder Notification
            frmLead_Manager.EdbDataSet.calendar.Item(Findex).calremindtnumtype = intTimeType

            frmLead_Manager.CalendarTableAdapter.Update(frmLead_Manager.EdbDataSet)

        End If

        '   ALWAYS SORT THE ENTRIES UPON SAVE
        frmLead_Manager.blnSortEvent = True
        frmLead_Manager.blnSortToDo = True

        '   Update Calendar Entries Displayed
        frmLead_Manager.UpdateCalendarEntries()
        frmLead_Manager.btnEditCalendarEntry.Enabled = False
        frmLead_Manager.btnDeleteCalendarEntry.Enabled = False

        '   Refresh current Job Lead Calendar Entries if in View
        If frmLead_Manager.TabControl1.SelectedTab.Text = "Lead Details" Then
            frmLead_Manager.Build_lvCalItems(intJobLinkID)
            frmLead_Manager.btnViewCalItem.Enabled = False
        End If

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '   RESTORE "EDIT" and "DELETE" BUTTONS
        frmLead_Manager.btnEditCalendarEntry.Enabled = frmLead_Manager.intselectedCalendarItem <> -1
        frmLead_Manager.btnDeleteCalendarEntry.Enabled = frmLead_Manager.intselectedCalendarItem <> -1
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        '   Confirm Deletion
        Dim strmessage As String = "Are you sure that you want to DELETE this Calendar Entry?"
        ' Button2 makes No the default button, so pressing Enter does not delete the entry.
        Dim rvalue As Integer = MessageBox.Show(strmessage, "Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If rvalue = Windows.Forms.DialogResult.Yes Then

            '   DELETE entry from EdbDataSet.calendar
            Dim foundIndex As Integer

            ' Find returns a position in CalendarBindingSource, and that position is used as a row
            ' index into the calendar table. Load and Save use the same lookup, so the order of
            ' the binding source and the order of the table must match.
            foundIndex = frmLead_Manager.CalendarBindingSource.Find("calid", frmLead_Manager.intselectedCalendarItem)
            frmLead_Manager.EdbDataSet.calendar.Rows(foundIndex).Delete()
            frmLead_Manager.CalendarTableAdapter.Update(frmLead_Manager.EdbDataSet)
            ' -1 clears the selection, because the deleted entry no longer exists.
            frmLead_Manager.intselectedCalendarItem = -1

            frmLead_Manager.blnSortEvent = True
            frmLead_Manager.blnSortToDo = True
            '   Update Calendar Entries Displayed
            frmLead_Manager.UpdateCalendarEntries()

            '   Refresh current Job Lead Calendar Entries if in View
            If frmLead_Manager.TabControl1.SelectedTab.Text = "Lead Details" Then
                frmLead_Manager.Build_lvCalItems(intJobLinkID)
                frmLead_Manager.btnViewCalItem.Enabled = False
            End If

            Me.Close()
        End If
    End Sub

    Private Sub RadioEvent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioEvent.CheckedChanged
        If RadioEvent.Checked Then
            blnEvent = True
        Else
            blnEvent = False
        End If
    End Sub

    Private Sub RadioToDo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioToDo.CheckedChanged
        If RadioToDo.Checked Then
            blnEvent = False
        Else
            blnEvent = True
        End If
    End Sub

    Private Sub DateTimePickerDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePickerDate.ValueChanged
        ' Reading Text instead of Value goes through the picker's custom format, which has no
        ' seconds, so dateDue is in whole minutes.
        dateDue = Convert.ToDateTime(DateTimePickerDate.Text)
        '   Assures Reminder cannot be set once Due Date is past
        '   LOGIC:
        '       IF Calendar Due Date is after current date and time
        '       THEN
        '       Enable Reminder
        '   ELSE
        '       Disable Reminder
        If dateDue > Now Then
            ComboBoxNotify.Enabled = True
            RadioDays.Enabled = True
            RadioHours.Enabled = True
            RadioMinutes.Enabled = True
            lblBefore.Enabled = True
        Else
            ComboBoxNotify.Enabled = False
            ' Once the form has loaded, unchecking the box runs CheckBoxNotify_CheckedChanged,
            ' which clears blnNotify. A past-due entry therefore cannot keep a reminder.
            CheckBoxNotify.Checked = False
            RadioDays.Enabled = False
            RadioHours.Enabled = False
            RadioMinutes.Enabled = False
            lblBefore.Enabled = False
        End If
        ChangeNotifyDateTime()
    End Sub

    Private Sub CheckBoxNotify_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNotify.CheckedChanged
        If blnFormLoaded Then
            If CheckBoxNotify.Checked Then
                blnNotify = True
                ComboBoxNotify.Enabled = True
                RadioDays.Enabled = True
                RadioHours.Enabled = True
                RadioMinutes.Enabled = True
                lblBefore.Enabled = True
                ChangeNotifyDateTime()
            Else
                ComboBoxNotify.Enabled = False
                blnNotify = False
                RadioDays.Enabled = False
                RadioHours.Enabled = False
                RadioMinutes.Enabled = False
                lblBefore.Enabled = False
                ' When there is no reminder, the reminder time follows the due time.
                dateToNotify = dateDue
            End If
        End If
    End Sub

    Private Sub ComboBoxNotify_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNotify.SelectedIndexChanged
        If RadioDays.Checked Then
            ChangeNotifyDateTime()
        ElseIf RadioHours.Checked Then
            ChangeNotifyDateTime()
        Else
            ChangeNotifyDateTime()
        End If
    End Sub

    Private Sub RadioDays_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioDays.CheckedChanged
        ChangeNotifyDateTime()
    End Sub

    Private Sub RadioHours_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioHours.CheckedChanged
        ChangeNotifyDateTime()
    End Sub

    Private Sub RadioMinutes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioMinutes.CheckedChanged
        ChangeNotifyDateTime()
    End Sub

    Private Sub CheckBoxLink_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLink.CheckedChanged
        If CheckBoxLink.Checked Then
            ComboBoxJobLeadTitle.Enabled = True
        Else
            ComboBoxJobLeadTitle.Enabled = False
        End If
    End Sub

    Private Sub ComboBoxJobLeadTitle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxJobLeadTitle.SelectedIndexChanged
        ' SelectedIndex lines up with tempIDArray because both were filled from the same rows in
        ' the same order during Load.
        intJobLinkID = tempIDArray(ComboBoxJobLeadTitle.SelectedIndex)
    End Sub

    Private Sub tbTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTitle.TextChanged
        strTitle = tbTitle.Text
    End Sub

    Private Sub tbDetails_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDetails.TextChanged
        strDetails = tbDetails.Text
    End Sub

    Public Function FixDateFormat(ByRef datOld As String)

        '   Accept 1 parameter... 
        '       Date String
        '   This function will format the date to a short date followed by
        '   the time without seconds, e.g.
        '       "3/19/2010 7:30 PM"

        FixDateFormat = ""
        Dim dateString As String = ""
        Dim tempTime As String = ""

        '   FIRST PORTION
        dateString = FormatDateTime(CDate(datOld), DateFormat.ShortDate).ToString

        '   SECOND PORTION, without seconds and with AM/PM where the system's time format has it
        tempTime = CDate(datOld).ToShortTimeString

        '   REASSEMBLE
        FixDateFormat = dateString & " " & tempTime

    End Function

    ''' <summary>
    ''' Recomputes the reminder time as the due time in the picker minus the number in
    ''' ComboBoxNotify, counted in the unit of the checked radio button, and records that unit in
    ''' intTimeType (0 = days, 1 = hours, 2 = minutes). For example, with a due time of 3/19/2010
    ''' 7:30 PM, "02" with Hours gives 3/19/2010 5:30 PM, and "02" with Days gives 3/17/2010 7:30
    ''' PM. The combo lists 01 to 59, so the largest offset offered is 59 units.
    ''' </summary>
    Private Sub ChangeNotifyDateTime()

        ' Does nothing until Load has finished, so the stored caldateremind and unit read while
        ' loading an existing entry are not overwritten by the events that loading fires.
        If blnFormLoaded Then
            If CheckBoxNotify.Checked Then

                ' ComboBoxNotify.Text must hold an integer, because Integer.Parse throws
                ' otherwise.
                Dim i As Integer = Integer.Parse(ComboBoxNotify.Text)

                '   CHECK IF RADIOBUTTON IS 0=DAYS, 1=HOURS, 2=MINUTES
                If RadioDays.Checked Then
                    dateToNotify = DateAdd(DateInterval.Day, -i, Convert.ToDateTime(DateTimePickerDate.Text))
                    ' Converting to a short date and short time string and back to a Date drops
                    ' the seconds, so the reminder is stored in whole minutes.
                    dateToNotify = FormatDateTime(dateToNotify, DateFormat.ShortDate) & " " & FormatDateTime(dateToNotify, DateFormat.ShortTime)
                    intTimeType = 0     'Days
                ElseIf RadioHours.Checked Then
                    dateToNotify = DateAdd(DateInterval.Hour, -i, Convert.ToDateTime(DateTimePickerDate.Text))
                    dateToNotify = FormatDateTime(dateToNotify, DateFormat.ShortDate) & " " & FormatDateTime(dateToNotify, DateFormat.ShortTime)
                    intTimeType = 1     'Hours
                Else
                    dateToNotify = DateAdd(DateInterval.Minute, -i, Convert.ToDateTime(DateTimePickerDate.Text))
                    dateToNotify = FormatDateTime(dateToNotify, DateFormat.ShortDate) & " " & FormatDateTime(dateToNotify, DateFormat.ShortTime)
                    intTimeType = 2     'Minutes
                End If
            Else
                '   REMOVE SECONDS COMPONENT
                '       Get actual date set by User
                dateToNotify = FormatDateTime(dateToNotify, DateFormat.ShortDate) & " " & FormatDateTime(dateToNotify, DateFormat.ShortTime)
            End If
        End If

    End Sub

End Class
