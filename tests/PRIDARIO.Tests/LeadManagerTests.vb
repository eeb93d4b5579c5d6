Imports System.Windows.Forms

Public Class LeadManagerTests

    ''' <summary>Starts the program inside its trial and opens the Lead Manager with "Try it out!",
    ''' with one saved lead when a title is given.</summary>
    Friend Shared Sub StartLeadManager(Optional savedLead As String = Nothing)
        ' Setup runs in a fixed order: NewRun, then SetMisc, then either an answer for the opening
        ' message or a stored lead. Only after that does the Run that shows the startup form, so
        ' each piece is in place before the form reads it. SetMisc's arguments are passed exactly
        ' as they stand.
        NewRun()
        StartupTests.SetMisc(1, Now, "00000-00000-00000-00000-00000")
        If savedLead Is Nothing Then
            ' With no stored leads the Lead Manager raises a message when it opens. The OK is
            ' supplied here, before the Run that opens it, so that message is answered.
            Answer(DialogResult.OK) ' no job leads yet
        Else
            ' The lead goes through its own new dataset and adapter straight to storage. It is
            ' therefore already there when the Lead Manager first loads, and no "No Job Leads"
            ' message needs an answer.
            Dim ds As New edbDataSet()
            DataLayerTests.NewLead(ds, savedLead)
            ' "Call New ..." is the VB form for calling a method on a new object without keeping a
            ' variable for it.
            Call New leadsTableAdapter().Update(ds)
        End If
        ' The Lead Manager is opened the way a user would open it, through the startup form's
        ' evaluate button. Timer1 is then switched off so its ticks stay out of the test;
        ' WaitForReminder switches it back on when a reminder is wanted.
        Run(Sub()
                PRIDARIO.My.MyProject.Forms.frmStartup.Show()
                PRIDARIO.My.MyProject.Forms.frmStartup.btnEvaluate.PerformClick()
                Manager.Timer1.Enabled = False
            End Sub)
        ' Startup messages are cleared, so Dialogs(0) in each test is the first message that test
        ' itself caused.
        Dialogs.Clear()
    End Sub

    ''' <summary>
    ''' A new adapter reads the table back from storage, so assertions check what was really saved
    ''' rather than the Lead Manager's in-memory dataset.
    ''' </summary>
    Private Shared Function SavedLeads() As edbDataSet.leadsDataTable
        Return New leadsTableAdapter().GetData()
    End Function

    <Fact>
    Public Sub LeadIsCreatedEditedCancelledAndDeleted()
        StartLeadManager()
        ' This answers the warning that the empty-title save in the next Run raises.
        Answer(DialogResult.OK) ' empty title
        Run(Sub()
                Manager.btnNew.PerformClick()
                Assert.Same(Manager.tabDetails, Manager.TabControl1.SelectedTab)
                Assert.Equal("New", Manager.comboLeadStatus.Text)
                Manager.btnSaveDetails.PerformClick()
            End Sub)
        ' An empty title is refused with a message, and nothing is written.
        Assert.Contains("Enter Job Title", Dialogs(0))
        Assert.Equal(0, SavedLeads().Count)

        ' A valid save locks the title box (ReadOnly) and lists the lead, so the list holds
        ' exactly one item.
        Run(Sub()
                Manager.tbJobTitle.Text = "Engineer"
                Manager.tbJobDetails.Text = "Builds things"
                Manager.btnSaveDetails.PerformClick()
                Assert.True(Manager.tbJobTitle.ReadOnly)
                Assert.Equal(1, Manager.lvMain.Items.Count)
            End Sub)
        ' The row is kept for its id, which links the calendar entry added before the delete.
        Dim saved = SavedLeads()(0)
        Assert.Equal("Engineer", saved.title)
        Assert.Equal("New", saved.status)
        Assert.Equal(Now.Date, saved.dateadded)

        ' Unlock and Save writes the new title and status. The second unlock is then cancelled,
        ' which puts back the saved title and locks the box again; storage still holds "Senior
        ' Engineer".
        Run(Sub()
                Manager.btnUnlockDetails.PerformClick()
                Manager.tbJobTitle.Text = "Senior Engineer"
                Manager.comboLeadStatus.Text = "Application Submitted"
                Manager.btnSaveDetails.PerformClick()
                Manager.btnUnlockDetails.PerformClick()
                Manager.tbJobTitle.Text = "Not saved"
                Manager.btnCancel.PerformClick()
                Assert.Equal("Senior Engineer", Manager.tbJobTitle.Text)
                Assert.True(Manager.tbJobTitle.ReadOnly)
            End Sub)
        Assert.Equal("Senior Engineer", SavedLeads()(0).title)
        Assert.Equal("Application Submitted", SavedLeads()(0).status)

        ' Yes answers the delete confirmation raised by btnDelete below.
        Answer(DialogResult.Yes)
        Run(Sub()
                ' A calendar entry is linked to the lead by saved.id, so the delete's effect on
                ' links can be checked. After the delete the entry is still stored, but its
                ' calleadlink reads -1 instead of the removed id.
                Manager.EdbDataSet.calendar.AddcalendarRow(1, Now.AddDays(1), New Date(9000, 12, 31), 0, "Interview", "At ten", saved.id, 0, 0)
                Manager.CalendarTableAdapter.Update(Manager.EdbDataSet)
                Manager.RefreshAllData()
                Manager.btnBack.PerformClick()
                ' Focused and Selected are both set, as a mouse click would set them, before
                ' Delete acts on the list.
                Manager.lvMain.Items(0).Focused = True
                Manager.lvMain.Items(0).Selected = True
                Manager.btnDelete.PerformClick()
                Assert.Equal(0, Manager.lvMain.Items.Count)
                ' Deleting removes the details tab from the tab control altogether, rather than
                ' leaving it in place but unselected.
                Assert.DoesNotContain(Manager.tabDetails, Manager.TabControl1.TabPages.Cast(Of TabPage))
            End Sub)
        Assert.Equal(0, SavedLeads().Count)
        Assert.Equal(-1, New calendarTableAdapter().GetData()(0).calleadlink)
    End Sub

    <Fact>
    Public Sub LeadSavedFromTheInternetJobBrowserIsListed()
        StartLeadManager()
        ' OK answers the "Added Job Lead" confirmation that the browser's save shows.
        Answer(DialogResult.OK) ' added
        Run(Sub()
                Manager.btnBrowser.PerformClick()
                Dim browser = PRIDARIO.My.MyProject.Forms.frmInternetSearch
                browser.tbJobTitle.Text = "Analyst"
                browser.tbJobDetails.Text = "Reads numbers"
                browser.btnSaveLead.PerformClick()
            End Sub)
        Assert.Contains("Added Job Lead", Dialogs(0))
        ' The lead saved from the browser form appears in the Lead Manager's list with status
        ' "New" in the second column.
        Run(Sub()
                Assert.Equal("Analyst", Manager.lvMain.Items(0).Text)
                Assert.Equal("New", Manager.lvMain.Items(0).SubItems(1).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SavedLeadsAreListedAtStartWithNoMessage()
        StartLeadManager("Engineer") ' a "No Job Leads" message would be unanswered and fail here
        ' Assert.Equal on arrays compares element by element, so exactly one lead must be listed.
        Run(Sub() Assert.Equal({"Engineer"}, ListedTitles()))
    End Sub

    <Fact>
    Public Sub ViewLeadDetailsWithNoLeadSelectedStaysOnJobLeads()
        StartLeadManager()
        ' A lead is listed but none is selected; the view-details menu then leaves the Job Leads
        ' tab selected.
        Run(Sub()
                MenuAndCalendarTests.AddLead("Engineer")
                Manager.mnuViewLeadDetails.PerformClick()
                Assert.Same(Manager.tabLeads, Manager.TabControl1.SelectedTab)
            End Sub)
    End Sub

    Private Shared Function ListedTitles() As String()
        ' Returns the list's item titles in their shown order, so sort and filter checks can
        ' compare whole arrays.
        Return CalendarTests.Titles(Manager.lvMain)
    End Function

    Private Shared Function StatusNode(status As String) As TreeNode
        ' The root node carries "All Job Leads" and its direct children carry the statuses. Only
        ' the root and those children are searched, and First throws InvalidOperationException
        ' when no child has the text.
        Dim root = Manager.tvLeads.Nodes(0)
        Return If(root.Text = status, root, root.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = status))
    End Function

    ''' <summary>Adds a lead with this status through the Lead Manager's adapter.</summary>
    Private Shared Sub AddLeadWithStatus(title As String, status As String)
        ' AddLead saves the lead with the default status. The status is then changed on the same
        ' in-memory row, found by its id, saved through the Lead Manager's adapter and reloaded,
        ' so list and tree see it.
        Dim id = MenuAndCalendarTests.AddLead(title)
        Manager.EdbDataSet.leads.FindByid(id).status = status
        Manager.LeadsTableAdapter.Update(Manager.EdbDataSet)
        Manager.RefreshAllData()
    End Sub

    <Fact>
    Public Sub StatusTreeFiltersAndColumnsSortTheLeadList()
        StartLeadManager()
        Run(Sub()
                AddLeadWithStatus("Banker", "New")
                AddLeadWithStatus("Clerk", "Application Submitted")
                AddLeadWithStatus("Analyst", "Application Submitted")
                ' Selecting a status node filters the list to that status. lblTotalView counts the
                ' shown leads (2 here) and lblTotal counts all leads (3).
                Manager.tvLeads.SelectedNode = StatusNode("Application Submitted")
                Assert.Equal({"Analyst", "Clerk"}, ListedTitles())
                Assert.Equal("2", Manager.lblTotalView.Text)
                Assert.Equal("3", Manager.lblTotal.Text)
                Manager.tvLeads.SelectedNode = StatusNode("Interview Scheduled")
                Assert.Empty(ListedTitles())
                Manager.tvLeads.SelectedNode = StatusNode("All Job Leads")
                Assert.Equal({"Analyst", "Banker", "Clerk"}, ListedTitles())
                Assert.Equal("3", Manager.lblTotalView.Text)

                ' The first click on the Status column sorts ascending. "Application Submitted"
                ' comes before "New", so Banker lands last at index 2; the second click reverses
                ' the order and Banker moves to first.
                CalendarTests.ClickColumn(Manager.lvMain, 1) ' Status
                Assert.Equal("Banker", ListedTitles()(2))
                CalendarTests.ClickColumn(Manager.lvMain, 1)
                Assert.Equal("Banker", ListedTitles()(0))
                ' Title sorting works the same way, ascending and then descending: Analyst,
                ' Banker, Clerk, then Clerk, Banker, Analyst.
                CalendarTests.ClickColumn(Manager.lvMain, 0) ' Job Title
                Assert.Equal({"Analyst", "Banker", "Clerk"}, ListedTitles())
                CalendarTests.ClickColumn(Manager.lvMain, 0)
                Assert.Equal({"Clerk", "Banker", "Analyst"}, ListedTitles())

                ' Selecting a lead fills the quick-view pane with its title and with the "About "
                ' description that AddLead stored.
                Manager.lvMain.Items(0).Focused = True
                Manager.lvMain.Items(0).Selected = True
                Assert.Equal("Clerk", Manager.lblSelectedJobTitle.Text)
                Assert.Equal("About Clerk", Manager.tbQuickViewDescription.Text)
            End Sub)
    End Sub

    ''' <summary>Drags the listed lead onto a status node with the mouse, as a user does.</summary>
    Private Shared Sub DragLeadTo(title As String, status As String, Optional answerWith As DialogResult = DialogResult.None)
        Dim from, target As Drawing.Point
        ' The points are read inside Run because the controls live on the UI thread, then
        ' converted to screen coordinates for the real pointer. They sit 20 px into the item and
        ' 10 px into the node, halfway down each.
        Run(Sub()
                Dim item = Manager.lvMain.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = title)
                from = Manager.lvMain.PointToScreen(New Drawing.Point(item.Bounds.X + 20, item.Bounds.Y + item.Bounds.Height \ 2))
                Dim node = StatusNode(status)
                target = Manager.tvLeads.PointToScreen(New Drawing.Point(node.Bounds.X + 10, node.Bounds.Y + node.Bounds.Height \ 2))
            End Sub)
        ' The answer is set before the drag starts, because the drop itself may raise the message.
        If answerWith <> DialogResult.None Then Answer(answerWith)
        ' xdotool moves the real pointer. It presses at the item, moves 10 px diagonally so the
        ' drag begins, stops at the midpoint, goes on to the node and releases, pausing 0.3 s
        ' between steps. For example, from (100,200) to (40,300) the midpoint is (70,250), using
        ' integer division.
        Dim drag = Process.Start("xdotool", String.Format("mousemove {0} {1} mousedown 1 sleep 0.3 mousemove {2} {3} sleep 0.3 mousemove {4} {5} sleep 0.3 mousemove {6} {7} sleep 0.3 mouseup 1 sleep 1",
                                                            from.X, from.Y, from.X + 10, from.Y + 10, (from.X + target.X) \ 2, (from.Y + target.Y) \ 2, target.X, target.Y))
        drag.WaitForExit()
        ' After xdotool exits, DoEvents in Run lets the form handle the drop messages still
        ' queued.
        Run(Sub() Application.DoEvents())
    End Sub

    <Fact>
    Public Sub DroppingALeadOnAStatusChangesIt()
        StartLeadManager()
        Run(Sub()
                AddLeadWithStatus("Clerk", "Application Submitted")
                Dim lead = Manager.EdbDataSet.leads(0)
                ' datemodified is set three days back, so that a status change can be seen
                ' resetting it to today.
                lead.datemodified = Now.Date.AddDays(-3)
                Manager.LeadsTableAdapter.Update(Manager.EdbDataSet)
                Manager.RefreshAllData()
                Manager.Build_lvMain(Manager.strView)
            End Sub)
        ' Dropping on the lead's own status or on "All Job Leads" changes nothing and asks
        ' nothing, so Dialogs stays empty.
        DragLeadTo("Clerk", "Application Submitted")
        DragLeadTo("Clerk", "All Job Leads")
        Assert.Empty(Dialogs)
        Assert.Equal("Application Submitted", New leadsTableAdapter().GetData()(0).status)
        ' Dropping on a different status asks exactly once ("Change Status"). Yes saves the new
        ' status and today's date.
        DragLeadTo("Clerk", "Interview Scheduled", DialogResult.Yes)
        Assert.Contains("Change Status", Dialogs.Single())
        Dim saved = New leadsTableAdapter().GetData()(0)
        Assert.Equal("Interview Scheduled", saved.status)
        Assert.Equal(Now.Date, saved.datemodified)
    End Sub

    <Fact>
    Public Sub AssociatedFilesComeBackOnlyOnOkAndAreSaved()
        StartLeadManager()
        ' "N" formats the GUID as 32 hex digits without hyphens, giving a fresh folder for the two
        ' files.
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "resume.pdf"), "resume")
        File.WriteAllText(Path.Combine(folder, "cover.pdf"), "cover")
        ' Each AnswerFile is given before the Run whose button opens the file dialog, one path per
        ' select click and in the same order.
        AnswerFile(Path.Combine(folder, "resume.pdf"))
        Run(Sub()
                MenuAndCalendarTests.AddLead("Engineer")
                Manager.lvMain.Items(0).Focused = True
                Manager.lvMain.Items(0).Selected = True
                Manager.btnView.PerformClick()
                Manager.btnUnlockDetails.PerformClick()
                Manager.btnManageFiles.PerformClick()
                Dim fileManager = PRIDARIO.My.MyProject.Forms.frmFileManager
                fileManager.btnSelectResume.PerformClick()
                Assert.Equal("resume.pdf", fileManager.lblResumeName.Text)
                ' Cancel in the file manager drops the chosen resume, so the lead's resume label
                ' stays empty.
                fileManager.btnCancel.PerformClick()
                Assert.Equal("", Manager.lblResumeDisplay.Text)
            End Sub)
        AnswerFile(Path.Combine(folder, "resume.pdf"))
        AnswerFile(Path.Combine(folder, "cover.pdf"))
        Run(Sub()
                Manager.btnManageFiles.PerformClick()
                Dim fileManager = PRIDARIO.My.MyProject.Forms.frmFileManager
                fileManager.btnSelectResume.PerformClick()
                fileManager.btnSelectCover.PerformClick()
                ' The cover is chosen and then removed before OK, so its label reads "None" and
                ' the resume keeps its file name.
                fileManager.btnRemoveCover.PerformClick()
                fileManager.btnOK.PerformClick()
                Assert.Equal("resume.pdf", Manager.lblResumeDisplay.Text)
                Assert.Equal("None", Manager.lblCoverDisplay.Text)
                Manager.btnSaveDetails.PerformClick()
            End Sub)
        ' After Save, resumepath holds the bare file name "resume.pdf" rather than the full path,
        ' and coverpath holds "None".
        Dim saved = SavedLeads()(0)
        Assert.Equal("resume.pdf", saved.resumepath)
        Assert.Equal("None", saved.coverpath)
    End Sub
End Class
