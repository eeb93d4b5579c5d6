Imports System.Windows.Forms

Public Class MenuAndCalendarTests

    ''' <summary>Adds a lead and calendar rows through the Lead Manager's own adapters and reloads.</summary>
    Friend Shared Function AddLead(title As String, Optional notes As String = "") As Integer
        ' The lead is written through the Lead Manager's own dataset and adapter, then reloaded
        ' and the list rebuilt. Form and storage therefore agree, with no second load needed. The
        ' description "About " & title is what quick view and printing tests later look for.
        Dim row = DataLayerTests.NewLead(Manager.EdbDataSet, title)
        ' The colons put two statements on one line.
        row.desc = "About " & title : row.leadnotes = notes
        row.dateadded = Now.Date : row.datemodified = Now.Date
        Manager.LeadsTableAdapter.Update(Manager.EdbDataSet)
        Manager.RefreshAllData()
        Manager.Build_lvMain(Manager.strView)
        ' The result is the largest id in the reloaded dataset, which is the id of the lead just
        ' added when ids grow. Compute returns an Object, which is converted to Integer on return.
        Return Manager.EdbDataSet.leads.Compute("MAX(id)", "")
    End Function

    Friend Shared Sub AddCalendarEntry(caltype As Byte, title As String, due As Date, remind As Date, calremind As Byte, leadId As Integer)
        ' Arguments go in the order: type, due date, reminder date, reminder flag, title, details
        ' and lead id, then two zeros. A lead id of -1 links the entry to no lead, matching the -1
        ' a delete leaves behind.
        Manager.EdbDataSet.calendar.AddcalendarRow(caltype, due, remind, calremind, title, "Details of " & title, leadId, 0, 0)
        Manager.CalendarTableAdapter.Update(Manager.EdbDataSet)
        Manager.RefreshAllData()
    End Sub

    Private Shared Function Snapshot() As String
        ' A new dataset is filled from storage, so the snapshot reflects saved data only, not the
        ' Lead Manager's memory.
        Dim ds As New edbDataSet()
        Call New leadsTableAdapter().Fill(ds.leads)
        Call New calendarTableAdapter().Fill(ds.calendar)
        Call New jobwebsitesTableAdapter().Fill(ds.jobwebsites)
        Dim rows As New List(Of String)
        For Each table As DataTable In New DataTable() {ds.leads, ds.calendar, ds.jobwebsites}
            For Each row As DataRow In table.Rows
                ' Each row becomes its values joined by "|" with the first column left out, and
                ' rows are joined by line feeds. Two snapshots then compare by content and table
                ' order alone.
                rows.Add(String.Join("|", row.ItemArray.Skip(1).Select(Function(v) CStr(v))))
            Next
        Next
        Return String.Join(vbLf, rows)
    End Function

    <Fact>
    Public Sub BackUpThenRestoreBringsBackTheSameData()
        LeadManagerTests.StartLeadManager()
        ' The backup goes to a uniquely named temp file with the program's backup extension.
        Dim backup = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".bridedor")
        Run(Sub()
                Dim id = AddLead("Engineer", "First line" & vbCrLf & "Second line")
                AddLead("Analyst")
                ' The data covers a linked event, a to-do entry with no lead (-1) and its reminder
                ' flag set, a job website row, and notes that span two lines. Together these touch
                ' all three tables in the snapshot.
                AddCalendarEntry(1, "Interview", Now.AddDays(2), New Date(9000, 12, 31), 0, id)
                AddCalendarEntry(0, "Send thanks", Now.AddDays(3), Now.AddDays(2), 1, -1)
                Manager.EdbDataSet.jobwebsites.AddjobwebsitesRow("Jobs", "http://jobs.example", 1, 1)
                Manager.JobwebsitesTableAdapter.Update(Manager.EdbDataSet)
            End Sub)
        Dim before = Snapshot()
        ' The answers line up with the dialogs in the order they appear: the backup's save path,
        ' then Yes to the restore question, then the path to open.
        AnswerFile(backup)
        Run(Sub() Manager.mnuDatabaseBackUp.PerformClick())
        Answer(DialogResult.Yes)
        AnswerFile(backup)
        Run(Sub() Manager.mnuDatabaseRestore.PerformClick())
        ' The restore question is the second message recorded.
        Assert.Contains("Restore Data from Backup", Dialogs(1))
        Assert.Equal(before, Snapshot())
        ' The CRLF inside the notes survives the round trip. Checking that it is in "before" shows
        ' the snapshot really carries it.
        Assert.Contains("First line" & vbCrLf & "Second line", before)
    End Sub

    <Fact>
    Public Sub RestoreCancelledOrFromABrokenBackupKeepsTheData()
        LeadManagerTests.StartLeadManager()
        Dim broken = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".bridedor")
        ' The file holds a single line of "[**]"-separated text, which a restore cannot use.
        File.WriteAllText(broken, "Engineer[**]About Engineer" & vbCrLf)
        Run(Sub()
                AddLead("Engineer")
                AddCalendarEntry(1, "Interview", Now.AddDays(2), New Date(9000, 12, 31), 0, -1)
            End Sub)
        Dim before = Snapshot()
        ' These five answers serve two restore clicks in turn. The first click gets Yes and a
        ' cancelled file dialog. The second gets Yes, the broken file, and OK for the failure
        ' message.
        Answer(DialogResult.Yes)
        Answer(DialogResult.Cancel) ' the file dialog
        Answer(DialogResult.Yes)
        AnswerFile(broken)
        Answer(DialogResult.OK) ' the backup could not be restored
        Run(Sub()
                Manager.mnuDatabaseRestore.PerformClick()
                Manager.mnuDatabaseRestore.PerformClick()
                ' After a failed restore the maintenance flag is off, the cursor is back to an
                ' arrow, and the list still shows the one lead.
                Assert.False(Manager.blnMaintenance)
                Assert.Same(Cursors.Arrow, Manager.Cursor)
                Assert.Equal(1, Manager.lvMain.Items.Count)
            End Sub)
        Assert.Equal(before, Snapshot())
    End Sub

    <Fact>
    Public Sub SelectedToDoItemOpensForEditing()
        LeadManagerTests.StartLeadManager()
        Run(Sub()
                ' A type 0 entry is listed in lvToDo. The view is set to "All Calendar Entries" so
                ' an entry due tomorrow is shown.
                AddCalendarEntry(0, "Call recruiter", Now.AddDays(1), New Date(9000, 12, 31), 0, -1)
                Manager.mnuViewCalendar.PerformClick()
                Manager.comboCalendarView.Text = "All Calendar Entries"
                Dim item = Manager.lvToDo.Items(0)
                item.Focused = True
                item.Selected = True
                ' Selecting the item stores its calid as the selected calendar item and enables
                ' Edit. Edit then opens the entry form with its title, and Cancel closes it.
                Assert.Equal(CInt(Manager.EdbDataSet.calendar(0).calid), Manager.intselectedCalendarItem)
                Assert.True(Manager.btnEditCalendarEntry.Enabled)
                Manager.btnEditCalendarEntry.PerformClick()
                Assert.Equal("Call recruiter", PRIDARIO.My.MyProject.Forms.frmCalendarEntry.tbTitle.Text)
                PRIDARIO.My.MyProject.Forms.frmCalendarEntry.btnCancel.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub MenuItemsSwitchTabsAndStartTheirJobs()
        LeadManagerTests.StartLeadManager()
        ' Exit with a new, unlocked lead open asks "Unlocked Record". No keeps the Lead Manager
        ' open, so it is still Visible and exactly one message is recorded.
        Answer(DialogResult.No) ' leave the unlocked record open
        Run(Sub()
                AddLead("Engineer")
                Manager.mnuViewCalendar.PerformClick()
                Assert.Same(Manager.tabCalendar, Manager.TabControl1.SelectedTab)
                Manager.mnuViewJobLeads.PerformClick()
                Assert.Same(Manager.tabLeads, Manager.TabControl1.SelectedTab)
                Manager.lvMain.Items(0).Focused = True
                Manager.lvMain.Items(0).Selected = True
                Manager.mnuViewLeadDetails.PerformClick()
                Assert.Same(Manager.tabDetails, Manager.TabControl1.SelectedTab)
                Assert.Equal("Engineer", Manager.tbJobTitle.Text)

                Manager.mnuFileNewCalendarEntry.PerformClick()
                Assert.EndsWith("New Calendar Entry", PRIDARIO.My.MyProject.Forms.frmCalendarEntry.Text)
                PRIDARIO.My.MyProject.Forms.frmCalendarEntry.btnCancel.PerformClick()
                Manager.mnuFileCreateNewLead.PerformClick()
                Assert.False(Manager.tbJobTitle.ReadOnly)
                Assert.Equal("", Manager.tbJobTitle.Text)
                Manager.mnuFileExit.PerformClick()
                Assert.True(Manager.Visible)
            End Sub)
        Assert.Contains("Unlocked Record", Dialogs.Single())
    End Sub

    <Fact>
    Public Sub HelpDocumentationAndPurchaseGoToTheSystemOpener()
        LeadManagerTests.StartLeadManager()
        ' A recording xdg-open, first in PATH.
        Dim folder = Path.Combine(Path.GetTempPath(), "pridario-opener")
        Dim record = Path.Combine(folder, "opened.txt")
        Directory.CreateDirectory(folder)
        File.Delete(record)
        File.WriteAllText(Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & record & """" & vbLf)
        ' chmod +x is needed before the script can be run as a command found through PATH.
        Process.Start(New ProcessStartInfo("chmod", "+x xdg-open") With {.WorkingDirectory = folder, .UseShellExecute = False}).WaitForExit()
        Dim systemPath = Environment.GetEnvironmentVariable("PATH")
        ' The folder is put first in PATH so this script is found before any system xdg-open. The
        ' Finally restores PATH even if Run throws.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & systemPath)
        Try
            Run(Sub()
                    Manager.mnuHelpDocumentation.PerformClick()
                    Manager.mnuHelpPurchase.PerformClick()
                End Sub)
            ' The opener runs in other processes, so the test polls for two recorded lines for up
            ' to 10 seconds. AndAlso binds tighter than OrElse, so the loop stops on (file exists
            ' and holds 2 lines) or on timeout.
            Dim until = Now.AddSeconds(10)
            Do Until File.Exists(record) AndAlso File.ReadAllLines(record).Length = 2 OrElse Now > until
                Threading.Thread.Sleep(100)
            Loop
        Finally
            Environment.SetEnvironmentVariable("PATH", systemPath)
        End Try
        Dim opened = File.ReadAllLines(record)
        Assert.Contains("http://www.product-site.example/software/job-lead-organizer.htm", opened)
        ' The path is built from the folder of the running program (here the test host), where the
        ' build puts the help file.
        Assert.Contains(Path.Combine(Application.StartupPath, "resources/job-lead-organizer-help.chm"), opened)
        ' The help file must also be present in the test host's base folder.
        Assert.True(File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "resources/job-lead-organizer-help.chm")))
    End Sub

    ''' <summary>Lets Timer1 run until a reminder pops up and returns it.</summary>
    Friend Shared Function WaitForReminder() As frmReminder
        ' Timer1 is switched on, and DoEvents pumps messages so its ticks run. OpenForms is
        ' checked every 20 ms for up to 10 seconds. Each test here calls this from inside Run.
        Manager.Timer1.Enabled = True
        Dim until = Now.AddSeconds(10)
        Do While Now < until
            Application.DoEvents()
            Dim shown = Application.OpenForms.OfType(Of frmReminder)().FirstOrDefault()
            If shown IsNot Nothing Then
                ' The timer is stopped as soon as a reminder shows, so no second reminder can pop
                ' up while the test handles this one.
                Manager.Timer1.Enabled = False
                Return shown
            End If
            Threading.Thread.Sleep(20)
        Loop
        Throw New TimeoutException("No reminder popped up.")
    End Function

    ''' <summary>
    ''' Tests delete this file first and then check whether it exists after a reminder, to tell a
    ''' sounding reminder from a silent one.
    ''' </summary>
    Private Shared ReadOnly SoundFile As String = "/tmp/pridario-sound.raw"

    Private Shared Function Entry() As edbDataSet.calendarRow
        ' Each reminder test adds a single calendar entry, so the first stored row is that entry.
        Return New calendarTableAdapter().GetData()(0)
    End Function

    <Fact>
    Public Sub DueReminderPlaysAndSnoozes()
        LeadManagerTests.StartLeadManager()
        File.Delete(SoundFile)
        Run(Sub()
                ' A reminder time one minute past, with flag 1, makes the reminder due at once,
                ' while the entry itself is due in an hour.
                AddCalendarEntry(1, "Interview", Now.AddHours(1), Now.AddMinutes(-1), 1, -1)
                Dim reminder = WaitForReminder()
                Assert.Equal("Interview", reminder.lblEntryTitle.Text)
                reminder.btnSnooze.PerformClick()
            End Sub)
        ' Snooze prefixes the title with "(Snoozing) ", keeps flag 1, and moves the reminder time
        ' to between 3 and 6 minutes from now.
        Assert.True(File.Exists(SoundFile))
        Assert.Equal("(Snoozing) Interview", Entry().caltitle)
        Assert.Equal(CByte(1), Entry().calremind)
        Assert.InRange(Entry().caldateremind, Now.AddMinutes(3), Now.AddMinutes(6))
    End Sub

    <Fact>
    Public Sub TwentyFourHourClockKeepsTheMinutesOfSnoozeAndNewEntryTimes()
        LeadManagerTests.StartLeadManager()
        Dim snoozed As Date
        Run(Sub()
                Dim culture = Threading.Thread.CurrentThread.CurrentCulture
                ' en-GB formats times on a 24-hour clock. The culture is restored in the Finally
                ' even if an assertion fails.
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                Try
                    AddCalendarEntry(1, "Interview", Now.AddHours(1), Now.AddMinutes(-1), 1, -1)
                    Dim reminder = WaitForReminder()
                    snoozed = Now
                    reminder.btnSnooze.PerformClick()
                    Manager.mnuFileNewCalendarEntry.PerformClick()
                    ' The new entry form's default date lies one hour ahead, with the minutes
                    ' kept: no earlier than snoozed+59 minutes and no later than now+1 hour.
                    Assert.InRange(PRIDARIO.My.MyProject.Forms.frmCalendarEntry.DateTimePickerDate.Value, snoozed.AddMinutes(59), Now.AddHours(1))
                    PRIDARIO.My.MyProject.Forms.frmCalendarEntry.btnCancel.PerformClick()
                Finally
                    Threading.Thread.CurrentThread.CurrentCulture = culture
                End Try
            End Sub)
        ' The snoozed reminder lands between 4 minutes and 305 seconds after the snooze was
        ' clicked.
        Assert.InRange(Entry().caldateremind, snoozed.AddMinutes(4), snoozed.AddSeconds(305))
    End Sub

    <Fact>
    Public Sub ReminderWithoutSoundIsDismissed()
        LeadManagerTests.StartLeadManager()
        File.Delete(SoundFile)
        Run(Sub()
                ' The menu toggles audible reminders off, so no sound file should appear.
                Manager.mnuEditPreferencesAudibleReminders.PerformClick()
                Assert.False(Manager.blnAudibleReminders)
                AddCalendarEntry(0, "(Snoozing) Send CV", Now.AddHours(1), Now.AddMinutes(-1), 1, -1)
                WaitForReminder().btnDismiss.PerformClick()
            End Sub)
        Assert.False(File.Exists(SoundFile))
        ' Dismiss removes the "(Snoozing) " prefix, sets the flag to 2, and sets the reminder date
        ' to 9000-12-30.
        Assert.Equal("Send CV", Entry().caltitle)
        Assert.Equal(CByte(2), Entry().calremind)
        Assert.Equal(New Date(9000, 12, 30), Entry().caldateremind)
    End Sub
End Class
