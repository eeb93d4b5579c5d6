Imports System.Windows.Forms

Public Class CalendarTests

    ''' <summary>
    ''' My.Forms hands back the project's default instance, so every use of Entry in a test reaches
    ''' the same dialog the manager shows, and a new one once that instance has been disposed.
    ''' </summary>
    Private Shared ReadOnly Property Entry As frmCalendarEntry
        Get
            Return PRIDARIO.My.MyProject.Forms.frmCalendarEntry
        End Get
    End Property

    ''' <summary>
    ''' Reads through a new adapter, so the asserts see what the form actually wrote to the
    ''' database, not rows held in the form's own dataset.
    ''' </summary>
    Private Shared Function Saved() As edbDataSet.calendarDataTable
        Return New calendarTableAdapter().GetData()
    End Function

    ''' <summary>
    ''' First throws when no item has that exact text, so a missing or renamed entry fails the test
    ''' at this call.
    ''' </summary>
    Friend Shared Sub SelectItem(list As ListView, text As String)
        Dim item = list.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = text)
        item.Focused = True
        item.Selected = True
    End Sub

    <Fact>
    Public Sub CalendarEntriesAreAddedEditedAndDeleted()
        LeadManagerTests.StartLeadManager()
        ' The due time is two days ahead at 10:00; with the hours reminder chosen at 380 the
        ' stored reminder is 09:00 that day, which is due.AddHours(-1) at 400.
        Dim due = Now.Date.AddDays(2).AddHours(10)
        Dim leadId As Integer
        ' One OK answers the save at 375 (empty title) and the other answers the save at 377
        ' (title but no details); only the save at 383 goes through.
        Answer(DialogResult.OK) ' no title
        Answer(DialogResult.OK) ' no description
        Run(Sub()
                leadId = MenuAndCalendarTests.AddLead("Engineer")
                Manager.mnuViewCalendar.PerformClick()
                Manager.comboCalendarView.Text = "All Calendar Entries"
                Manager.btnNewCalendarEntry.PerformClick()
                Entry.RadioEvent.Checked = True
                Entry.DateTimePickerDate.Value = due
                Entry.btnSave.PerformClick()
                Entry.tbTitle.Text = "Interview"
                Entry.btnSave.PerformClick()
                Entry.tbDetails.Text = "Room 4"
                Entry.CheckBoxNotify.Checked = True
                Entry.RadioHours.Checked = True
                Entry.CheckBoxLink.Checked = True
                ' Index 0 is the lead added at 369, the only one, so its id is what calleadlink
                ' must hold at 401.
                Entry.ComboBoxJobLeadTitle.SelectedIndex = 0
                Entry.btnSave.PerformClick()

                Manager.btnNewCalendarEntry.PerformClick()
                Entry.RadioToDo.Checked = True
                Entry.DateTimePickerDate.Value = due.AddDays(1)
                Entry.tbTitle.Text = "Send thanks"
                Entry.tbDetails.Text = "By mail"
                Entry.CheckBoxNotify.Checked = False
                Entry.btnSave.PerformClick()
                ' The event lands only in lvEvents and the to-do only in lvToDo; the saved caltype
                ' is 1 for the event and 0 for the to-do (397, 403).
                Assert.Equal(1, Manager.lvEvents.Items.Count)
                Assert.Equal(1, Manager.lvToDo.Items.Count)
            End Sub)
        Assert.Contains("Missing Title", Dialogs(0))
        Dim interview = Saved().Single(Function(r) r.caltitle = "Interview")
        Assert.Equal(CByte(1), interview.caltype)
        Assert.Equal(due, interview.caldatedue)
        Assert.Equal(CByte(1), interview.calremind)
        Assert.Equal(due.AddHours(-1), interview.caldateremind)
        Assert.Equal(leadId, interview.calleadlink)
        Dim thanks = Saved().Single(Function(r) r.caltitle = "Send thanks")
        Assert.Equal(CByte(0), thanks.caltype)
        Assert.Equal(CByte(0), thanks.calremind)
        ' A to-do saved with no reminder and no lead link stores 9000-12-31 as its reminder date
        ' and -1 as its link.
        Assert.Equal(New Date(9000, 12, 31), thanks.caldateremind)
        Assert.Equal(-1, thanks.calleadlink)

        ' The first Yes confirms the delete from the entry dialog at 426, the second the delete
        ' from the Calendar tab at 430.
        Answer(DialogResult.Yes) ' delete from the dialog
        Answer(DialogResult.Yes) ' delete from the Calendar tab
        Run(Sub()
                Manager.mnuViewJobLeads.PerformClick()
                ' Viewing the first job lead fills lvCalItem with the entries linked to it, which
                ' is only Interview, since Send thanks was saved with link -1.
                Manager.lvMain.Items(0).Focused = True
                Manager.lvMain.Items(0).Selected = True
                Manager.btnView.PerformClick()
                Assert.Equal("Interview", Manager.lvCalItem.Items.Cast(Of ListViewItem)().Single().Text)

                Manager.mnuViewCalendar.PerformClick()
                SelectItem(Manager.lvToDo, "Send thanks")
                Manager.btnEditCalendarEntry.PerformClick()
                Assert.Equal("By mail", Entry.tbDetails.Text)
                Entry.tbTitle.Text = "Send thank-you note"
                Entry.btnSave.PerformClick()

                SelectItem(Manager.lvEvents, "Interview")
                Manager.btnEditCalendarEntry.PerformClick()
                Entry.btnDelete.PerformClick()

                SelectItem(Manager.lvToDo, "Send thank-you note")
                ' One row is left in the database before the tab delete, so the dialog delete at
                ' 426 was written at once and not held until later.
                Assert.Equal(1, Saved().Count)
                Manager.btnDeleteCalendarEntry.PerformClick()
            End Sub)
        Assert.Equal(0, Saved().Count)
    End Sub

    <Fact>
    Public Sub NewEntryCancelledAfterADeleteLeavesEditAndDeleteOff()
        LeadManagerTests.StartLeadManager()
        Answer(DialogResult.Yes) ' delete
        Run(Sub()
                ' A to-do due tomorrow with no reminder and no lead link, as the only entry.
                MenuAndCalendarTests.AddCalendarEntry(0, "Update resume", Now.AddDays(1), New Date(9000, 12, 31), 0, -1)
                Manager.mnuViewCalendar.PerformClick()
                Manager.comboCalendarView.Text = "All Calendar Entries"
                SelectItem(Manager.lvToDo, "Update resume")
                Manager.btnDeleteCalendarEntry.PerformClick()
                Manager.btnNewCalendarEntry.PerformClick()
                Entry.btnCancel.PerformClick()
                ' The cancelled new entry follows a delete, so neither list has a selection and
                ' both buttons must stay off.
                Assert.False(Manager.btnEditCalendarEntry.Enabled OrElse Manager.btnDeleteCalendarEntry.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditedEntryPastItsDueTimeIsSavedWithoutItsReminder()
        LeadManagerTests.StartLeadManager()
        Run(Sub()
                ' Due yesterday, with a reminder two days ago still flagged on.
                MenuAndCalendarTests.AddCalendarEntry(1, "Interview", Now.AddDays(-1), Now.AddDays(-2), 1, -1)
                Manager.mnuViewCalendar.PerformClick()
                Manager.comboCalendarView.Text = "All Calendar Entries"
                SelectItem(Manager.lvEvents, "Interview")
                Manager.btnEditCalendarEntry.PerformClick()
                ' The dialog opens with the reminder unchecked because the due time has passed,
                ' and saving unchanged writes calremind 0 (463).
                Assert.False(Entry.CheckBoxNotify.Checked)
                Entry.btnSave.PerformClick()
            End Sub)
        Assert.Equal(CByte(0), Saved().Single().calremind)
    End Sub

    <Fact>
    Public Sub EditSavedWithoutTitleThenCancelledChangesNothing()
        LeadManagerTests.StartLeadManager()
        Answer(DialogResult.OK) ' no title
        Answer(DialogResult.Yes) ' delete the other entry, which saves the calendar table
        Run(Sub()
                MenuAndCalendarTests.AddCalendarEntry(0, "Call recruiter", Now.AddDays(1), New Date(9000, 12, 31), 0, -1)
                MenuAndCalendarTests.AddCalendarEntry(0, "Update resume", Now.AddDays(2), New Date(9000, 12, 31), 0, -1)
                Manager.mnuViewCalendar.PerformClick()
                Manager.comboCalendarView.Text = "All Calendar Entries"
                SelectItem(Manager.lvToDo, "Call recruiter")
                Manager.btnEditCalendarEntry.PerformClick()
                ' Switching to an event and clearing the title makes the save at 480 fail with the
                ' no-title dialog; Cancel then discards the edit.
                Entry.RadioEvent.Checked = True
                Entry.tbTitle.Text = ""
                Entry.btnSave.PerformClick()
                Entry.btnCancel.PerformClick()
                SelectItem(Manager.lvToDo, "Update resume")
                Manager.btnDeleteCalendarEntry.PerformClick()
            End Sub)
        ' The later delete saves the whole calendar table, so the remaining entry would show
        ' caltype 1 if the cancelled switch to an event had stayed in the dataset.
        Assert.Equal(CByte(0), Saved().Single().caltype)
    End Sub

    <Fact>
    Public Sub EntryClosedWithTheCloseBoxLetsRemindersPopUp()
        LeadManagerTests.StartLeadManager()
        Run(Sub()
                ' The reminder time is a minute past and the due time an hour ahead, so the
                ' reminder is already due when the entry dialog closes.
                MenuAndCalendarTests.AddCalendarEntry(1, "Interview", Now.AddHours(1), Now.AddMinutes(-1), 1, -1)
                Manager.mnuFileNewCalendarEntry.PerformClick()
                ' Close shuts the dialog through its close path rather than a button;
                ' WaitForReminder must still find the reminder window afterwards.
                Entry.Close()
                MenuAndCalendarTests.WaitForReminder().btnDismiss.PerformClick()
            End Sub)
    End Sub

    Friend Shared Function Titles(list As ListView) As String()
        Return list.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    Friend Shared Sub ClickColumn(list As ListView, column As Integer)
        ' OnColumnClick is protected, so it is invoked through reflection to raise ColumnClick as
        ' a header click would.
        GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, New Object() {New ColumnClickEventArgs(column)})
    End Sub

    <Fact>
    Public Sub CalendarViewsListTheirWindowAndColumnsSort()
        LeadManagerTests.StartLeadManager()
        ' Each event is due at noon on its day, and dated.Key is its offset in days from today.
        Dim today = Now.Date
        ' Titles run against the due dates, so a title sort is the date order reversed.
        Dim entries As New Dictionary(Of Integer, String) From {
            {-1, "F yesterday"}, {0, "E today"}, {5, "D in 5 days"}, {10, "C in 10 days"}, {20, "B in 20 days"}, {40, "A in 40 days"}}
        Run(Sub()
                For Each dated In entries
                    MenuAndCalendarTests.AddCalendarEntry(1, dated.Value, today.AddDays(dated.Key).AddHours(12), New Date(9000, 12, 31), 0, -1)
                Next
                MenuAndCalendarTests.AddCalendarEntry(0, "Zeta task", today.AddDays(2), New Date(9000, 12, 31), 0, -1)
                MenuAndCalendarTests.AddCalendarEntry(0, "Alpha task", today.AddDays(3), New Date(9000, 12, 31), 0, -1)
                Manager.mnuViewCalendar.PerformClick()
                ' byDate holds the titles in the order they were added, yesterday first, which is
                ' date order.
                Dim byDate = entries.Values.ToArray()
                ' Skip(1) drops yesterday from every window. For example, Next 14 Days takes
                ' today, day 5 and day 10, and Next 30 Days adds day 20; only All Calendar Entries
                ' keeps yesterday and day 40.
                Dim expected As New Dictionary(Of String, String()) From {
                    {"Today", byDate.Skip(1).Take(1).ToArray()},
                    {"Next 7 Days", byDate.Skip(1).Take(2).ToArray()},
                    {"Next 14 Days", byDate.Skip(1).Take(3).ToArray()},
                    {"Next 30 Days", byDate.Skip(1).Take(4).ToArray()},
                    {"All Calendar Entries", byDate}}
                For Each view In expected
                    Manager.comboCalendarView.Text = view.Key
                    Assert.Equal(view.Value, Titles(Manager.lvEvents))
                Next

                ' Picking a date on the month calendar lists that date's entries.
                Manager.MonthCalendar.SetDate(today.AddDays(10))
                Manager.MonthCalendar.Capture = True
                Manager.MonthCalendar.Capture = False
                ' Picking a date switches the view to Selected Date, which lists only the day-10
                ' entry.
                Assert.Equal("Selected Date", Manager.comboCalendarView.Text)
                Assert.Equal({"C in 10 days"}, Titles(Manager.lvEvents))

                Manager.comboCalendarView.Text = "All Calendar Entries"
                ' Unsorted, the to-dos run by due date: Zeta on day 2 before Alpha on day 3.
                Assert.Equal({"Zeta task", "Alpha task"}, Titles(Manager.lvToDo))
                ' The first click sorts titles ascending (A to F), which is the date order
                ' reversed; the second click sorts them descending, which matches byDate again.
                ClickColumn(Manager.lvEvents, 0)
                Assert.Equal(byDate.Reverse(), Titles(Manager.lvEvents))
                ClickColumn(Manager.lvEvents, 0)
                Assert.Equal(byDate, Titles(Manager.lvEvents))
                ClickColumn(Manager.lvToDo, 0)
                Assert.Equal({"Alpha task", "Zeta task"}, Titles(Manager.lvToDo))
                ' Sorting the to-do list leaves the events in the order set by their last click.
                Assert.Equal(byDate, Titles(Manager.lvEvents))
            End Sub)
    End Sub
End Class
