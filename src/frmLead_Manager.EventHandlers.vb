' Handles the lead manager window's events: a timer that raises calendar reminders, the lead tree
' and list, the lead detail and calendar tabs, and the menu commands. Most handlers set shared
' form fields, such as selected ids, sort toggles and new-or-edit flags, and then call list
' builders such as Build_lvMain and UpdateCalendarEntries or open another form's default instance.
' Selecting a lead in lvMain stores its database id, which the quick view and the calendar-item
' list then use. Selecting a calendar entry in lvEvents, lvToDo or lvCalItem stores its calid in
' intselectedCalendarItem for the view, edit and delete buttons. Changes to lead and calendar rows
' are made on EdbDataSet and written back at once through the table adapters.
#Region "Imports"
Imports System.Data.SqlServerCe
Imports System.Data.OleDb
#End Region

Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

#Region "Reminder Popup"

    ''' <summary>
    ''' Scans calendar rows whose calremind is 1 or 4 and opens a reminder window for each one that
    ''' is due. A row at 4 has already fired and is shown again on every tick unless its window is
    ''' still open. A row at 1 fires when its reminder time is less than a second ahead, or at once
    ''' if that time has passed and the title lacks the "(Dismissed) " prefix; it is then switched
    ''' to 4 and saved.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopped while the tick runs so that no further Tick arrives during the DoEvents calls
        ' and one-second pauses below.
        Timer1.Enabled = False

        If blnMaintenance = False Then

            Dim intCalLeadID As Integer = 0
            ' Reset on each tick so that no values from an earlier reminder remain when no row
            ' fires.
            intReminderNotifyID = -1
            strReminderNotifyTitle = ""
            strReminderNotifyDetails = ""
            datReminderNotifyDate = Now

            Dim dTable As DataTable = EdbDataSet.Tables("calendar")
            Dim drow() As DataRow = dTable.Select("calremind = '1' or calremind = '4'")
            ' Rows are typed As Object, so the column reads below are late bound.
            For Each row As Object In drow

                ' Fired reminders are tested first, so a row at 4 never reaches the time tests of
                ' the other branches.
                If row.calremind = 4 Then  'snooze notification

                    Dim frmRemind As New frmReminder
                    intReminderNotifyID = CInt(row.calid)
                    strReminderNotifyTitle = CStr(row.caltitle)
                    strReminderNotifyDetails = CStr(row.caldetails)
                    datReminderNotifyDate = CDate(row.caldatedue)

                    ' A calleadlink of -1 means no linked lead; otherwise the lead's position is
                    ' found by id in LeadsBindingSource and its title goes to strLeadLink.
                    intCalLeadID = CInt(row.calleadlink)
                    If intCalLeadID <> -1 Then
                        Dim rowLead As Integer = LeadsBindingSource.Find("id", intCalLeadID)
                        strLeadLink = EdbDataSet.leads(rowLead).title
                    Else
                        strLeadLink = ""
                    End If

                    ' Open reminder windows are recognised by their caption and their
                    ' intReminderID, read late bound, so one entry never gets a second window
                    ' while its first is still open.
                    Dim blnNotifyViewOpen As Boolean = False
                    For Each frm As Object In My.Application.OpenForms
                        If frm.Text = strWindowTitle & " - Calendar Reminder" Then
                            If frm.intReminderID = intReminderNotifyID Then
                                blnNotifyViewOpen = True
                            End If
                        End If
                    Next

                    If blnNotifyViewOpen = False Then
                        'legacy code is sound so just reuse it by assigning row fields to globl variable fields
                        frmRemind.Show()
                        ' DoEvents lets the new window process its pending messages before the
                        ' one-second pause, which also spaces out the windows when several
                        ' reminders fire in one tick.
                        Application.DoEvents()
                        System.Threading.Thread.Sleep(1000)
                    End If

                ElseIf row.caldateremind > Now And _
                       row.caldateremind < DateAdd(DateInterval.Second, 1, Now) Then
                    '6-22-11 - added above line to catch time changes to the system time causing the reminders to be skipped.

                    Dim frmRemind As New frmReminder

                    ' Fires when the reminder time is strictly after now and less than one second
                    ' ahead. Example: a tick at 09:00:00.400 with a reminder at 09:00:00.900 fires
                    ' here; a reminder exactly at the tick time fails both strict tests and is
                    ' taken by the past-due branch on a later tick.
                    intReminderNotifyID = CInt(row.calid)
                    strReminderNotifyTitle = CStr(row.caltitle)
                    strReminderNotifyDetails = CStr(row.caldetails)
                    datReminderNotifyDate = CDate(row.caldatedue)

                    intCalLeadID = CInt(row.calleadlink)
                    If intCalLeadID <> -1 Then
                        Dim rowLead As Integer = LeadsBindingSource.Find("id", intCalLeadID)
                        strLeadLink = EdbDataSet.leads(rowLead).title
                    Else
                        strLeadLink = ""
                    End If

                    ' The row is set to 4 and saved before its window opens, so later ticks take
                    ' the first branch instead of firing it again. Find gives the entry's
                    ' position, which is used as the index into the calendar table.
                    Dim intRowCalEvent As Integer = 0
                    intRowCalEvent = CalendarBindingSource.Find("calid", intReminderNotifyID)
                    EdbDataSet.calendar(intRowCalEvent).calremind = 4
                    CalendarTableAdapter.Update(EdbDataSet)

                    frmRemind.Show()
                    Application.DoEvents()
                    System.Threading.Thread.Sleep(1000)

                ElseIf row.caldateremind < Now And _
                       Strings.Left(row.caltitle, 12) <> "(Dismissed) " Then 'REMIND ON STARTUP FEATURE - 05-26-11
                    Dim frmRemind As New frmReminder

                    ' Reached for rows at 1 whose reminder time has already passed, unless the
                    ' title starts with the 12-character "(Dismissed) " prefix. A reminder more
                    ' than a second in the future matches no branch and waits for a later tick.
                    intReminderNotifyID = CInt(row.calid)
                    strReminderNotifyTitle = CStr(row.caltitle)
                    strReminderNotifyDetails = CStr(row.caldetails)
                    datReminderNotifyDate = CDate(row.caldatedue)

                    intCalLeadID = CInt(row.calleadlink)
                    If intCalLeadID <> -1 Then
                        Dim rowLead As Integer = LeadsBindingSource.Find("id", intCalLeadID)
                        strLeadLink = EdbDataSet.leads(rowLead).title
                    Else
                        strLeadLink = ""
                    End If

                    Dim intRowCalEvent1 As Integer = 0
                    intRowCalEvent1 = CalendarBindingSource.Find("calid", intReminderNotifyID)
                    ' As in the branch above, marking the row 4 and saving keeps it from firing
                    ' through this branch again.
                    EdbDataSet.calendar(intRowCalEvent1).calremind = 4
                    CalendarTableAdapter.Update(EdbDataSet)

                    frmRemind.Show()
                    Application.DoEvents()
                    System.Threading.Thread.Sleep(1000)
                End If
            Next

            ' Reloads the calendar table after the updates above, so the next tick works on
            ' current rows.
            CalendarTableAdapter.Fill(EdbDataSet.calendar)
            ' When blnReminderChanged is true, the calendar lists are rebuilt and the flag is
            ' cleared, so each change causes one rebuild.
            If blnReminderChanged = True Then
                UpdateCalendarEntries()
                blnReminderChanged = False
            End If

        End If

        ' Restarted whether or not blnMaintenance skipped the checks.
        Timer1.Enabled = True
    End Sub

#End Region

#Region "Tab Control"

    Private Sub TabControl1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
            TabControl1.MouseDown

        ' A mouse press on the tabs runs ValidateDetailsTab before any switch happens; the switch
        ' itself then runs ValidateTabChange.
        ValidateDetailsTab()

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            TabControl1.SelectedIndexChanged

        ValidateTabChange()

    End Sub

#End Region

#Region "Menu"

    Private Sub btnBrowser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowser.Click

        ' blnExistingLead is set on the search form's default instance before Show, so the value
        ' is in place when the form appears.
        frmInternetSearch.blnExistingLead = False
        frmInternetSearch.Show()

    End Sub

#End Region

    Private Sub btnCreateNewLead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnNew.Click, mnuFileCreateNewLead.Click

        CreateNewLead()

    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnView.Click, mnuViewLeadDetails.Click

        ' The check guards both the button and the menu item against running with no lead
        ' selected.
        If lvMain.SelectedItems.Count > 0 Then ViewJobLeadDetail()

    End Sub

    Private Sub btnViewJobSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnViewJobSite.Click

        ' Opens the selected lead's webpage in the shared search form and turns off its save,
        ' clear, go, site list and configure controls, so the form only shows the existing lead's
        ' page.
        frmInternetSearch.WebBrowser1.Navigate(tbWebpage.Text)
        frmInternetSearch.btnSaveLead.Enabled = False
        frmInternetSearch.btnClearLead.Enabled = False
        frmInternetSearch.btnGo.Enabled = False
        frmInternetSearch.comboSites.Enabled = False
        frmInternetSearch.lblConfigure.Enabled = False
        frmInternetSearch.blnExistingLead = True

        frmInternetSearch.Show()

    End Sub

    Private Sub btnDeleteLead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnDelete.Click

        DeleteLead()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnExit.Click, mnuFileExit.Click

        Me.Close()

    End Sub

#Region "TreeView Functions And Subs"

    ''' <summary>
    ''' Lists the leads for the clicked node: the node text becomes strView, which is passed to
    ''' Build_lvMain.
    ''' </summary>
    Private Sub tvLeads_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) _
        Handles tvLeads.AfterSelect

        ' blnShowLeadDetails is cleared before ValidateDetailsTab and set again only if the
        ' rebuilt list has items.
        blnShowLeadDetails = False
        ValidateDetailsTab()

        strView = sender.SelectedNode.Text

        Dim intNode = 0
        Dim intSubNode = 0

        ' Resets the top-level nodes and their direct children to a new regular 8-point font built
        ' from the form's font name; deeper levels are not touched.
        For intNode = 0 To tvLeads.Nodes.Count - 1
            tvLeads.Nodes(intNode).NodeFont = New Font(Me.Font.Name, 8, FontStyle.Regular)
            For intSubNode = 0 To tvLeads.Nodes(intNode).Nodes.Count - 1
                tvLeads.Nodes(intNode).Nodes(intSubNode).ForeColor = Color.Black
                tvLeads.Nodes(intNode).Nodes(intSubNode).NodeFont = New Font(Me.Font.Name, 8, FontStyle.Regular)
            Next
        Next

        tvLeads.SelectedNode.NodeFont = New Font(Me.Font.Name, 8, FontStyle.Bold)

        ' Each view change restarts sorting by title.
        strLeadsSort = "title" ' 5-29-11
        Build_lvMain(strView)

        ' Focusing the first item does not select it, so lead data is loaded by
        ' lvMain_ItemSelectionChanged when a selection is made, not here.
        If lvMain.Items.Count > 0 Then
            lvMain.Items(0).Focused = True
            blnShowLeadDetails = True
        End If

    End Sub

#End Region

#Region "Main ListView Functions And Subs"

    Private Sub lvMain_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvMain.DoubleClick

        If lvMain.SelectedItems.Count > 0 Then
            ' PerformClick sends the double-click through btnView_Click and its selection check.
            btnView.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Keeps the quick-view panel and the lead buttons in step with the list selection. It relies
    ''' on the column layout where SubItems(1) holds the status and SubItems(4) holds the database
    ''' id.
    ''' </summary>
    Private Sub lvMain_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles lvMain.ItemSelectionChanged

        ' With nothing selected, the quick view is cleared and the lead buttons are disabled;
        ' selectedDataBaseID keeps its last value.
        If lvMain.SelectedItems.Count = 0 Then
            selectedRow = 0
            selectedRowLeadStatus = ""
            lblSelectedJobTitle.Text = ""
            tbQuickViewDescription.Text = ""
            btnViewJobSite.Enabled = False
            btnDelete.Enabled = False
            btnView.Enabled = False
            blnShowLeadDetails = False
        Else
            selectedRow = lvMain.FocusedItem.Index
            selectedRowLeadStatus = lvMain.Items(selectedRow).SubItems(1).Text
            ' Int32.Parse throws if column 4 does not hold a whole number.
            selectedDataBaseID = Int32.Parse(lvMain.Items(selectedRow).SubItems(4).Text)

            ' GetSelectedLeadData fills the detail text boxes, and the quick view then copies from
            ' them, so it must run first.
            GetSelectedLeadData(selectedDataBaseID)

            lblSelectedJobTitle.Text = tbJobTitle.Text

            If tbJobDetails.Text = "" Then
                tbQuickViewDescription.Text = "There is no job description information entered for this Job Lead."
            Else
                tbQuickViewDescription.Text = tbJobDetails.Text
            End If

            ' View Job Site is enabled only for a lead that has a webpage.
            If tbWebpage.Text <> "" Then
                btnViewJobSite.Enabled = True
            End If
            btnDelete.Enabled = True
            btnView.Enabled = True
            blnShowLeadDetails = True

        End If

        ' Runs after blnShowLeadDetails has been set for the new selection.
        ValidateDetailsTab()

    End Sub

    ''' <summary>
    ''' Sorts the lead list by the clicked column. Mid from position 21 strips the 20-character
    ''' "ColumnHeader: Text: " prefix that ColumnHeader.ToString returns, so "ColumnHeader: Text:
    ''' Status" gives "Status".
    ''' </summary>
    Private Sub lvMain_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvMain.ColumnClick

        Dim colHeader As ColumnHeader = lvMain.Columns(e.Column)
        Dim colText As String = ""

        colText = Mid(colHeader.ToString, 21)

        ' Each column has its own toggle flag. When the clicked column's flag is True, it is set
        ' False and blnSortAscending is set True, which the trailing comments mark as descending;
        ' the next click does the opposite. The other flags are reset to True, so a newly clicked
        ' column starts descending. Example: clicking Status, Status, then Job Title gives
        ' descending by status, ascending by status, then descending by title.
        Select Case colText
            Case "Job Title"
                Me.strLeadsSort = "title"
                If blnSortTitleAscending = True Then
                    blnSortTitleAscending = False
                    blnSortStatusAscending = True
                    blnSortDateEntered = True
                    blnSortDateModified = True
                    blnSortAscending = True 'DESC
                Else
                    blnSortTitleAscending = True
                    blnSortStatusAscending = True 'reset
                    blnSortDateEntered = True
                    blnSortDateModified = True
                    blnSortAscending = False 'ASC
                End If
            Case "Status"
                Me.strLeadsSort = "status"
                If blnSortStatusAscending = True Then
                    blnSortTitleAscending = True 'reset
                    blnSortStatusAscending = False
                    blnSortDateEntered = True
                    blnSortDateModified = True
                    blnSortAscending = True 'DESC
                Else
                    blnSortTitleAscending = True
                    blnSortStatusAscending = True 'reset
                    blnSortDateEntered = True
                    blnSortDateModified = True
                    blnSortAscending = False 'ASC
                End If
            Case "Date Entered" '4-3-11
                Me.strLeadsSort = "dateadded"
                If blnSortDateEntered = True Then
                    blnSortTitleAscending = True 'reset
                    blnSortStatusAscending = True 'reset
                    blnSortDateEntered = False
                    blnSortDateModified = True
                    blnSortAscending = True 'DESC
                Else
                    blnSortTitleAscending = True
                    blnSortStatusAscending = True
                    blnSortDateEntered = True
                    blnSortDateModified = True
                    blnSortAscending = False 'ASC
                End If
            Case "Date Modified" '4-3-11
                Me.strLeadsSort = "datemodified"
                If blnSortDateModified = True Then
                    blnSortTitleAscending = True 'reset
                    blnSortStatusAscending = True 'reset
                    blnSortDateEntered = True 'reset
                    blnSortDateModified = False
                    blnSortAscending = True 'DESC - 5-10-11
                Else
                    blnSortTitleAscending = True
                    blnSortStatusAscending = True
                    blnSortDateEntered = True
                    blnSortDateModified = True
                    blnSortAscending = False 'ASC
                End If
        End Select

        ' The list is rebuilt even when the header text matched no case, in which case the
        ' previous sort is kept.
        Build_lvMain(strView)

    End Sub

    Private Sub lvMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvMain.MouseDown

        ValidateDetailsTab()

    End Sub

    ''' <summary>
    ''' Rebuilds the calendar items for the lead id held in selectedDataBaseID, which
    ''' lvMain_ItemSelectionChanged stores.
    ''' </summary>
    Private Sub lvMain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles lvMain.SelectedIndexChanged

        Clear_lvCalItems()
        Build_lvCalItems(Me.selectedDataBaseID)

    End Sub

    Private Sub lvMain_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) _
            Handles lvMain.ItemDrag

        'Set the drag node and initiate the DragDrop 

        Dim Item As ListViewItem = Nothing

        ' The status and id of the first selected item are kept in strDragStatus and intDragID;
        ' tvLeads_DragDrop reads these fields rather than the dragged item.
        strDragStatus = sender.selecteditems(0).subitems(1).Text
        intDragID = Int32.Parse(sender.selecteditems(0).subitems(4).text)

        Item = sender.selecteditems(0)
        sender.dodragdrop(Item, DragDropEffects.All)

    End Sub

    Private Sub tvLeads_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles tvLeads.DragEnter

        ' Any drag over the tree shows the move effect; the target node is decided only on drop.
        e.Effect = DragDropEffects.Move

    End Sub

    Private Sub tvLeads_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles tvLeads.DragDrop

        ' The drop point is taken from Cursor.Position converted to tree coordinates.
        Dim p As Point = tvLeads.PointToClient(Cursor.Position)
        Dim target As TreeNode = tvLeads.GetNodeAt(p)

        If target Is Nothing Then
            Exit Sub
        End If

        ' Dropping on the lead's own status node or on "All Job Leads" changes nothing.
        If target.Text = strDragStatus Then
            'do nothing - same status selected
        ElseIf target.Text = "All Job Leads" Then
            'similuates a root node
            'do nothing
        Else
            Dim msgResult As Integer = DialogResult.No
            msgResult = MessageBox.Show("Are you sure that you want to change the status of this lead to """ & target.Text & """?", strWindowTitle & " - Change Status", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If msgResult = DialogResult.Yes Then
                ' The row is found by lead id. Its status becomes the node's text and datemodified
                ' becomes today's date with no time part, and then the change is saved and the
                ' current view is rebuilt.
                Dim intPositionRow = LeadsBindingSource.Find("id", intDragID)
                EdbDataSet.leads(intPositionRow).status = target.Text
                EdbDataSet.leads(intPositionRow).datemodified = Now.Date
                LeadsTableAdapter.Update(EdbDataSet)

                Build_lvMain(strView)
            End If
        End If

    End Sub

#End Region

    Private Sub btnViewWebpage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewWebpage.Click

        ' Same read-only setup as btnViewJobSite_Click.
        frmInternetSearch.WebBrowser1.Navigate(tbWebpage.Text)
        frmInternetSearch.btnSaveLead.Enabled = False
        frmInternetSearch.btnClearLead.Enabled = False
        frmInternetSearch.btnGo.Enabled = False
        frmInternetSearch.comboSites.Enabled = False
        frmInternetSearch.lblConfigure.Enabled = False
        frmInternetSearch.blnExistingLead = True

        frmInternetSearch.Show()

    End Sub

    Private Sub btnViewWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnViewWebsite.Click

        ' Same read-only setup, but it shows the organisation website from tbOrgWebsite.
        frmInternetSearch.WebBrowser1.Navigate(tbOrgWebsite.Text)
        frmInternetSearch.btnSaveLead.Enabled = False
        frmInternetSearch.btnClearLead.Enabled = False
        frmInternetSearch.btnGo.Enabled = False
        frmInternetSearch.comboSites.Enabled = False
        frmInternetSearch.lblConfigure.Enabled = False
        frmInternetSearch.blnExistingLead = True

        frmInternetSearch.Show()

    End Sub

#Region "Job Lead Details"

    Private Sub btnUnlockDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnlockDetails.Click

        UnLockLeadDetails()

    End Sub

    Private Sub btnSaveDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDetails.Click

        SaveLead()

    End Sub

    Private Sub btnCancelLeadModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        CancelLeadEdit()

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        ' Details are locked before the view returns to the leads tab.
        LockLeadDetails()

        TabControl1.SelectedTab = tabLeads

    End Sub

#End Region

#Region "Job Lead Files"

    Private Sub btnManageFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManageFiles.Click

        frmFileManager.Show()

    End Sub

#End Region

    Private Sub btnNewCalItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCalItem.Click

        ' Both flags are set before Show so they are in place when the entry form opens;
        ' btnNewCalendarItem_Click sets only blnNewCalendarEntry.
        blnNewCalEntryFromLeadDetails = True
        blnNewCalendarEntry = True

        frmCalendarEntry.Show()

    End Sub

    Private Sub btnDelete1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete1.Click

        DeleteLead()

    End Sub

    Private Sub btnPrintLead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintLead.Click

        PrintLead()

    End Sub

#Region "Job Lead Calendar Items"

    Private Sub btnViewCalItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewCalItem.Click

        ' Opens the entry whose calid lvCalItem_SelectedIndexChanged stored in
        ' intselectedCalendarItem.
        blnNewCalendarEntry = False

        frmCalendarEntry.Show()

    End Sub

    Private Sub lvCalItem_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCalItem.DoubleClick

        If lvCalItem.SelectedItems.Count > 0 Then
            btnViewCalItem.PerformClick()
        End If

    End Sub

    Private Sub lvCalItem_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCalItem.SelectedIndexChanged

        ' The button is enabled only once an item is selected, and the item's calid is taken from
        ' its SubItems(2).
        If lvCalItem.SelectedItems.Count > 0 Then
            Dim tempInt = 0
            blnNewCalendarEntry = False

            tempInt = lvCalItem.FocusedItem.Index
            intselectedCalendarItem = Int32.Parse(lvCalItem.Items(tempInt).SubItems(2).Text) '0-based column index = 2
            btnViewCalItem.Enabled = True

        End If

    End Sub


#End Region

#Region "Calendar TAB New, View, Delete, Print"

    '############## From Calendar TAB #####################################
    Private Sub btnNewCalendarItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCalendarEntry.Click, mnuFileNewCalendarEntry.Click
        ' Marks the entry form for a new entry rather than an edit.
        blnNewCalendarEntry = True

        frmCalendarEntry.Show()

    End Sub

    Private Sub btnViewCalendarItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCalendarEntry.Click

        ' Edit mode for the entry whose calid the lvEvents or lvToDo selection handlers stored.
        blnNewCalendarEntry = False

        frmCalendarEntry.Show()

    End Sub

    Private Sub btnDeleteCalendarItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteCalendarEntry.Click

        Dim msgresult As Integer = MessageBox.Show("Are you sure that you want to DELETE this Calendar Entry?", "Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        ' Anything but Yes cancels. Button2 makes No the default, so Enter does not delete.
        If msgresult <> DialogResult.Yes Then
            Exit Sub
        End If


        ' Find gives the entry's position, and that row is deleted; Update then writes the
        ' deletion to the database.
        Dim row = CalendarBindingSource.Find("calid", intselectedCalendarItem)
        EdbDataSet.calendar.Rows(row).Delete()
        CalendarTableAdapter.Update(EdbDataSet)

        ' Both lists are sorted again when UpdateCalendarEntries rebuilds them.
        blnSortEvent = True
        blnSortToDo = True

        UpdateCalendarEntries()

        ' Nothing is selected after the rebuild, so the buttons are disabled and the id is reset
        ' to -1.
        btnEditCalendarEntry.Enabled = False
        btnDeleteCalendarEntry.Enabled = False
        intselectedCalendarItem = -1

    End Sub

    Private Sub btnPrintCalendarItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnCalendarPrint.Click

        ' Shown modally, unlike the other forms opened here.
        frmPrintCalendarEntries.ShowDialog()

    End Sub

    Private Sub btnBackToJobLeads_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackToJobLeads.Click, mnuViewJobLeads.Click

        TabControl1.SelectedTab = tabLeads

    End Sub

    Private Sub comboCalendarView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboCalendarView.SelectedIndexChanged


        ' blnSort is held False while the lists are rebuilt for the new view, and then all three
        ' sort flags are set True again. Selections and the edit and delete buttons are cleared
        ' first because the listed entries are about to change.
        blnSort = False
        blnSortEvent = True
        Me.blnSortToDo = True

        lvToDo.SelectedItems.Clear()
        lvEvents.SelectedItems.Clear()

        btnEditCalendarEntry.Enabled = False
        btnDeleteCalendarEntry.Enabled = False

        UpdateCalendarEntries()

        blnSortEvent = True
        blnSortToDo = True
        blnSort = True

    End Sub

#End Region

#Region "Job Lead Calendar Events"
    Private Sub lvEvents_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvEvents.DoubleClick

        If lvEvents.SelectedItems.Count > 0 Then
            btnEditCalendarEntry.PerformClick()
        End If

    End Sub

    Private Sub lvEvents_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles lvEvents.ItemSelectionChanged, lvToDo.ItemSelectionChanged

        ' Handles both lists: edit and delete stay enabled while either list has a selection, and
        ' the id is reset to -1 only when both are empty.
        If lvEvents.SelectedItems.Count = 0 And lvToDo.SelectedItems.Count = 0 Then
            btnEditCalendarEntry.Enabled = False
            btnDeleteCalendarEntry.Enabled = False
            intselectedCalendarItem = -1
        Else
            btnEditCalendarEntry.Enabled = True
            btnDeleteCalendarEntry.Enabled = True
        End If

    End Sub

    Private Sub lvEvents_MouseCaptureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvEvents.MouseCaptureChanged

        ' Clicking in lvEvents clears any To-Do selection, so intselectedCalendarItem always
        ' refers to one list.
        lvToDo.SelectedItems.Clear()

    End Sub

    Private Sub lvEvents_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles lvEvents.SelectedIndexChanged

        ' The focused event's calid becomes intselectedCalendarItem for the edit and delete
        ' buttons.
        If lvEvents.SelectedItems.Count > 0 Then
            intselectedCalendarItem = Int32.Parse(lvEvents.FocusedItem.SubItems(3).Text) '0-based column index = 3

            lvToDo.SelectedItems.Clear()
        End If

    End Sub

    Private Sub lvEvents_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvEvents.ColumnClick, lvToDo.ColumnClick

        ' A column click re-sorts only the list that was clicked. The other list's sort is left
        ' off for this refresh.
        blnSortEvent = sender Is lvEvents
        blnSortToDo = sender Is lvToDo
        ' sender is late bound, so the columns come from whichever list was clicked; the header
        ' text is recovered with the same Mid(…, 21) step as in lvMain_ColumnClick.
        Dim colHeader As ColumnHeader = sender.Columns(e.Column)
        Dim colText As String = ""

        colText = Mid(colHeader.ToString, 21)

        ' Headers of both lists map to three sort keys: the title columns to SortByEventName,
        ' "Event Date" and "Date Due" to SortByDueDate, and "Reminder" to SortByReminderDate. The
        ' toggle flags work as in lvMain_ColumnClick but are shared by both lists. For example,
        ' clicking Event Date in lvEvents sorts descending, and then clicking Date Due in lvToDo
        ' continues that toggle and sorts ascending.
        Select Case colText
            Case "Calendar Events", "To-Do List Items"
                EventSort = "SortByEventName"
                If blnSortCalTitleAscending = True Then
                    blnSortCalTitleAscending = False
                    blnSortCalDateAscending = True
                    blnSortCalReminderDateAscending = True
                    blnSortCalAscending = True 'DESC
                Else
                    blnSortCalTitleAscending = True
                    blnSortCalDateAscending = True
                    blnSortCalReminderDateAscending = True
                    blnSortCalAscending = False 'ASC
                End If
            Case "Event Date", "Date Due"
                EventSort = "SortByDueDate"
                If blnSortCalDateAscending = True Then
                    blnSortCalTitleAscending = True
                    blnSortCalDateAscending = False
                    blnSortCalReminderDateAscending = True
                    blnSortCalAscending = True 'DESC
                Else
                    blnSortCalTitleAscending = True
                    blnSortCalDateAscending = True
                    blnSortCalReminderDateAscending = True
                    blnSortCalAscending = False 'ASC
                End If
            Case "Reminder"
                EventSort = "SortByReminderDate"
                If blnSortCalReminderDateAscending = True Then
                    blnSortCalTitleAscending = True
                    blnSortCalDateAscending = True
                    blnSortCalReminderDateAscending = False
                    blnSortCalAscending = True 'DESC
                Else
                    blnSortCalTitleAscending = True
                    blnSortCalDateAscending = True
                    blnSortCalReminderDateAscending = True
                    blnSortCalAscending = False 'ASC
                End If
        End Select

        UpdateCalendarEntries()

    End Sub

#End Region

#Region "Job Lead Calendar To-Do List"

    Private Sub lvToDo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvToDo.DoubleClick

        If lvToDo.SelectedItems.Count > 0 Then
            btnEditCalendarEntry.PerformClick()
        End If

    End Sub

    Private Sub lvToDo_MouseCaptureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvToDo.MouseCaptureChanged

        ' As with lvEvents, a selection is kept in only one of the two lists.
        lvEvents.SelectedItems.Clear()

    End Sub

    Private Sub lvToDo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles lvToDo.SelectedIndexChanged

        If lvToDo.SelectedItems.Count > 0 Then
            ' lvToDo keeps the calid in SubItems(3).
            intselectedCalendarItem = Int32.Parse(lvToDo.FocusedItem.SubItems(3).Text) '0-based column index = 3

            lvEvents.SelectedItems.Clear()
        End If

    End Sub

    Private Sub MonthCalendar_MouseCaptureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar.MouseCaptureChanged

        ' Picking a date lists that date's entries. Setting the view rebuilds the lists through
        ' comboCalendarView_SelectedIndexChanged; when it is already set they are rebuilt here.
        If comboCalendarView.Text = "Selected Date" Then
            blnSortEvent = True
            blnSortToDo = True
            UpdateCalendarEntries()
        Else
            comboCalendarView.Text = "Selected Date"
        End If

    End Sub

#End Region

#Region "Menu Items"

    Private Sub mnuViewCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewCalendar.Click

        TabControl1.SelectedTab = tabCalendar

    End Sub

    Private Sub mnuFilePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilePrint.Click

        ' Prints what the current tab holds.
        If TabControl1.SelectedTab Is tabLeads Then
            PrintAllJobLeads()
        ElseIf TabControl1.SelectedTab Is tabDetails Then
            PrintLead()
        Else
            frmPrintCalendarEntries.ShowDialog()
        End If

    End Sub

    Private Sub mnuEditPreferencesAudibleReminders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditPreferencesAudibleReminders.Click

        ' CheckOnClick has already toggled the check; frmReminder.PlayAudio reads the flag.
        blnAudibleReminders = mnuEditPreferencesAudibleReminders.Checked

    End Sub

#End Region

End Class
