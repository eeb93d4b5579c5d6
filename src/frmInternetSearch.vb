' Pairs an embedded web browser with a job lead entry form, so a lead can be typed in while its
' posting is on screen and then saved to the `leads` table held by `frmLead_Manager`. The caller
' sets `blnExistingLead` before the form loads, and that flag splits the whole form into two
' modes. In new-lead mode, Load fills the site list from the `jobwebsites` table, Go browses to
' the chosen site, and Save adds a row then resets the form for the next lead. In edit mode, Load
' copies the main form's fields in and opens the stored page, and Save overwrites the selected row
' and closes. Every edit enables Save, and in new-lead mode also Clear, so the button states
' follow whether anything has changed.
Option Explicit On

Imports System.Environment
Imports System.Windows.Forms
Imports System.Drawing

Public Class frmInternetSearch

    ''' <summary>
    ''' Maps site name to URL for enabled sites only, filled by `FillSearchSites` and searched by
    ''' the site combo's selection handler; two enabled rows with the same `sitename` would make
    ''' `Dictionary.Add` throw.
    ''' </summary>
    Dim Websites As New Dictionary(Of String, String)
    ''' <summary>
    ''' URL that the Go button browses to; set from the default site row or a combo selection, and
    ''' left empty until one of those happens.
    ''' </summary>
    Dim strSelectedUrl As String = ""

    ''' <summary>
    ''' Read by Load, Clear, Save and every change handler, so it must be set before the form is
    ''' shown; True means the lead currently selected in `frmLead_Manager` is being edited.
    ''' </summary>
    Public blnExistingLead As Boolean = False

    ''' <summary>
    ''' Rebuilds the site combo and the name-to-URL map from `jobwebsites`, rows sorted by
    ''' `sitename` so the combo lists names alphabetically. Both targets are cleared first so that
    ''' calling this again neither duplicates combo items nor throws on repeated dictionary keys.
    ''' </summary>
    Public Sub FillSearchSites()
        Dim foundRows() As DataRow
        Dim intRecordCount As Integer
        Dim eachRow As Object

        Dim mytable As DataTable

        mytable = frmLead_Manager.EdbDataSet.Tables("jobwebsites")
        foundRows = mytable.Select("sitename like '*'", "sitename")

        intRecordCount = 0

        Websites.Clear()
        comboSites.Items.Clear()

        ' `eachRow` is typed `Object`, so column values are read by late binding at run time.
        For Each eachRow In foundRows
            If eachRow.siteenabled = 1 Then
                comboSites.Items.Add(eachRow.sitename)
                Websites.Add(eachRow.sitename, eachRow.siteurl)
            End If
            ' The default check is separate from the enabled check: a disabled row flagged default
            ' still sets the combo text and URL, though it is not in the list. With several
            ' default rows, the last one in sort order wins, e.g. defaults "Alpha" and "Beta"
            ' leave "Beta".
            If eachRow.sitedefault = 1 Then
                comboSites.Text = eachRow.sitename
                strSelectedUrl = eachRow.siteurl
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only opens the configuration form; this form's site list changes only when `FillSearchSites`
    ''' runs again.
    ''' </summary>
    Private Sub lblConfigure_Click(sender As System.Object, e As System.EventArgs) Handles lblConfigure.Click
        frmJobSearchConfig.Show()
    End Sub

    ''' <summary>
    ''' Keeps the Back button and its label in step with the browser's history; Load disables the
    ''' button at first in new-lead mode.
    ''' </summary>
    Private Sub WebBrowser1_CanGoBackChanged(sender As Object, e As System.EventArgs) Handles WebBrowser1.CanGoBackChanged
        If WebBrowser1.CanGoBack = True Then
            btnBack.Enabled = True
            lblBack.ForeColor = Color.Blue
        Else
            btnBack.Enabled = False
            lblBack.ForeColor = Color.DarkGray
        End If
    End Sub

    Private Sub WebBrowser1_CanGoForwardChanged(sender As Object, e As System.EventArgs) Handles WebBrowser1.CanGoForwardChanged
        If WebBrowser1.CanGoForward = True Then
            btnForward.Enabled = True
            lblForward.ForeColor = Color.Blue
        Else
            btnForward.Enabled = False
            lblForward.ForeColor = Color.DarkGray
        End If
    End Sub

    ''' <summary>
    ''' Shows the loaded page's full URL in `tbWebPage`, which Save stores as `jobwebsite`, so
    ''' browsing elsewhere in edit mode changes what gets saved.
    ''' </summary>
    Private Sub WebBrowser1_Navigated(sender As Object, e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        Dim myURL As String

        myURL = WebBrowser1.Url.AbsoluteUri

        tbWebPage.Text = myURL
    End Sub

    ''' <summary>
    ''' Re-enables the main form's browser button, which Load disables in new-lead mode; this runs
    ''' however the form closes, in either mode.
    ''' </summary>
    Private Sub frmInternetSearch_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmLead_Manager.btnBrowser.Enabled = True
    End Sub

    Private Sub frmInternetSearch_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = frmLead_Manager.strWindowTitle & " - Internet Browser"

        ' New-lead mode: start from a blank lead with the navigation and save buttons off, and
        ' lock the main form's browser button until this form closes.
        If blnExistingLead = False Then

            comboLeadStatus.Text = "New"

            btnForward.Enabled = False
            btnBack.Enabled = False
            btnSaveLead.Enabled = False
            btnClearLead.Enabled = False

            frmLead_Manager.btnBrowser.Enabled = False

            ' The site list is only filled in this mode, so in edit mode the combo stays empty and
            ' Go keeps an empty URL.
            FillSearchSites()
        Else

            ' Copies the lead shown on the main form. Each assignment raises this form's
            ' TextChanged handlers, which enable Save.
            tbAddress1.Text = frmLead_Manager.tbAddress1.Text
            tbAddress2.Text = frmLead_Manager.tbAddress2.Text
            tbCity.Text = frmLead_Manager.tbCity.Text
            tbCountry.Text = frmLead_Manager.tbCountry.Text
            tbeMail.Text = frmLead_Manager.tbeMail.Text
            tbFAX.Text = frmLead_Manager.tbFAX.Text
            tbFExt.Text = frmLead_Manager.tbFExt.Text
            tbJobDetails.Text = frmLead_Manager.tbJobDetails.Text
            tbJobTitle.Text = frmLead_Manager.tbJobTitle.Text
            tbNotes.Text = frmLead_Manager.tbNotes.Text
            tbOrg.Text = frmLead_Manager.tbOrg.Text
            tbOrgWebsite.Text = frmLead_Manager.tbOrgWebsite.Text
            tbPerson.Text = frmLead_Manager.tbPerson.Text
            tbPExt.Text = frmLead_Manager.tbPExt.Text
            tbPhone.Text = frmLead_Manager.tbPhone.Text
            tbState.Text = frmLead_Manager.tbState.Text
            tbTitle.Text = frmLead_Manager.tbTitle.Text
            tbWebPage.Text = frmLead_Manager.tbWebpage.Text
            tbZip.Text = frmLead_Manager.tbZip.Text
            comboLeadStatus.Text = frmLead_Manager.comboLeadStatus.Text
            lblCoverDisplay.Text = frmLead_Manager.lblCoverDisplay.Text
            lblResumeDisplay.Text = frmLead_Manager.lblResumeDisplay.Text
            lblReferencesDisplay.Text = frmLead_Manager.lblReferencesDisplay.Text
            lblRecommendationsDisplay.Text = frmLead_Manager.lblRecommendationsDisplay.Text

            ' Opens the page stored with the lead, whose URL was copied into `tbWebPage` just
            ' above.
            WebBrowser1.Navigate(tbWebPage.Text)

            ' These must come after the copies above, whose change handlers enabled Save, so the
            ' form opens showing no unsaved changes.
            btnClearLead.Enabled = False
            btnSaveLead.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Cancels the pop-up window and loads its target in this browser instead. The target is read
    ''' late-bound from the browser's status text at the moment the event fires.
    ''' </summary>
    Private Sub WebBrowser1_NewWindow(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        Dim mylink As String

        mylink = sender.statustext
        e.Cancel = True
        WebBrowser1.Navigate(mylink)
    End Sub

    Private Sub WebBrowser1_ProgressChanged(sender As Object, e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ' Maximum is set before Value so that the range check compares against the current scale;
        ' a report outside 0..Maximum, such as -1, is skipped rather than assigned, since an
        ' out-of-range Value would throw.
        ProgressBar1.Maximum = e.MaximumProgress
        If e.CurrentProgress >= 0 AndAlso e.CurrentProgress <= e.MaximumProgress Then
            ProgressBar1.Value = e.CurrentProgress
        End If
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Forces the bar full on completion, because the last in-range progress report may have
        ' fallen short of Maximum.
        ProgressBar1.Value = ProgressBar1.Maximum
    End Sub

    Private Sub comboSites_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboSites.SelectedIndexChanged
        ' Linear scan of the map for the chosen name; when no key matches, the previously selected
        ' URL is kept.
        For Each pair As Object In Websites
            If comboSites.Text = pair.key Then
                strSelectedUrl = pair.value
            End If
        Next
    End Sub

    Private Sub btnGo_Click(sender As System.Object, e As System.EventArgs) Handles btnGo.Click
        ' `PerformClick` raises Click only while Clear is enabled, and the Clear handler does
        ' nothing in edit mode, so starting a new search discards only unsaved new-lead input.
        btnClearLead.PerformClick()

        WebBrowser1.Navigate(strSelectedUrl)
    End Sub

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub btnForward_Click(sender As System.Object, e As System.EventArgs) Handles btnForward.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub btnDump_Click(sender As System.Object, e As System.EventArgs) Handles btnDump.Click
        ' Closes without saving anything; FormClosed then re-enables the main form's browser
        ' button.
        Me.Close()
    End Sub

    Private Sub btnClearLead_Click(sender As System.Object, e As System.EventArgs) Handles btnClearLead.Click
        ' Only new-lead input is wiped; in edit mode the copied lead is left as is.
        If Not blnExistingLead Then
            tbJobTitle.Text = ""
            tbJobDetails.Text = ""
            tbOrg.Text = ""
            tbAddress1.Text = ""
            tbAddress2.Text = ""
            tbCity.Text = ""
            tbState.Text = ""
            tbZip.Text = ""
            tbCountry.Text = ""
            tbPerson.Text = ""
            tbTitle.Text = ""
            tbeMail.Text = ""
            tbPhone.Text = ""
            tbPExt.Text = ""
            tbFAX.Text = ""
            tbFExt.Text = ""
            tbOrgWebsite.Text = ""
            tbNotes.Text = ""

            ' Document labels are reset to empty here, while the Remove buttons set "None", so a
            ' saved path may hold either value.
            comboLeadStatus.Text = "New"

            lblResumeDisplay.Text = ""
            lblCoverDisplay.Text = ""
            lblReferencesDisplay.Text = ""
            lblRecommendationsDisplay.Text = ""

            ' Clearing the boxes above fires their change handlers, which re-enable these buttons,
            ' so they are turned off last.
            btnClearLead.Enabled = False
            btnSaveLead.Enabled = False

            TabControl1.SelectTab(0)
        End If
    End Sub

    Private Sub btnSaveLead_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveLead.Click

        Dim datarowtochange As Integer
        Dim recordid As Integer

        Dim eachrow As edbDataSet.leadsRow

        ' New-lead mode: title and details are required. Each is normalised by `RemoveWhitespace`
        ' and written back to its box before being tested for empty.
        If blnExistingLead = False Then
            tbJobTitle.Text = frmLead_Manager.RemoveWhitespace(tbJobTitle.Text)
            If tbJobTitle.Text = "" Then
                MessageBox.Show("Please enter a Job Title for this Job Lead.", frmLead_Manager.strWindowTitle & " - Enter Job Title", MessageBoxButtons.OK)
                Exit Sub
            End If
            tbJobDetails.Text = frmLead_Manager.RemoveWhitespace(tbJobDetails.Text)
            If tbJobDetails.Text = "" Then
                MessageBox.Show("Please enter the Details for this Job Lead.", frmLead_Manager.strWindowTitle & " - Enter Job Details", MessageBoxButtons.OK)
                Exit Sub
            End If


            ' Builds a fresh row. Only title, details and web page pass through
            ' `RemoveWhitespace`; the other boxes are stored as typed, unlike the edit branch.
            eachrow = frmLead_Manager.EdbDataSet.leads.NewleadsRow
            eachrow.title = frmLead_Manager.RemoveWhitespace(tbJobTitle.Text)
            eachrow.desc = frmLead_Manager.RemoveWhitespace(tbJobDetails.Text)
            eachrow.jobwebsite = frmLead_Manager.RemoveWhitespace(tbWebPage.Text)
            eachrow.orgname = tbOrg.Text
            eachrow.orgaddress1 = tbAddress1.Text
            eachrow.orgaddress2 = tbAddress2.Text
            eachrow.orgcity = tbCity.Text
            eachrow.orgstate = tbState.Text
            eachrow.orgzip = tbZip.Text
            eachrow.orgcountry = tbCountry.Text
            eachrow.contactname = tbPerson.Text
            eachrow.contacttitle = tbTitle.Text
            eachrow.contactemail = tbeMail.Text
            eachrow.contactphone = tbPhone.Text
            eachrow.contactphoneext = tbPExt.Text
            eachrow.contactfax = tbFAX.Text
            eachrow.contactfaxext = tbFExt.Text
            eachrow.orgwebsite = tbOrgWebsite.Text
            eachrow.leadnotes = tbNotes.Text
            ' An empty status falls back to "New". Both dates take today's date with no time part.
            If comboLeadStatus.Text = "" Then
                eachrow.status = "New"
            Else
                eachrow.status = comboLeadStatus.Text
            End If
            eachrow.resumepath = lblResumeDisplay.Text
            eachrow.coverpath = lblCoverDisplay.Text
            eachrow.dateadded = Now.Date
            eachrow.datemodified = Now.Date
            eachrow.referencepath = lblReferencesDisplay.Text
            eachrow.recommendpath = lblRecommendationsDisplay.Text

            ' The row is added to the in-memory table first; the adapter's Update then writes it
            ' to the database before the main form reloads its data.
            frmLead_Manager.EdbDataSet.leads.Rows.Add(eachrow)

            frmLead_Manager.LeadsTableAdapter.Update(frmLead_Manager.EdbDataSet)
            frmLead_Manager.RefreshAllData()

            ' Indexes the first child of the first tree node, so the tree must have at least one
            ' child under its root or this throws.
            frmLead_Manager.tvLeads.SelectedNode = frmLead_Manager.tvLeads.Nodes(0).Nodes(0)

            MessageBox.Show(tbJobTitle.Text & " has been added to your Job Leads.", _
                            frmLead_Manager.strWindowTitle & " - Added Job Lead", _
                            MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

            frmLead_Manager.Build_lvMain(frmLead_Manager.strView)
            frmLead_Manager.tvLeads.SelectedNode = frmLead_Manager.tvLeads.Nodes(0)

            ' The Clear click is skipped when Clear is disabled, so the buttons and status are
            ' reset explicitly afterwards either way.
            btnClearLead.PerformClick()
            TabControl1.SelectTab(0)

            btnSaveLead.Enabled = False
            btnClearLead.Enabled = False
            comboLeadStatus.Text = "New"

        Else        ' Editing an existing Lead


            ' Edit mode: the row is located through the binding source by the main form's selected
            ' id. The position returned is used to index the `leads` table directly, so it relies
            ' on that position matching the row's table index; an id that is not found gives -1,
            ' and indexing with -1 throws.
            recordid = frmLead_Manager.selectedDataBaseID

            datarowtochange = frmLead_Manager.LeadsBindingSource.Find("id", recordid)

            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).title = frmLead_Manager.RemoveWhitespace(tbJobTitle.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).desc = frmLead_Manager.RemoveWhitespace(tbJobDetails.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).jobwebsite = frmLead_Manager.RemoveWhitespace(tbWebPage.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).orgname = frmLead_Manager.RemoveWhitespace(tbOrg.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).orgaddress1 = frmLead_Manager.RemoveWhitespace(tbAddress1.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).orgaddress2 = frmLead_Manager.RemoveWhitespace(tbAddress2.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).orgcity = frmLead_Manager.RemoveWhitespace(tbCity.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).orgstate = frmLead_Manager.RemoveWhitespace(tbState.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).orgzip = frmLead_Manager.RemoveWhitespace(tbZip.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).orgcountry = frmLead_Manager.RemoveWhitespace(tbCountry.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).contactname = frmLead_Manager.RemoveWhitespace(tbPerson.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).contacttitle = frmLead_Manager.RemoveWhitespace(tbTitle.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).contactemail = frmLead_Manager.RemoveWhitespace(tbeMail.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).contactphone = frmLead_Manager.RemoveWhitespace(tbPhone.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).contactphoneext = frmLead_Manager.RemoveWhitespace(tbPExt.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).contactfax = frmLead_Manager.RemoveWhitespace(tbFAX.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).contactfaxext = frmLead_Manager.RemoveWhitespace(tbFExt.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).orgwebsite = frmLead_Manager.RemoveWhitespace(tbOrgWebsite.Text)
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).leadnotes = frmLead_Manager.RemoveWhitespace(tbNotes.Text)
            ' Status is stored exactly as shown, with no fallback to "New" as in the add branch;
            ' `dateadded` is left unchanged.
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).status = comboLeadStatus.Text
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).resumepath = lblResumeDisplay.Text
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).coverpath = lblCoverDisplay.Text
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).referencepath = lblReferencesDisplay.Text
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).recommendpath = lblRecommendationsDisplay.Text
            frmLead_Manager.EdbDataSet.leads.Item(datarowtochange).datemodified = Now.Date

            ' Writes the change to the database, refreshes the main form's data and view, then
            ' closes, since an edit session handles one lead only.
            frmLead_Manager.LeadsTableAdapter.Update(frmLead_Manager.EdbDataSet)
            frmLead_Manager.RefreshAllData()

            MessageBox.Show(tbJobTitle.Text & " has been updated in your Job Leads.", _
                            frmLead_Manager.strWindowTitle & " - Updated Job Lead", _
                            MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

            frmLead_Manager.Build_lvMain(frmLead_Manager.strView)
            frmLead_Manager.tvLeads.SelectedNode = frmLead_Manager.tvLeads.Nodes(0)

            Me.Close()

        End If
    End Sub

    Private Sub btnSelectResume_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectResume.Click
        Dim strFileName As String

        ' Save is enabled before the dialog opens, so it stays enabled even if the user cancels.
        btnSaveLead.Enabled = True

        OpenFileDialog1.Title = frmLead_Manager.strWindowTitle & " - Please Select Your Resume"
        OpenFileDialog1.Filter = "(All Files)|*.*"
        OpenFileDialog1.InitialDirectory = GetFolderPath(Environment.SpecialFolder.MyDocuments)
        OpenFileDialog1.FileName = ""

        ' The dialog's result is stored in the form's own `DialogResult` property and compared
        ' with Cancel.
        DialogResult = OpenFileDialog1.ShowDialog()
        If DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' `SafeFileName` holds only the file name with no folder, so that name alone is what gets
        ' saved as the resume path.
        strFileName = OpenFileDialog1.SafeFileName

        lblResumeDisplay.Text = strFileName

    End Sub

    Private Sub btnRemoveResume_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveResume.Click
        ' Marks the resume as removed with the text "None", which Save stores as the path.
        btnSaveLead.Enabled = True
        lblResumeDisplay.Text = "None"
    End Sub

    ''' <summary>
    ''' Same flow as the resume picker, filling the cover letter label.
    ''' </summary>
    Private Sub btnSelectCover_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectCover.Click
        Dim strFileName As String

        btnSaveLead.Enabled = True

        OpenFileDialog1.Title = frmLead_Manager.strWindowTitle & " - Please Select Your Cover Letter"
        OpenFileDialog1.Filter = "(All Files)|*.*"
        OpenFileDialog1.InitialDirectory = GetFolderPath(Environment.SpecialFolder.MyDocuments)
        OpenFileDialog1.FileName = ""

        DialogResult = OpenFileDialog1.ShowDialog()
        If DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
        strFileName = OpenFileDialog1.SafeFileName

        lblCoverDisplay.Text = strFileName
    End Sub

    Private Sub btnRemoveCover_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveCover.Click
        btnSaveLead.Enabled = True
        lblCoverDisplay.Text = "None"
    End Sub

    ''' <summary>
    ''' Same flow as the resume picker, filling the references label.
    ''' </summary>
    Private Sub btnSelectReferences_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectReferences.Click
        Dim strFileName As String

        btnSaveLead.Enabled = True

        OpenFileDialog1.Title = frmLead_Manager.strWindowTitle & " - Please Select Your References"
        OpenFileDialog1.Filter = "(All Files)|*.*"
        OpenFileDialog1.InitialDirectory = GetFolderPath(Environment.SpecialFolder.MyDocuments)
        OpenFileDialog1.FileName = ""

        DialogResult = OpenFileDialog1.ShowDialog()

        If DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

        strFileName = OpenFileDialog1.SafeFileName

        lblReferencesDisplay.Text = strFileName
    End Sub

    Private Sub btnRemoveReferences_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveReferences.Click
        btnSaveLead.Enabled = True
        lblReferencesDisplay.Text = "None"
    End Sub

    ''' <summary>
    ''' Same flow as the resume picker, filling the recommendations label.
    ''' </summary>
    Private Sub btnSelectRecommendations_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectRecommendations.Click
        Dim strFileName As String

        btnSaveLead.Enabled = True

        OpenFileDialog1.Title = frmLead_Manager.strWindowTitle & " - Please Select Your Recommendations"
        OpenFileDialog1.Filter = "(All Files)|*.*"
        OpenFileDialog1.InitialDirectory = GetFolderPath(Environment.SpecialFolder.MyDocuments)
        OpenFileDialog1.FileName = ""

        DialogResult = OpenFileDialog1.ShowDialog()
        If DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
        strFileName = OpenFileDialog1.SafeFileName

        lblRecommendationsDisplay.Text = strFileName
    End Sub

    Private Sub btnRemoveRecommendations_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveRecommendations.Click
        btnSaveLead.Enabled = True
        lblRecommendationsDisplay.Text = "None"
    End Sub


    ''' <summary>
    ''' Every field edit marks the lead as changed. Clear is offered only in new-lead mode, where
    ''' its handler actually acts.
    ''' </summary>
    Private Sub tbJobTitle_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbJobTitle.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    ''' <summary>
    ''' A status change counts as an edit, like text changes; no such handler exists for
    ''' `tbWebPage`, so browsing alone does not enable Save.
    ''' </summary>
    Private Sub comboLeadStatus_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboLeadStatus.SelectedIndexChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbJobDetails_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbJobDetails.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbOrg_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbOrg.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbAddress1_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbAddress1.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbAddress2_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbAddress2.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbCity_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbCity.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbState_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbState.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbZip_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbZip.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbCountry_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbCountry.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbOrgWebsite_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbOrgWebsite.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbPerson_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbPerson.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbTitle_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbTitle.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbeMail_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbeMail.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbPhone_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbPhone.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbPExt_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbPExt.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbFAX_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbFAX.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    Private Sub tbFExt_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbFExt.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

    ''' <summary>
    ''' Last of the per-field change handlers, all following the same rule: any edit enables Save,
    ''' and in new-lead mode also Clear.
    ''' </summary>
    Private Sub tbNotes_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbNotes.TextChanged
        btnSaveLead.Enabled = True
        If Not blnExistingLead Then btnClearLead.Enabled = True
    End Sub

End Class
