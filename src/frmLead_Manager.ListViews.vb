' Fills the form's list views from the in-memory EdbDataSet tables and manages the display state
' around them. Build_lvMain filters the leads table by status, orders it, and adds colour-coded
' rows through Insert_lvMainItem, which styles each new item by index and so depends on the
' caller's running counter. Build_lvCalItems lists the calendar rows linked to one lead, and
' UpdateCalendarEntries maps the calendar combo's text to BuildCalendarListViews. RefreshAllData
' reloads the tables from the database before bold dates are recomputed, and LockLeadDetails
' returns the detail panel to read-only mode. The routines share class-level flags such as
' blnSort, blnShowLeadDetails and blnEditMode, plus the IntCounter index.
Imports System
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

#Region " lvCalItem "


    ''' <summary>
    ''' Clears the list and then adds one item per calendar row whose calleadlink matches the lead,
    ''' sorted ascending by caldatedue. Because the list starts empty, LeadItemcount stays equal to
    ''' the index of each newly added item.
    ''' </summary>
    Public Sub Build_lvCalItems(intLeadID As Int32)
        ' Declared as Object, so members such as caltitle and caldatedue are resolved at run time
        ' by late binding on each row.
        Dim dr As Object
        Dim LeadItemcount As Integer
        Clear_lvCalItems()

        LeadItemcount = 0

        Dim foundRows() As DataRow
        Dim dt As DataTable = EdbDataSet.Tables("calendar")
        ' The id is placed inside quotes in the filter, so lead 42 gives the expression
        ' "calleadlink = '42'".
        foundRows = dt.Select("calleadlink = '" & intLeadID & "'", "caldatedue")
        For Each dr In foundRows
            lvCalItem.Items.Add(dr.caltitle)

            ' Subitem 1 is the due date passed through FixDateFormat, and subitem 2 keeps calid so
            ' that each item carries its row's key.
            lvCalItem.Items(LeadItemcount).SubItems.Add(FixDateFormat(dr.caldatedue.ToString))
            lvCalItem.Items(LeadItemcount).SubItems.Add(dr.calid.ToString)

            LeadItemcount = LeadItemcount + 1
        Next
    End Sub

#End Region

#Region " lvMain "

#Region " Build lvMain "
    ''' <summary>
    ''' strView is either "All Job Leads" or a single status name. The calendar view is repopulated
    ''' before lvMain is rebuilt.
    ''' </summary>
    Public Sub Build_lvMain(strView)
        Call PopulateCalendarView()

        ' blnSort stays False while the list is rebuilt and becomes True only at the end of a full
        ' rebuild. The early exit for an empty leads table leaves it False.
        blnSort = False

        lblSelectedJobTitle.Text = ""
        tbQuickViewDescription.Text = ""
        btnViewJobSite.Enabled = False

        Me.Cursor = Cursors.WaitCursor

        Dim intTotalView As Integer
        Dim strLeadStatus As String
        Dim foundRows() As DataRow
        Dim dt As DataTable
        Dim dr As Object

        ' "All Job Leads" maps to the LIKE wildcard "*", which matches every status. Any other
        ' view text is used directly as the pattern, so "New" gives "status like 'New'".
        Select Case strView
            Case "All Job Leads"
                strLeadStatus = "*"
            Case Else
                strLeadStatus = strView
        End Select
        dt = EdbDataSet.Tables("leads")
        foundRows = dt.Select("status like '" & strLeadStatus & "'", strLeadsSort)

        intTotalView = 0
        intTotalView = foundRows.Count()

        lvMain.Items.Clear()

        ' The reset branch runs only when the whole leads table is empty. If the table has rows
        ' but none match the filter, execution continues and shows the totals with an empty list.
        ' In the reset branch, printing is disabled only when the selected tab is "Job Leads".
        If intTotalView = 0 And EdbDataSet.leads.Rows.Count = 0 Then
            If TabControl1.SelectedTab.Text = "Job Leads" Then
                mnuFilePrint.Enabled = False
            Else
                mnuFilePrint.Enabled = True
            End If

            lblTotal.Text = "0"
            lblTotalView.Text = "0"
            lblSelectedJobTitle.Text = ""
            tbQuickViewDescription.Text = ""
            IntCounter = 0
            btnDelete.Enabled = False
            btnView.Enabled = False
            Me.Cursor = Cursors.Arrow
            blnShowLeadDetails = False

            Exit Sub
        End If

        ' Reversing the array that Select already sorted by strLeadsSort gives descending order
        ' without changing the sort expression.
        If blnSortAscending = False Then
            Array.Reverse(foundRows)
        End If

        mnuFilePrint.Enabled = True
        ' lblTotal counts every lead, while lblTotalView counts only the rows that passed the
        ' status filter.
        lblTotal.Text = EdbDataSet.leads.Rows.Count
        lblTotalView.Text = intTotalView
        IntCounter = 0

        ' A row whose status matches none of the eight cases is skipped and does not advance
        ' IntCounter. This keeps IntCounter equal to lvMain.Items.Count, which Insert_lvMainItem
        ' relies on when it styles the item at that index.
        For Each dr In foundRows
            Select Case dr.status
                Case "Application Submitted"
                    ' "Application Submitted" is the only status drawn in Regular font. For
                    ' comparison, "New" is drawn in bold maroon on yellow.
                    Insert_lvMainItem(IntCounter, dr.id.ToString, dr.status, "Black", "White", "Regular", dr.title, dr.dateadded, dr.datemodified)
                    IntCounter = IntCounter + 1

                Case "Interview Scheduled"
                    Insert_lvMainItem(IntCounter, dr.id.ToString, dr.status, "Black", "White", "Bold", dr.title, dr.dateadded, dr.datemodified)
                    IntCounter = IntCounter + 1

                Case "Interview Complete"
                    Insert_lvMainItem(IntCounter, dr.id.ToString, dr.status, "Black", "White", "Bold", dr.title, dr.dateadded, dr.datemodified)
                    IntCounter = IntCounter + 1

                Case "New"
                    Insert_lvMainItem(IntCounter, dr.id.ToString, dr.status, "Maroon", "Yellow", "Bold", dr.title, dr.dateadded, dr.datemodified)
                    IntCounter = IntCounter + 1

                Case "Action Required"
                    Insert_lvMainItem(IntCounter, dr.id.ToString, dr.status, "Black", "Orange", "Bold", dr.title, dr.dateadded, dr.datemodified)
                    IntCounter = IntCounter + 1

                Case "Information Needed"
                    Insert_lvMainItem(IntCounter, dr.id.ToString, dr.status, "Blue", "Yellow", "Bold", dr.title, dr.dateadded, dr.datemodified)
                    IntCounter = IntCounter + 1

                Case "Other"
                    Insert_lvMainItem(IntCounter, dr.id.ToString, dr.status, "Blue", "Yellow", "Bold", dr.title, dr.dateadded, dr.datemodified)
                    IntCounter = IntCounter + 1

                Case "Job Offer Received"
                    Insert_lvMainItem(IntCounter, dr.id.ToString, dr.status, "Blue", "LightGreen", "Bold", dr.title, dr.dateadded, dr.datemodified)
                    IntCounter = IntCounter + 1
            End Select
        Next

        ' The Delete and View buttons follow whatever lvMain selection exists after the rebuild.
        If lvMain.SelectedItems.Count = 0 Then
            btnDelete.Enabled = False
            btnView.Enabled = False
        Else
            btnDelete.Enabled = True
            btnView.Enabled = True
        End If

        blnSort = True

        Me.Cursor = Cursors.Arrow
    End Sub
#End Region
#End Region

#Region " Calendar "

    ''' <summary>
    ''' Passes the combo text through to BuildCalendarListViews. Only "Today" also moves the
    ''' MonthCalendar selection, and text matching no case does nothing.
    ''' </summary>
    Public Sub UpdateCalendarEntries()
        Select Case Me.comboCalendarView.Text
            Case Is = "Selected Date"
                Call BuildCalendarListViews("Selected Date")
            Case Is = "All Calendar Entries"
                Call BuildCalendarListViews("All Calendar Entries")
            Case Is = "Today"
                Call BuildCalendarListViews("Today")
                ' DateValue(Now) drops the time of day, so both ends of the selection fall on
                ' today's date at midnight.
                MonthCalendar.SelectionStart = DateValue(Now)
                MonthCalendar.SelectionEnd = DateValue(Now)
            Case Is = "Next 7 Days"
                Call BuildCalendarListViews("Next 7 Days")
            Case Is = "Next 14 Days"
                Call BuildCalendarListViews("Next 14 Days")
            Case Is = "Next 30 Days"
                Call BuildCalendarListViews("Next 30 Days")
        End Select
    End Sub

#End Region

#Region " RefreshAllData"

    ''' <summary>
    ''' Refills all four tables through their table adapters, replacing the in-memory data that the
    ''' list builders read. SetBoldDates runs afterwards so that it sees the reloaded calendar rows.
    ''' </summary>
    Public Sub RefreshAllData()
        Me.LeadsTableAdapter.Fill(Me.EdbDataSet.leads)
        Me.CalendarTableAdapter.Fill(Me.EdbDataSet.calendar)
        Me.JobwebsitesTableAdapter.Fill(Me.EdbDataSet.jobwebsites)
        Me.MiscTableAdapter.Fill(Me.EdbDataSet.misc)

        SetBoldDates()

    End Sub

#End Region

#Region " RemoveWhitespace "

    ''' <summary>
    ''' Removes leading and trailing spaces, CR and LF characters one at a time and leaves inner
    ''' whitespace and tabs in place; for example, vbCrLf &amp; " Job " &amp; vbLf becomes "Job".
    ''' With no As clause, the function returns Object.
    ''' </summary>
    Public Function RemoveWhitespace(inputString As String)
        Dim myString As String = ""
        Dim outString As String = ""

        Dim strLines As String

        ' See if input string is empty
        If inputString.Length = 0 Then
            myString = ""
            Return myString
        End If

        myString = inputString

        ' Strip any whitespace off the beginning of the string
        While True
            ' Left returns a single character, so the two-character vbCrLf case cannot match. A CR
            ' LF pair is removed instead as vbCr on one pass and vbLf on the next.
            outString = Microsoft.VisualBasic.Left(myString, 1)
            Select Case outString
                Case vbCrLf
                    myString = Mid(myString, 2)
                Case vbCr
                    myString = Mid(myString, 2)
                Case vbLf
                    myString = Mid(myString, 2)
                Case " "
                    myString = Mid(myString, 2)
                Case Else
                    Exit While
            End Select
        End While

        ' Strip any whitespace off the end of the string
        strLines = ""
        ' When the string becomes empty, Right returns "", which falls to Case Else and ends the
        ' loop, so all-whitespace input yields "".
        While True
            strLines = Microsoft.VisualBasic.Right(myString, 1)
            Select Case strLines
                Case vbCrLf
                    myString = Microsoft.VisualBasic.Left(myString, Len(myString) - 1)
                Case vbCr
                    myString = Microsoft.VisualBasic.Left(myString, Len(myString) - 1)
                Case vbLf
                    myString = Microsoft.VisualBasic.Left(myString, Len(myString) - 1)
                Case " "
                    myString = Microsoft.VisualBasic.Left(myString, Len(myString) - 1)
                Case Else
                    Exit While
            End Select
        End While
        Return myString
    End Function

#End Region

#Region "Insert_lvMainItem"

    ''' <summary>
    ''' Appends one item to lvMain and then styles it by IntMyIndex, so IntMyIndex must equal the
    ''' item count before the call. The columns run title, status, date added, date modified, id. A
    ''' colour or style name not listed leaves that property at its default.
    ''' </summary>
    Private Sub Insert_lvMainItem(ByVal IntMyIndex As Integer, _
                                  ByVal leadid As String, _
                                  ByVal leadstatus As String, _
                                  ByVal fontcolor As String, _
                                  ByVal backcolor As String, _
                                  ByVal fontstyle As String, _
                                  ByVal leadtitle As String, _
                                  ByVal dateadded As String, _
                                  ByVal datemodified As String)

        Me.lvMain.Items.Add(leadtitle)
        Me.lvMain.Items(IntMyIndex).SubItems.Add(leadstatus)
        Me.lvMain.Items(IntMyIndex).SubItems.Add(dateadded)
        Me.lvMain.Items(IntMyIndex).SubItems.Add(datemodified)
        Me.lvMain.Items(IntMyIndex).SubItems.Add(leadid)

        'ForeColor
        Select Case fontcolor
            Case "Black"
                Me.lvMain.Items(IntMyIndex).ForeColor = System.Drawing.Color.Black
            Case "Blue"
                Me.lvMain.Items(IntMyIndex).ForeColor = System.Drawing.Color.Blue
            Case "Maroon"
                Me.lvMain.Items(IntMyIndex).ForeColor = System.Drawing.Color.Maroon
            Case "Red"
                Me.lvMain.Items(IntMyIndex).ForeColor = System.Drawing.Color.Red
            Case "Green"
                Me.lvMain.Items(IntMyIndex).ForeColor = System.Drawing.Color.Green
            Case "Purple"
                Me.lvMain.Items(IntMyIndex).ForeColor = System.Drawing.Color.Purple
            Case "DarkOliveGreen"
                Me.lvMain.Items(IntMyIndex).ForeColor = System.Drawing.Color.DarkOliveGreen
        End Select

        'BackColor
        Select Case backcolor
            Case "White"
                Me.lvMain.Items(IntMyIndex).BackColor = System.Drawing.Color.White
            Case "Yellow"
                Me.lvMain.Items(IntMyIndex).BackColor = System.Drawing.Color.Yellow
            Case "LightYellow"
                Me.lvMain.Items(IntMyIndex).BackColor = System.Drawing.Color.LightYellow
            Case "Orange"
                Me.lvMain.Items(IntMyIndex).BackColor = System.Drawing.Color.Orange
            Case "LightGray"
                Me.lvMain.Items(IntMyIndex).BackColor = System.Drawing.Color.LightGray
            Case "LightGreen"
                Me.lvMain.Items(IntMyIndex).BackColor = System.Drawing.Color.LightGreen
        End Select

        Select Case fontstyle
            Case "Bold"
                ' Builds a new Font from the item's current font with only the style changed.
                Me.lvMain.Items(IntMyIndex).Font = New System.Drawing.Font(Me.lvMain.Items(IntMyIndex).Font, System.Drawing.FontStyle.Bold)
            Case "Regular"
                Me.lvMain.Items(IntMyIndex).Font = New System.Drawing.Font(Me.lvMain.Items(IntMyIndex).Font, System.Drawing.FontStyle.Regular)
        End Select


    End Sub

#End Region

    ''' <summary>
    ''' Puts the lead detail panel into read-only view mode. The text boxes become read-only and
    ''' gray, and the status combo is hidden behind its label. Save, cancel, file management and
    ''' delete are disabled, while unlock, back, print and new calendar item are enabled.
    ''' </summary>
    Private Sub LockLeadDetails()
        Me.tbJobTitle.ReadOnly = True
        Me.tbJobDetails.ReadOnly = True
        Me.tbWebpage.ReadOnly = True
        Me.tbOrg.ReadOnly = True
        Me.tbAddress1.ReadOnly = True
        Me.tbAddress2.ReadOnly = True
        Me.tbCity.ReadOnly = True
        Me.tbState.ReadOnly = True
        Me.tbZip.ReadOnly = True
        Me.tbCountry.ReadOnly = True
        Me.tbPerson.ReadOnly = True
        Me.tbTitle.ReadOnly = True
        Me.tbeMail.ReadOnly = True
        Me.tbPhone.ReadOnly = True
        Me.tbPExt.ReadOnly = True
        Me.tbFAX.ReadOnly = True
        Me.tbFExt.ReadOnly = True
        Me.tbOrgWebsite.ReadOnly = True
        Me.tbNotes.ReadOnly = True
        Me.comboLeadStatus.Visible = False
        Me.lblStatus.Visible = True
        Me.lblLocked.Visible = True
        Me.lvCalItem.BackColor = System.Drawing.Color.LightGray
        Me.tbJobTitle.BackColor = System.Drawing.Color.LightGray
        Me.tbJobDetails.BackColor = System.Drawing.Color.LightGray
        Me.tbWebpage.BackColor = System.Drawing.Color.LightGray
        Me.tbOrg.BackColor = System.Drawing.Color.LightGray
        Me.tbAddress1.BackColor = System.Drawing.Color.LightGray
        Me.tbAddress2.BackColor = System.Drawing.Color.LightGray
        Me.tbCity.BackColor = System.Drawing.Color.LightGray
        Me.tbState.BackColor = System.Drawing.Color.LightGray
        Me.tbZip.BackColor = System.Drawing.Color.LightGray
        Me.tbCountry.BackColor = System.Drawing.Color.LightGray
        Me.tbPerson.BackColor = System.Drawing.Color.LightGray
        Me.tbTitle.BackColor = System.Drawing.Color.LightGray
        Me.tbeMail.BackColor = System.Drawing.Color.LightGray
        Me.tbPhone.BackColor = System.Drawing.Color.LightGray
        Me.tbPExt.BackColor = System.Drawing.Color.LightGray
        Me.tbFAX.BackColor = System.Drawing.Color.LightGray
        Me.tbFExt.BackColor = System.Drawing.Color.LightGray
        Me.tbOrgWebsite.BackColor = System.Drawing.Color.LightGray
        Me.tbNotes.BackColor = System.Drawing.Color.LightGray
        Me.btnUnlockDetails.Enabled = True
        Me.btnSaveDetails.Enabled = False
        Me.btnManageFiles.Enabled = False
        Me.btnCancel.Enabled = False
        Me.btnCancel.Visible = False
        Me.btnBack.Enabled = True
        Me.btnBack.Visible = True
        Me.btnPrintLead.Enabled = True
        Me.btnNewCalItem.Enabled = True
        Me.btnDelete1.Enabled = False
        ' Clearing these four flags together resets the edit, unlocked, detail-display and
        ' new-lead modes in one step.
        blnEditMode = False
        blnDetailsFormUnLocked = False
        blnShowLeadDetails = False
        blnCreateNewLead = False
        Me.mnuMain.Enabled = True
    End Sub

End Class
