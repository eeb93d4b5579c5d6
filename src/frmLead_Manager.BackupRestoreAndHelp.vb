Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.IO
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Reflection

Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

#Region "Database - Backup/Restore"

    ''' <summary>
    ''' Confirms, then deletes every lead, calendar entry and job site in the dataset, asks for a
    ''' backup file and rebuilds all three tables from it. Only a backup that was read whole is saved
    ''' over the database; otherwise the deletions are undone. blnMaintenance stays True in between
    ''' and is reset on both exits.
    ''' </summary>
    Private Sub mnuDatabaseRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDatabaseRestore.Click
        ' we're going to delete all leads, calendar entries, todos, and websites, then restore it all from the backup.

        ' assign value to maintenance variable
        blnMaintenance = True

        ' container for data from backup file
        Dim arrData As Array
        Dim arrDataLeads As Array
        Dim arrDataLeadsCurrent As Array
        Dim arrDataCalendar As Array
        Dim arrDataCalendarCurrent As Array
        Dim arrDataWebsites As Array
        Dim arrDataWebsitesCurrent As Array
        Dim strDBBackup As String
        Dim intResponse As Integer = 0
        Dim strFileToRestore As String
        Dim intDataLead As Integer
        Dim intDataCalendar As Integer
        Dim intDataWebsite As Integer

        ' need to use this when working with arrData
        Const strSeperatorData As String = "[***]"

        ' need to use this when working with arrDataLeads
        Const strSeperatorLeads As String = "[**]"

        ' ask the user if they really want to replace the database
        intResponse = MessageBox.Show("This action will delete ALL current Job Leads, Calendar Entries, To-Do List Items " & vbNewLine & "and Job Search websites from the database, and will replace them with the data " & vbNewLine & "contained in the backup file." & vbNewLine & vbNewLine & "ALL current data will be lost. Do you want to continue?", strWindowTitle & " - Restore Data from Backup", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)

        ' if the user clicks on no
        If intResponse = DialogResult.No Then

            ' show a message box
            MessageBox.Show("Restore Action Cancelled.", strWindowTitle & " - Restore Data from Backup Cancelled", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            ' assign value to maintenance variable
            blnMaintenance = False
            ' The cursor is not changed until after this point, so only the flag needs resetting
            ' before leaving.
            Exit Sub
        End If

        ' change the cursor to a waiting cursor
        Me.Cursor = Cursors.WaitCursor

        ' if we were not stopped, then we can continue on
        ' start with deleting all "leads" from the database
        Dim dtLeads As DataTable
        Dim rowLeads() As DataRow
        dtLeads = EdbDataSet.Tables("Leads")
        ' LIKE '*' matches any non-null title, so a lead whose title is null is not selected and
        ' stays in the table.
        rowLeads = dtLeads.Select("title like '*'")
        Dim rowLeadUpdate As DataRow
        For Each rowLeadUpdate In rowLeads
            rowLeadUpdate.Delete()
        Next
        ' The deletions stay pending in the dataset until the backup has been read; they are saved
        ' with the restored rows below.

        ' then delete all calendar entries from the database
        Dim dtCalendar As DataTable
        Dim rowCalendar() As DataRow
        dtCalendar = EdbDataSet.Tables("calendar")
        ' As with leads, calendar rows with a null caltitle are left in place.
        rowCalendar = dtCalendar.Select("caltitle like '*'")
        Dim rowCalendarUpdate As DataRow
        For Each rowCalendarUpdate In rowCalendar
            rowCalendarUpdate.Delete()
        Next

        ' then we'll delete all job search websites from the database
        Dim dtWebsites As DataTable
        Dim rowWebsites() As DataRow
        dtWebsites = EdbDataSet.Tables("jobwebsites")
        ' Job sites with a null sitename are left in place.
        rowWebsites = dtWebsites.Select("sitename like '*'")
        Dim rowWebsitesUpdate As DataRow
        For Each rowWebsitesUpdate In rowWebsites
            rowWebsitesUpdate.Delete()
        Next

        ' get the database backup file name
        strFileToRestore = ""

        ' set the open file dialog prompt and filter
        OpenFileDialog1.Title = strWindowTitle & " - Restore Data from Backup File"
        OpenFileDialog1.Filter = "Job Lead Organizer Backup Files (*.bridedor)|*.bridedor"

        ' show an open file dialog to read the backup
        OpenFileDialog1.FileName = ""
        ' The backup text must hold three sections separated by "[***]": leads, calendar and
        ' websites. Fewer sections make arrData(1) or arrData(2) throw, and the restore is then
        ' dropped with a message. Each section has one row
        ' per CRLF-terminated line. Rows are read up to UBound - 1, so the empty piece after a
        ' trailing CRLF is skipped, and so is a final line with no terminator.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

            ' check file and send back file
            If Strings.Right(OpenFileDialog1.FileName, 9) = ".bridedor" Then
                ' copy the file name/path to the data store
                strFileToRestore = OpenFileDialog1.FileName

                Try
                    ' read the file contents
                    strDBBackup = My.Computer.FileSystem.ReadAllText(strFileToRestore)

                    Dim intRowNumber As Integer = 0

                    ' now, we can split the data back into arrays
                    ' first, split data into leads, calendar, and websites
                    ' [0] Leads
                    ' [1] Calendar Entries
                    ' [2] Job Search Websites array
                    arrData = Split(strDBBackup, strSeperatorData)

                    '***START - Leads

                    ' now we can start loading data back into the db
                    ' next, split all Leads from arrData(0) into each row of data
                    arrDataLeads = Split(arrData(0), vbCrLf)

                    ' then, for each row in arrDataLeads()
                    For intRowNumber = 0 To UBound(arrDataLeads) - 1

                        ' split each row in arrDataLeads() into individual leads table columns
                        arrDataLeadsCurrent = Split(arrDataLeads(intRowNumber), strSeperatorLeads)

                        ' loop through arrDataLeadsCurrent() and remove all missing data
                        For intDataLead = 0 To UBound(arrDataLeadsCurrent) - 1
                            If IsDBNull(arrDataLeadsCurrent(intDataLead)) Then
                                arrDataLeadsCurrent(intDataLead) = ""
                            End If
                        Next intDataLead

                        ' add the leads values to a new row in the Leads table
                        ' first we need to create a new row
                        Dim rowLeadsNew As edbDataSet.leadsRow
                        ' A lead row needs 26 "[**]"-separated fields, indexes 0 to 25. A row with
                        ' fewer fields throws on the first missing index, after earlier rows have
                        ' already been added to the DataTable, which is then refilled unsaved.
                        rowLeadsNew = EdbDataSet.leads.NewleadsRow()

                        ' then we can assign values to that row's fields (columns)
                        rowLeadsNew.title = Replace(arrDataLeadsCurrent(0), "{CRLF}", vbCrLf, 1, -1, CompareMethod.Binary)
                        ' Line breaks inside a field are stored as the token {CRLF}, because real
                        ' CRLFs separate rows. For example, "Line1{CRLF}Line2" is restored as two
                        ' lines. Only title, desc, leadnotes and caldetails are converted back.
                        rowLeadsNew.desc = Replace(arrDataLeadsCurrent(1), "{CRLF}", vbCrLf, 1, -1, CompareMethod.Binary)
                        rowLeadsNew.jobwebsite = arrDataLeadsCurrent(2)
                        ' These fields are copied as they are, so any {CRLF} token in them stays
                        ' literal text.
                        rowLeadsNew.orgname = arrDataLeadsCurrent(3)
                        rowLeadsNew.orgaddress1 = arrDataLeadsCurrent(4)
                        rowLeadsNew.orgaddress2 = arrDataLeadsCurrent(5)
                        rowLeadsNew.orgcity = arrDataLeadsCurrent(6)
                        rowLeadsNew.orgstate = arrDataLeadsCurrent(7)
                        rowLeadsNew.orgzip = arrDataLeadsCurrent(8)
                        rowLeadsNew.orgcountry = arrDataLeadsCurrent(9)
                        rowLeadsNew.contactname = arrDataLeadsCurrent(10)
                        rowLeadsNew.contacttitle = arrDataLeadsCurrent(11)
                        rowLeadsNew.contactemail = arrDataLeadsCurrent(12)
                        rowLeadsNew.contactphone = arrDataLeadsCurrent(13)
                        rowLeadsNew.contactphoneext = arrDataLeadsCurrent(14)
                        rowLeadsNew.contactfax = arrDataLeadsCurrent(15)
                        rowLeadsNew.contactfaxext = arrDataLeadsCurrent(16)
                        rowLeadsNew.orgwebsite = arrDataLeadsCurrent(17)
                        ' InStr returns the 1-based position of the token, or 0 if it is absent, which
                        ' the If treats as False.
                        If InStr(arrDataLeadsCurrent(18), "{CRLF}") Then
                            arrDataLeadsCurrent(18) = Replace(arrDataLeadsCurrent(18), "{CRLF}", vbCrLf, 1, -1, CompareMethod.Binary)
                        End If
                        rowLeadsNew.leadnotes = arrDataLeadsCurrent(18)
                        rowLeadsNew.status = arrDataLeadsCurrent(19)
                        rowLeadsNew.resumepath = arrDataLeadsCurrent(20)
                        rowLeadsNew.coverpath = arrDataLeadsCurrent(21)
                        rowLeadsNew.dateadded = arrDataLeadsCurrent(22)
                        rowLeadsNew.datemodified = arrDataLeadsCurrent(23)
                        rowLeadsNew.recommendpath = arrDataLeadsCurrent(24)
                        rowLeadsNew.referencepath = arrDataLeadsCurrent(25)

                        ' now we can add the row to the Leads table
                        EdbDataSet.leads.Rows.Add(rowLeadsNew)

                    Next intRowNumber

                    '*** END - Leads

                    '***START - Calendar

                    ' next, split all Calendar data from arrData(1) into each row of data
                    arrDataCalendar = Split(arrData(1), vbCrLf)

                    ' then, for each row in arrDataCalendar()
                    For intRowNumber = 0 To UBound(arrDataCalendar) - 1

                        ' split each row in arrDataCalendar() into individual calendar table columns
                        arrDataCalendarCurrent = Split(arrDataCalendar(intRowNumber), strSeperatorLeads)

                        ' loop through arrDataCalendarCurrent() and remove all missing data
                        For intDataCalendar = 0 To UBound(arrDataCalendarCurrent) - 1
                            If IsDBNull(arrDataCalendarCurrent(intDataCalendar)) Then
                                arrDataCalendarCurrent(intDataCalendar) = ""
                            End If
                        Next intDataCalendar

                        ' add the calendar values to a new row in the Calendar table
                        ' first we need to create a new row
                        Dim rowCalendarNew As edbDataSet.calendarRow
                        ' Calendar rows use the same "[**]" column separator as leads and need 9
                        ' fields, indexes 0 to 8.
                        rowCalendarNew = EdbDataSet.calendar.NewcalendarRow()

                        ' then we can assign values to that row's fields (columns)
                        rowCalendarNew.caltype = arrDataCalendarCurrent(0)
                        ' Field order must match the order the backup was written in. The columns are
                        ' assigned by position only.
                        rowCalendarNew.caldatedue = arrDataCalendarCurrent(1)
                        rowCalendarNew.caldateremind = arrDataCalendarCurrent(2)
                        rowCalendarNew.calremind = arrDataCalendarCurrent(3)
                        rowCalendarNew.caltitle = arrDataCalendarCurrent(4)
                        rowCalendarNew.caldetails = Replace(arrDataCalendarCurrent(5), "{CRLF}", vbCrLf, 1, -1, CompareMethod.Binary)
                        rowCalendarNew.calleadlink = arrDataCalendarCurrent(6)
                        rowCalendarNew.calremindnum = arrDataCalendarCurrent(7)
                        rowCalendarNew.calremindtnumtype = arrDataCalendarCurrent(8)

                        ' now we can add the row to the Calendar table
                        EdbDataSet.calendar.Rows.Add(rowCalendarNew)

                    Next intRowNumber

                    '***START - Website List

                    ' next, split all website data into each row of data
                    arrDataWebsites = Split(arrData(2), vbCrLf)

                    ' then, for each row in arrDataWebsites()
                    For intRowNumber = 0 To UBound(arrDataWebsites) - 1

                        ' split each row in arrDataWebsites() into individual website table columns
                        arrDataWebsitesCurrent = Split(arrDataWebsites(intRowNumber), strSeperatorLeads)

                        ' loop through arrDataWebsitesCurrent() and remove all missing data
                        For intDataWebsite = 0 To UBound(arrDataWebsitesCurrent) - 1
                            If IsDBNull(arrDataWebsitesCurrent(intDataWebsite)) Then
                                arrDataWebsitesCurrent(intDataWebsite) = ""
                            End If
                        Next intDataWebsite

                        ' add the website values to a new row in the Job Websites table
                        ' first we need to create a new row
                        Dim rowWebsitesNew As edbDataSet.jobwebsitesRow
                        ' A website row needs 4 "[**]"-separated fields, indexes 0 to 3.
                        rowWebsitesNew = EdbDataSet.jobwebsites.NewjobwebsitesRow()

                        ' then we can assign values to that row's fields (columns)
                        rowWebsitesNew.sitename = arrDataWebsitesCurrent(0)
                        rowWebsitesNew.siteurl = arrDataWebsitesCurrent(1)
                        rowWebsitesNew.sitedefault = arrDataWebsitesCurrent(2)
                        rowWebsitesNew.siteenabled = arrDataWebsitesCurrent(3)

                        ' now we can add the row to the Job Websites table
                        EdbDataSet.jobwebsites.Rows.Add(rowWebsitesNew)

                    Next intRowNumber

                    ' save the restored Leads, Calendar and Job Websites tables
                    LeadsTableAdapter.Update(EdbDataSet)
                    CalendarTableAdapter.Update(EdbDataSet)
                    JobwebsitesTableAdapter.Update(EdbDataSet)
                Catch ex As Exception
                    MessageBox.Show("The backup file could not be restored." & vbNewLine & vbNewLine & ex.Message, strWindowTitle & " - Restore Data from Backup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If

        ' refresh all data in the grid, which also drops what was not saved: the deletions and
        ' the rows of a restore that did not finish
        RefreshAllData()

        ' refresh the listview
        Build_lvMain(strView)

        ' assign a value to the maintenance variable
        blnMaintenance = False

        ' change the cursor back to the default cursor
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Writes every lead, calendar entry and job site to a backup file in the format that
    ''' mnuDatabaseRestore_Click reads: three sections joined by "[***]", one CRLF-terminated row per
    ''' line, fields joined by "[**]" in the order Restore assigns them.
    ''' </summary>
    Private Sub mnuDatabaseBackUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDatabaseBackUp.Click
        Const strSeperatorData As String = "[***]"
        Const strSeperatorLeads As String = "[**]"

        SaveFileDialog1.Title = strWindowTitle & " - Back Up Data to Backup File"
        SaveFileDialog1.Filter = "Job Lead Organizer Backup Files (*.bridedor)|*.bridedor"
        SaveFileDialog1.FileName = ""
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        RefreshAllData()
        Dim sbBackup As New System.Text.StringBuilder

        ' Line breaks inside title, desc, leadnotes and caldetails are written as {CRLF}, because
        ' real CRLFs end the rows.
        For Each rowLead As edbDataSet.leadsRow In EdbDataSet.leads
            sbBackup.Append(Join(New String() {Replace(rowLead.title, vbCrLf, "{CRLF}"), Replace(rowLead.desc, vbCrLf, "{CRLF}"), _
                rowLead.jobwebsite, rowLead.orgname, rowLead.orgaddress1, rowLead.orgaddress2, rowLead.orgcity, rowLead.orgstate, _
                rowLead.orgzip, rowLead.orgcountry, rowLead.contactname, rowLead.contacttitle, rowLead.contactemail, _
                rowLead.contactphone, rowLead.contactphoneext, rowLead.contactfax, rowLead.contactfaxext, rowLead.orgwebsite, _
                Replace(rowLead.leadnotes, vbCrLf, "{CRLF}"), rowLead.status, rowLead.resumepath, rowLead.coverpath, _
                rowLead.dateadded, rowLead.datemodified, rowLead.recommendpath, rowLead.referencepath}, strSeperatorLeads) & vbCrLf)
        Next
        sbBackup.Append(strSeperatorData)

        For Each rowCalendar As edbDataSet.calendarRow In EdbDataSet.calendar
            sbBackup.Append(Join(New String() {rowCalendar.caltype, rowCalendar.caldatedue, rowCalendar.caldateremind, _
                rowCalendar.calremind, rowCalendar.caltitle, Replace(rowCalendar.caldetails, vbCrLf, "{CRLF}"), rowCalendar.calleadlink, _
                rowCalendar.calremindnum, rowCalendar.calremindtnumtype}, strSeperatorLeads) & vbCrLf)
        Next
        sbBackup.Append(strSeperatorData)

        For Each rowWebsite As edbDataSet.jobwebsitesRow In EdbDataSet.jobwebsites
            sbBackup.Append(Join(New String() {rowWebsite.sitename, rowWebsite.siteurl, rowWebsite.sitedefault, _
                rowWebsite.siteenabled}, strSeperatorLeads) & vbCrLf)
        Next

        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, sbBackup.ToString, False)
    End Sub

#End Region

#Region "Help Menu Options (Code)"

    ''' <summary>
    ''' This window is modeless, so the main window stays usable while it is open.
    ''' </summary>
    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        ' show the about form
        frmAbout.Show()
    End Sub

    ''' <summary>
    ''' This window is modal, so the menu handler waits until it is closed.
    ''' </summary>
    Private Sub mnuHelpActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpActivate.Click
        ' show the activate form
        frmActivate.ShowDialog()
    End Sub

    Private Sub mnuHelpPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpPurchase.Click
        ' load the software purchase page in the users default browser
        Dim strWebsite As String = "http://www.product-site.example/software/job-lead-organizer.htm"
        Call OpenWithSystem(strWebsite)
    End Sub

    Private Sub mnuHelpInternetForum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpInternetForum.Click
        ' load the software support page in the users default browser
        Dim strWebsite As String = "http://www.product-site.example/software/forums/index.html"
        Call OpenWithSystem(strWebsite)
    End Sub

    Private Sub mnuHelpDocumentation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpDocumentation.Click
        ' The help path is built from the executable's folder, not the current directory, so it
        ' resolves wherever the program was started from. The .chm file opens in whatever program
        ' the system associates with that type.
        Call OpenWithSystem( _
            Path.Combine(Application.StartupPath, _
            "resources\job-lead-organizer-help.chm"))
    End Sub

#End Region

End Class
