Imports System.Windows.Forms

''' <summary>Prints to the machine's PDF printer and reads the jobs back with pdftotext.</summary>
Public Class PrintingTests

    Private Shared ReadOnly PdfFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    Private Shared Sub ClearPrinted()
        ' The folder is removed before each test, so Printed counts only the jobs that test sends.
        If Directory.Exists(PdfFolder) Then Directory.Delete(PdfFolder, True)
    End Sub

    ''' <summary>Waits for the printer to write this many jobs and returns their text, oldest first.</summary>
    Private Shared Function Printed(jobs As Integer) As List(Of String)
        ' The loop polls every 250 ms for up to 60 seconds until at least the wanted number of
        ' non-empty PDFs exist. It then waits one more second and returns their text sorted by
        ' write time, which follows print order.
        Dim until = Now.AddSeconds(60)
        Do
            Dim files = If(Directory.Exists(PdfFolder), Directory.GetFiles(PdfFolder, "*.pdf"), New String() {})
            If files.Length >= jobs AndAlso files.All(Function(f) New FileInfo(f).Length > 0) Then
                Threading.Thread.Sleep(1000)
                Return files.OrderBy(Function(f) File.GetLastWriteTime(f)).Select(Function(f) PdfText(f)).ToList()
            End If
            ' The timeout message reports how many jobs arrived, for example "1 of 4 print jobs
            ' arrived."
            If Now > until Then Throw New TimeoutException(files.Length & " of " & jobs & " print jobs arrived.")
            Threading.Thread.Sleep(250)
        Loop
    End Function

    Private Shared Function PdfText(pdf As String, Optional options As String = "") As String
        ' "-" sends pdftotext's output to standard output. The whole stream is read before
        ' WaitForExit, so a full pipe cannot stall the child process.
        Dim run = Process.Start(New ProcessStartInfo("pdftotext", options & " """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = run.StandardOutput.ReadToEnd()
        run.WaitForExit()
        Return text
    End Function

    Private Shared Sub ShowLead(index As Integer)
        Manager.lvMain.Items(index).Focused = True
        Manager.lvMain.Items(index).Selected = True
        ' Selecting the item and clicking View opens that lead's details, from which it is
        ' printed.
        Manager.btnView.PerformClick()
    End Sub

    <Fact>
    Public Sub PrintedLeadHoldsItsTitleStatusAndCalendarEntries()
        LeadManagerTests.StartLeadManager()
        ClearPrinted()
        ' OK answers the system print dialog that the print button opens.
        Answer(DialogResult.OK) ' print dialog
        Run(Sub()
                Dim id = MenuAndCalendarTests.AddLead("Print Engineer")
                MenuAndCalendarTests.AddCalendarEntry(1, "Panel interview", Now.AddDays(2), New Date(9000, 12, 31), 0, id)
                MenuAndCalendarTests.AddCalendarEntry(0, "Send portfolio", Now.AddDays(1), New Date(9000, 12, 31), 0, id)
                ShowLead(0)
                Manager.btnPrintLead.PerformClick()
            End Sub)
        ' The printed lead shows its status, and its linked entries labelled "Event" for type 1
        ' and "Task" for type 0.
        Dim text = Printed(1)(0)
        Assert.Contains("Print Engineer", text)
        Assert.Matches("Status:\s+New", text)
        Assert.Matches("Event:\s+Panel interview", text)
        Assert.Matches("Task:\s+Send portfolio", text)
    End Sub

    <Fact>
    Public Sub PrintAllJobLeadsPrintsOneJobPerLead()
        LeadManagerTests.StartLeadManager()
        ClearPrinted()
        Answer(DialogResult.OK)
        Run(Sub()
                MenuAndCalendarTests.AddLead("First Lead")
                MenuAndCalendarTests.AddLead("Second Lead")
                ' With the leads tab showing, File > Print prints each lead as its own job, so
                ' each of the two jobs contains only its own title.
                Manager.mnuFilePrint.PerformClick()
            End Sub)
        Dim jobs = Printed(2)
        Assert.Equal(2, jobs.Count)
        Assert.Single(jobs, Function(t) t.Contains("First Lead") AndAlso Not t.Contains("Second Lead"))
        Assert.Single(jobs, Function(t) t.Contains("Second Lead") AndAlso Not t.Contains("First Lead"))
    End Sub

    ''' <summary>Prints the calendar from File > Print in the mode that choose picks.</summary>
    Private Shared Sub PrintCalendar(choose As Func(Of frmPrintCalendarEntries, RadioButton))
        ' The handler ticks the chosen mode and posts the Print click with BeginInvoke. The click
        ' then runs from the message queue once the dialog is up and its modal loop is running.
        ' The following OK answers the print dialog that comes after it.
        Answer(Sub(f)
                   Dim dialog = DirectCast(f, frmPrintCalendarEntries)
                   choose(dialog).Checked = True
                   dialog.BeginInvoke(CType(Sub() dialog.btnPrint.PerformClick(), MethodInvoker))
               End Sub)
        Answer(DialogResult.OK)
        Run(Sub() Manager.mnuFilePrint.PerformClick())
    End Sub

    <Fact>
    Public Sub EachCalendarPrintModePrintsItsEntries()
        LeadManagerTests.StartLeadManager()
        ClearPrinted()
        Run(Sub()
                MenuAndCalendarTests.AddCalendarEntry(1, "Career fair", Now.AddDays(2), New Date(9000, 12, 31), 0, -1)
                MenuAndCalendarTests.AddCalendarEntry(0, "Update resume", Now.AddDays(1), New Date(9000, 12, 31), 0, -1)
                Manager.mnuViewCalendar.PerformClick()
                Manager.comboCalendarView.Text = "All Calendar Entries"
            End Sub)
        ' The four jobs come back in print order. To-do only holds the type 0 task, reminders only
        ' holds the type 1 event, all holds both, and selected holds just the selected event.
        PrintCalendar(Function(d) d.radioPrintTODOListOnly)
        PrintCalendar(Function(d) d.radioPrintRemindersOnly)
        PrintCalendar(Function(d) d.radioPrintAllCalendarItems)
        Run(Sub() CalendarTests.SelectItem(Manager.lvEvents, "Career fair"))
        PrintCalendar(Function(d) d.radioPrintSelectedCalendarEntry)

        Dim jobs = Printed(4)
        Assert.Contains("Update resume", jobs(0)) : Assert.DoesNotContain("Career fair", jobs(0))
        Assert.Contains("Career fair", jobs(1)) : Assert.DoesNotContain("Update resume", jobs(1))
        Assert.Contains("Career fair", jobs(2)) : Assert.Contains("Update resume", jobs(2))
        Assert.Contains("Career fair", jobs(3)) : Assert.DoesNotContain("Update resume", jobs(3))
    End Sub

    <Fact>
    Public Sub CalendarPrintsNameOnlyTheLeadThatAnEntryLinksTo()
        ' A link may name a lead that is not there, as after a restore, which gives leads new ids.
        LeadManagerTests.StartLeadManager()
        ClearPrinted()
        Run(Sub()
                ' Lead id 7 names no stored lead, so the printout says the entry is linked to no
                ' job lead.
                MenuAndCalendarTests.AddCalendarEntry(1, "Career fair", Now.AddDays(1), New Date(9000, 12, 31), 0, 7)
                Manager.mnuViewCalendar.PerformClick()
                Manager.comboCalendarView.Text = "All Calendar Entries"
                CalendarTests.SelectItem(Manager.lvEvents, "Career fair")
            End Sub)
        PrintCalendar(Function(d) d.radioPrintSelectedCalendarEntry)
        Assert.Matches("Career fair[\s\S]*Linked to:\s+\(Not Linked to any Job Lead\)", Printed(1)(0))

        ClearPrinted()
        Run(Sub()
                Dim id = MenuAndCalendarTests.AddLead("Engineer")
                MenuAndCalendarTests.AddCalendarEntry(1, "Panel interview", Now.AddDays(2), New Date(9000, 12, 31), 0, id)
                ' Here id + 1 names no lead, so only "Panel interview" prints "Linked to:
                ' Engineer", and exactly once.
                MenuAndCalendarTests.AddCalendarEntry(1, "Offer talk", Now.AddDays(3), New Date(9000, 12, 31), 0, id + 1)
            End Sub)
        PrintCalendar(Function(d) d.radioPrintAllCalendarItems)
        Dim text = Printed(1)(0)
        Assert.Matches("Panel interview[\s\S]*Linked to:\s+Engineer", text)
        Assert.Single(System.Text.RegularExpressions.Regex.Matches(text, "Linked to:\s+Engineer"))
    End Sub

    <Fact>
    Public Sub LongLeadPrintsOnSeveralPagesWithNothingLost()
        LeadManagerTests.StartLeadManager()
        ClearPrinted()
        ' 120 note lines plus 2000 words on one line make the lead run over several pages.
        Dim notes = String.Join(vbCrLf, Enumerable.Range(1, 120).Select(Function(i) "Note line " & i)) &
            vbCrLf & String.Join(" ", Enumerable.Range(1, 2000).Select(Function(i) "word" & i))
        Answer(DialogResult.OK)
        Run(Sub()
                MenuAndCalendarTests.AddLead("Long Lead", notes)
                ShowLead(0)
                Manager.btnPrintLead.PerformClick()
            End Sub)
        Dim text = Printed(1)(0)
        ' pdftotext ends each page with a form feed, so a one-page text splits into 2 pieces and
        ' more than 2 means several pages.
        Assert.True(text.Split(ControlChars.FormFeed).Length > 2, "expected more than one page")
        ' Lines are split on both line feeds and form feeds, so no note line is missed at a page
        ' break. The note lines must then read 1 to 120, in order and each once.
        Dim lines = text.Split(New Char() {ControlChars.Lf, ControlChars.FormFeed}).Where(Function(l) l.StartsWith("Note line ")).ToList()
        Assert.Equal(Enumerable.Range(1, 120).Select(Function(i) "Note line " & i), lines)
        ' The words must appear as word1 to word2000 in order, so none is lost or repeated where a
        ' line wraps or a page ends.
        Dim words = System.Text.RegularExpressions.Regex.Matches(text, "\bword\d+\b").Cast(Of System.Text.RegularExpressions.Match)().Select(Function(m) m.Value)
        Assert.Equal(Enumerable.Range(1, 2000).Select(Function(i) "word" & i), words)
    End Sub
End Class
