Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

#Region "Job Lead Details"

    ''' <summary>
    ''' Fills the Lead Details controls from the lead row with this id.
    ''' </summary>
    Private Sub GetSelectedLeadData(ByVal intLeadID As Integer)
        Dim rowLead As edbDataSet.leadsRow = EdbDataSet.leads.FindByid(intLeadID)

        tbJobTitle.Text = rowLead.title
        tbJobDetails.Text = rowLead.desc
        tbWebpage.Text = rowLead.jobwebsite
        tbOrg.Text = rowLead.orgname
        tbAddress1.Text = rowLead.orgaddress1
        tbAddress2.Text = rowLead.orgaddress2
        tbCity.Text = rowLead.orgcity
        tbState.Text = rowLead.orgstate
        tbZip.Text = rowLead.orgzip
        tbCountry.Text = rowLead.orgcountry
        tbPerson.Text = rowLead.contactname
        tbTitle.Text = rowLead.contacttitle
        tbeMail.Text = rowLead.contactemail
        tbPhone.Text = rowLead.contactphone
        tbPExt.Text = rowLead.contactphoneext
        tbFAX.Text = rowLead.contactfax
        tbFExt.Text = rowLead.contactfaxext
        tbOrgWebsite.Text = rowLead.orgwebsite
        tbNotes.Text = rowLead.leadnotes
        lblStatus.Text = rowLead.status
        comboLeadStatus.Text = rowLead.status
        lblResumeDisplay.Text = rowLead.resumepath
        lblCoverDisplay.Text = rowLead.coverpath
        lblReferencesDisplay.Text = rowLead.referencepath
        lblRecommendationsDisplay.Text = rowLead.recommendpath
    End Sub

    ''' <summary>
    ''' The Lead Details tab is shown only while a lead is selected, created or edited.
    ''' </summary>
    Private Sub ValidateDetailsTab()
        If blnShowLeadDetails = True Or blnDetailsFormUnLocked = True Then
            If blnDetailsTabIsHidden = True Then
                TabControl1.TabPages.Insert(1, tabDetails)
                blnDetailsTabIsHidden = False
            End If
        ElseIf blnDetailsTabIsHidden = False Then
            blnDetailsTabIsHidden = True
            TabControl1.TabPages.Remove(tabDetails)
        End If
    End Sub

    ''' <summary>
    ''' Leaving an unlocked record asks first and drops its changes; the calendar tab is rebuilt
    ''' from the current data each time it is shown.
    ''' </summary>
    Private Sub ValidateTabChange()
        If blnDetailsFormUnLocked = True And TabControl1.SelectedTab IsNot tabDetails Then
            Dim tabTarget As TabPage = TabControl1.SelectedTab
            If MessageBox.Show("You are leaving an UNLOCKED RECORD." & vbLf & vbLf & "Any changes to the record will not be saved." & vbLf & vbLf & "Leave it now?", strWindowTitle & " - Unlocked Record", MessageBoxButtons.YesNo, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                TabControl1.SelectedTab = tabDetails
                Exit Sub
            End If
            CancelLeadEdit()
            TabControl1.SelectedTab = tabTarget
        End If

        If TabControl1.SelectedTab Is tabCalendar Then
            blnSortEvent = True
            blnSortToDo = True
            UpdateCalendarEntries()
        End If

        intPreviousSelection = TabControl1.SelectedIndex
    End Sub

    ''' <summary>
    ''' The Lead Details text boxes, as LockLeadDetails lists them.
    ''' </summary>
    Private Function DetailTextBoxes() As TextBox()
        Return New TextBox() {tbJobTitle, tbJobDetails, tbWebpage, tbOrg, tbAddress1, tbAddress2, tbCity, tbState, tbZip, tbCountry, tbPerson, tbTitle, tbeMail, tbPhone, tbPExt, tbFAX, tbFExt, tbOrgWebsite, tbNotes}
    End Function

    ''' <summary>
    ''' Opens empty, unlocked Lead Details for a new lead with status "New" and no files.
    ''' </summary>
    Private Sub CreateNewLead()
        For Each tbDetail As TextBox In DetailTextBoxes()
            tbDetail.Text = ""
        Next
        lblStatus.Text = "New"
        lblResumeDisplay.Text = "None"
        lblCoverDisplay.Text = "None"
        lblReferencesDisplay.Text = "None"
        lblRecommendationsDisplay.Text = "None"
        Clear_lvCalItems()

        UnLockLeadDetails()
        blnCreateNewLead = True
        btnDelete1.Enabled = False
        btnNewCalItem.Enabled = False

        ValidateDetailsTab()
        TabControl1.SelectedTab = tabDetails
        tbJobTitle.Focus()
    End Sub

    ''' <summary>
    ''' Shows the selected lead, locked, on the Lead Details tab.
    ''' </summary>
    Private Sub ViewJobLeadDetail()
        GetSelectedLeadData(selectedDataBaseID)
        LockLeadDetails()
        blnShowLeadDetails = True
        ValidateDetailsTab()
        TabControl1.SelectedTab = tabDetails
    End Sub

    ''' <summary>
    ''' The counterpart of LockLeadDetails: the details become editable and the status combo
    ''' replaces its label.
    ''' </summary>
    Private Sub UnLockLeadDetails()
        For Each tbDetail As TextBox In DetailTextBoxes()
            tbDetail.ReadOnly = False
            tbDetail.BackColor = System.Drawing.SystemColors.Window
        Next
        Me.comboLeadStatus.Text = Me.lblStatus.Text
        Me.comboLeadStatus.Visible = True
        Me.lblStatus.Visible = False
        Me.lblLocked.Visible = False
        Me.lvCalItem.BackColor = System.Drawing.SystemColors.Window
        Me.btnUnlockDetails.Enabled = False
        Me.btnSaveDetails.Enabled = True
        Me.btnManageFiles.Enabled = True
        Me.btnCancel.Enabled = True
        Me.btnCancel.Visible = True
        Me.btnBack.Enabled = False
        Me.btnBack.Visible = False
        Me.btnPrintLead.Enabled = False
        Me.btnDelete1.Enabled = True
        blnEditMode = True
        blnDetailsFormUnLocked = True
        blnShowLeadDetails = True
        Me.mnuMain.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the new or the selected lead from the Lead Details controls, then shows it locked.
    ''' </summary>
    Private Sub SaveLead()
        tbJobTitle.Text = RemoveWhitespace(tbJobTitle.Text)
        If tbJobTitle.Text = "" Then
            MessageBox.Show("Please enter a Job Title for this Job Lead.", strWindowTitle & " - Enter Job Title", MessageBoxButtons.OK)
            Exit Sub
        End If
        tbJobDetails.Text = RemoveWhitespace(tbJobDetails.Text)
        If tbJobDetails.Text = "" Then
            MessageBox.Show("Please enter the Details for this Job Lead.", strWindowTitle & " - Enter Job Details", MessageBoxButtons.OK)
            Exit Sub
        End If

        Dim rowLead As edbDataSet.leadsRow
        If blnCreateNewLead = True Then
            rowLead = EdbDataSet.leads.NewleadsRow
            rowLead.dateadded = Now.Date
        Else
            rowLead = EdbDataSet.leads.FindByid(selectedDataBaseID)
        End If
        rowLead.title = tbJobTitle.Text
        rowLead.desc = tbJobDetails.Text
        rowLead.jobwebsite = RemoveWhitespace(tbWebpage.Text)
        rowLead.orgname = tbOrg.Text
        rowLead.orgaddress1 = tbAddress1.Text
        rowLead.orgaddress2 = tbAddress2.Text
        rowLead.orgcity = tbCity.Text
        rowLead.orgstate = tbState.Text
        rowLead.orgzip = tbZip.Text
        rowLead.orgcountry = tbCountry.Text
        rowLead.contactname = tbPerson.Text
        rowLead.contacttitle = tbTitle.Text
        rowLead.contactemail = tbeMail.Text
        rowLead.contactphone = tbPhone.Text
        rowLead.contactphoneext = tbPExt.Text
        rowLead.contactfax = tbFAX.Text
        rowLead.contactfaxext = tbFExt.Text
        rowLead.orgwebsite = tbOrgWebsite.Text
        rowLead.leadnotes = tbNotes.Text
        rowLead.status = comboLeadStatus.Text
        rowLead.resumepath = lblResumeDisplay.Text
        rowLead.coverpath = lblCoverDisplay.Text
        rowLead.referencepath = lblReferencesDisplay.Text
        rowLead.recommendpath = lblRecommendationsDisplay.Text
        rowLead.datemodified = Now.Date
        If blnCreateNewLead = True Then
            EdbDataSet.leads.AddleadsRow(rowLead)
        End If

        LeadsTableAdapter.Update(EdbDataSet)
        RefreshAllData()
        If blnCreateNewLead = True Then
            ' The new lead is the one with the highest id once the table is read back.
            selectedDataBaseID = EdbDataSet.leads.Compute("MAX(id)", "")
        End If
        Build_lvMain(strView)

        LockLeadDetails()
        GetSelectedLeadData(selectedDataBaseID)
        Build_lvCalItems(selectedDataBaseID)
        blnShowLeadDetails = True
    End Sub

    ''' <summary>
    ''' Drops the unsaved changes: an edited lead is shown again as saved and locked, a new lead
    ''' goes back to the list.
    ''' </summary>
    Private Sub CancelLeadEdit()
        Dim blnWasNewLead As Boolean = blnCreateNewLead
        LockLeadDetails()
        If blnWasNewLead = True Then
            TabControl1.SelectedTab = tabLeads
            ValidateDetailsTab()
        Else
            GetSelectedLeadData(selectedDataBaseID)
            blnShowLeadDetails = True
        End If
    End Sub

    ''' <summary>
    ''' After a Yes, deletes the selected lead; its calendar entries are kept with no linked lead.
    ''' </summary>
    Private Sub DeleteLead()
        Dim intAnswer As Integer = MessageBox.Show("Are you sure that you want to DELETE this Job Lead?", strWindowTitle & " - Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If intAnswer <> DialogResult.Yes Then
            Exit Sub
        End If

        For Each rowCalendar As edbDataSet.calendarRow In EdbDataSet.calendar.Select("calleadlink = '" & selectedDataBaseID & "'")
            rowCalendar.calleadlink = -1
        Next
        EdbDataSet.leads.FindByid(selectedDataBaseID).Delete()
        LeadsTableAdapter.Update(EdbDataSet)
        CalendarTableAdapter.Update(EdbDataSet)

        LockLeadDetails()
        TabControl1.SelectedTab = tabLeads
        RefreshAllData()
        Build_lvMain(strView)
        ValidateDetailsTab()
    End Sub

#End Region

#Region "Calendar"

    ''' <summary>
    ''' Shows the due dates of all calendar entries in bold on the month calendar.
    ''' </summary>
    Private Sub SetBoldDates()
        Dim datBold As New List(Of Date)
        For Each rowCalendar As edbDataSet.calendarRow In EdbDataSet.calendar
            datBold.Add(rowCalendar.caldatedue.Date)
        Next
        MonthCalendar.BoldedDates = datBold.ToArray()
    End Sub

#End Region

End Class
