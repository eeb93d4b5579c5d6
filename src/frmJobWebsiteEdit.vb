''' <summary>
''' Adds a new job search website or edits the name and URL of an existing one, depending on
''' frmJobSearchConfig.blnNewEntry and the site id in frmJobSearchConfig.intSelectedWebsite. Load
''' fills the two boxes, and the TextChanged handlers enable Save only when neither box is empty
''' after RemoveWhitespace. Save writes to the shared dataset on frmLead_Manager, pushes it to the
''' database and reloads the config form's list. Both Save and Cancel clear blnNewEntry, so the next
''' open is in edit mode unless the flag is set again.
''' </summary>
Public Class frmJobWebsiteEdit

    Private Sub frmJobWebsiteEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = frmLead_Manager.strWindowTitle & " - Job Search Website Editor"
        ' Save starts disabled; in edit mode, filling the boxes below raises TextChanged, which
        ' enables it again when both values are present.
        btnSave.Enabled = False
        ' check if this is a new entry
        If frmJobSearchConfig.blnNewEntry = True Then
            ' it is, blank out new website fields
            tbFriendlyName.Text = ""
            tbWebsiteURL.Text = ""
        Else
            ' editing an existing entry, activate selected website item
            Dim intJobSearchSelectedItem = frmJobSearchConfig.intSelectedWebsite
            Dim intPosition As Integer
            ' Find returns the binding source position of the row with the matching siteid, and
            ' that position is then used directly as the row index in the jobwebsites table.
            intPosition = frmLead_Manager.JobwebsitesBindingSource.Find("siteid", intJobSearchSelectedItem)

            tbFriendlyName.Text = frmLead_Manager.EdbDataSet.jobwebsites.Item(intPosition).sitename
            tbWebsiteURL.Text = frmLead_Manager.EdbDataSet.jobwebsites.Item(intPosition).siteurl
        End If
    End Sub

    Private Sub tbFriendlyName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFriendlyName.TextChanged
        ' Both handlers run the same check, so a change in either box re-evaluates both fields.
        If frmLead_Manager.RemoveWhitespace(tbFriendlyName.Text) = "" Then
            btnSave.Enabled = False
        ElseIf frmLead_Manager.RemoveWhitespace(tbWebsiteURL.Text) = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub tbWebsiteURL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbWebsiteURL.TextChanged
        If frmLead_Manager.RemoveWhitespace(tbFriendlyName.Text) = "" Then
            btnSave.Enabled = False
        ElseIf frmLead_Manager.RemoveWhitespace(tbWebsiteURL.Text) = "" Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' check if this is a new entry
        If frmJobSearchConfig.blnNewEntry = True Then
            Dim websiteRow As edbDataSet.jobwebsitesRow
            websiteRow = frmLead_Manager.EdbDataSet.jobwebsites.NewjobwebsitesRow()
            websiteRow.sitename = tbFriendlyName.Text
            websiteRow.siteurl = tbWebsiteURL.Text
            ' A new site is added as not the default and as enabled.
            websiteRow.sitedefault = 0
            websiteRow.siteenabled = 1
            frmLead_Manager.EdbDataSet.jobwebsites.Rows.Add(websiteRow)
        Else
            Dim intJobSearchSelectedItem = frmJobSearchConfig.intSelectedWebsite
            Dim intPosition As Integer

            intPosition = frmLead_Manager.JobwebsitesBindingSource.Find("siteid", intJobSearchSelectedItem)
            frmLead_Manager.EdbDataSet.jobwebsites.Item(intPosition).sitename = tbFriendlyName.Text
            frmLead_Manager.EdbDataSet.jobwebsites.Item(intPosition).siteurl = tbWebsiteURL.Text
            ' An edit changes only the name and address; the default and enabled flags stay.
        End If
        ' Update writes the pending added or changed jobwebsites row to the database before the
        ' shared data and the config form's list are reloaded.
        frmLead_Manager.JobwebsitesTableAdapter.Update(frmLead_Manager.EdbDataSet)
        frmLead_Manager.RefreshAllData()
        ' The list view is emptied before LoadWebsiteConfig runs.
        frmJobSearchConfig.lvSearchSites.Items.Clear()
        frmJobSearchConfig.LoadWebsiteConfig()
        frmJobSearchConfig.blnNewEntry = False
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmJobSearchConfig.blnNewEntry = False
        Me.Close()
    End Sub
End Class
