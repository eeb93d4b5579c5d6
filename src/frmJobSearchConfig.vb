Imports System.Data.SqlServerCe

Public Class frmJobSearchConfig
    Dim strDefaultWebsite As String = ""
    Dim intDefaultWebsite As Integer = 0
    Dim blnDefaultWebsiteFound As Boolean = False
    ''' <summary>
    ''' Retrieved the SiteID of the website currently selected by the user in the list control
    ''' </summary>
    ''' <remarks></remarks>
    Public intSelectedWebsite As Integer = 0
    ''' <summary>
    ''' Retrieved the name of the website currently selected by the user in the list control
    ''' </summary>
    ''' <remarks></remarks>
    Dim strSelectedWebsite As String = ""
    ''' <summary>
    ''' Used to skip operations that are only made possible after the list is ready to be manipulated
    ''' </summary>
    ''' <remarks></remarks>
    Dim blnFormLoaded As Boolean = False
    ''' <summary>
    ''' Sets to True when a New Website should be added, otherwise it is a Website Update
    ''' </summary>
    ''' <remarks></remarks>
    Public blnNewEntry As Boolean = False

    ''' <summary>
    ''' Populates the list with all of the websites stored in the database
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub LoadWebsiteConfig()
        blnDefaultWebsiteFound = False
        ' Kept False while the list is filled, so setting Checked in the loop below does not run
        ' the ItemCheck save.
        blnFormLoaded = False
        Call frmLead_Manager.RefreshAllData()

        'Populate the list
        lvSearchSites.Items.Clear()
        'Get all of the Websites
        Dim dtJobSites As DataTable = _
            frmLead_Manager.EdbDataSet.Tables("jobwebsites")
        Dim foundRows As DataRow()
        foundRows = dtJobSites.[Select]("sitename like '*'", "sitename")

        ' The list is cleared first and Items.Add appends, so intRowCount is always the index of
        ' the item just added.
        Dim intRowCount As Integer = 0
        For Each foundRow As Object In foundRows
            'Create a listview item for each site
            If foundRow.sitedefault = 1 Then
                lvSearchSites.Items.Add(foundRow.sitename & " (Default)")
                strDefaultWebsite = foundRow.sitename
                intDefaultWebsite = foundRow.siteid
                blnDefaultWebsiteFound = True
            Else
                lvSearchSites.Items.Add(foundRow.sitename)
            End If
            lvSearchSites.Items(intRowCount).SubItems.Add(foundRow.siteurl)
            ' SubItems index 2 holds the SiteID. Its column has width 0, so it stays hidden but is
            ' read back by the handlers below.
            lvSearchSites.Items(intRowCount).SubItems.Add(foundRow.siteid)
            If foundRow.siteenabled = 1 Then
                lvSearchSites.Items.Item(intRowCount).Checked = True
            End If
            intRowCount += 1
        Next
        lvSearchSites_SelectedIndexChanged(lvSearchSites, EventArgs.Empty)
        blnFormLoaded = True
    End Sub

    Private Sub lvSearchSites_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lvSearchSites.ItemCheck
        If blnFormLoaded = True Then
            'When an item is checked/Unchecked update the Database
            Dim intSearchSiteID As Integer = CInt(lvSearchSites.Items(e.Index).SubItems(2).Text)
            Dim intFindRow As Integer = 0
            ' Find returns the row index for this SiteID, and that index is then used on the
            ' dataset table.
            intFindRow = frmLead_Manager.JobwebsitesBindingSource.Find("siteid", intSearchSiteID)
            ' ItemCheck fires before the check state changes, so Checked still holds the old
            ' value. A row that is checked now is being unchecked, which is why the stored flag is
            ' set to the opposite.
            If lvSearchSites.Items(e.Index).Checked = True Then
                frmLead_Manager.EdbDataSet.jobwebsites(intFindRow).siteenabled = 0
            Else
                frmLead_Manager.EdbDataSet.jobwebsites(intFindRow).siteenabled = 1
            End If
            Call frmLead_Manager.JobwebsitesTableAdapter.Update(frmLead_Manager.EdbDataSet)
            ' Selects the toggled row so the Edit, Delete and Default buttons follow it.
            lvSearchSites.Items(e.Index).Selected = True
        End If
    End Sub

    Private Sub lvSearchSites_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvSearchSites.SelectedIndexChanged
        If lvSearchSites.SelectedItems.Count > 0 Then
            strSelectedWebsite = lvSearchSites.SelectedItems(0).Text
            intSelectedWebsite = Int32.Parse(lvSearchSites.SelectedItems(0).SubItems(2).Text)
            ' The " (Default)" suffix added when loading marks the current default. Its row cannot
            ' be made default again.
            If Strings.Right(strSelectedWebsite, 9) = "(Default)" Then
                btnDefault.Enabled = False
            Else
                btnDefault.Enabled = True
            End If
            btnEdit.Enabled = True
            btnDelete.Enabled = True
        Else
            'Disable website buttons
            btnDelete.Enabled = False
            btnEdit.Enabled = False
            btnDefault.Enabled = False
        End If
    End Sub

    Private Sub frmJobSearchConfig_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing runs on every way of closing, not only btnClose.
        Call frmInternetSearch.FillSearchSites()
    End Sub

    Private Sub frmJobSearchConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = frmLead_Manager.strWindowTitle & " - Job Browser Configuration"
        Call LoadWebsiteConfig()
    End Sub

    Private Sub btnDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefault.Click
        'Makes the selected Website default
        btnDefault.Enabled = False
        Dim intCurrentSelected As Integer = Int32.Parse(lvSearchSites.SelectedItems(0).SubItems(2).Text)
        Dim intFindRow As Integer = 0

        'Remove the prior default
        If blnDefaultWebsiteFound = True Then
            intFindRow = frmLead_Manager.JobwebsitesBindingSource.Find("siteid", intDefaultWebsite)
        End If
        ' If no default was found, intFindRow stays 0 and row 0 is written with 0.
        frmLead_Manager.EdbDataSet.jobwebsites(intFindRow).sitedefault = 0

        intFindRow = frmLead_Manager.JobwebsitesBindingSource.Find("siteid", intCurrentSelected)
        ' A default site is also forced to be enabled.
        frmLead_Manager.EdbDataSet.jobwebsites(intFindRow).sitedefault = 1
        'Ensure it is enabled
        frmLead_Manager.EdbDataSet.jobwebsites(intFindRow).siteenabled = 1

        'Save to the db
        Call frmLead_Manager.JobwebsitesTableAdapter.Update(frmLead_Manager.EdbDataSet)
        ' Reloading moves the " (Default)" label and refreshes intDefaultWebsite.
        Call Me.LoadWebsiteConfig()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        'Open the edit dialog
        blnNewEntry = True
        frmJobWebsiteEdit.ShowDialog()
    End Sub


    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        'Open the edit dialog
        blnNewEntry = False
        frmJobWebsiteEdit.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        'Delete the Selected Website
        Dim intFindRow As Integer = 0
        ' intFindRow holds the dialog result here. vbYes equals DialogResult.Yes.
        intFindRow = MessageBox.Show("Are you sure you wish to delete this website?", "Delete Website", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If intFindRow = vbYes Then
            Dim foundRow As DataRow = frmLead_Manager.EdbDataSet.jobwebsites.FindBysiteid(intSelectedWebsite)
            foundRow.Delete()
            Call frmLead_Manager.JobwebsitesTableAdapter.Update(frmLead_Manager.EdbDataSet)
            LoadWebsiteConfig()
            intSelectedWebsite = 0
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
