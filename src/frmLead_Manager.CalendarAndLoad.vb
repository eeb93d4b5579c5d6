Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

#Region " LOCAL VARIABLES & OBJECT DEFINITIONS "

#End Region

#Region "CALENDAR"

    ''' <summary>
    ''' strFilter must be one of the five Case strings; any other value leaves blnFilterWhere False,
    ''' so the rebuilt lists stay empty.
    ''' </summary>
    Private Sub BuildCalendarListViews(ByVal strFilter As String)
        Dim dr As Object
        Dim dt As DataTable
        Dim drArray() As DataRow
        Dim blnFilterWhere As Boolean
        Dim intCalItemCount As Integer
        Dim intToDoItem As Integer
        Dim intEventItem As Integer
        Dim strFilterWhere As String
        'rebuild this data
        RefreshAllData()
        'are we doing Events?
        If blnSortEvent = True Then
            ' Only a list whose flag is set is cleared and refilled; the other list keeps its
            ' current items untouched.
            lvEvents.Items.Clear()
        End If
        'are we doing Todo's?
        If blnSortToDo = True Then
            lvToDo.Items.Clear()
        End If
        dt = Me.EdbDataSet.Tables("calendar")
        strFilterWhere = "caldatedue"
        ' An EventSort value that matches no Case keeps the caldatedue default set just above.
        Select Case EventSort
            Case "SortByEventName"
                strFilterWhere = "caltitle"
            Case "SortByDueDate"
                strFilterWhere = "caldatedue"
            Case "SortByReminderDate"
                strFilterWhere = "caldateremind"
        End Select
        ' The like '*' pattern matches every title, and Select sorts ascending by the chosen
        ' column, so descending order comes only from the reverse below.
        drArray = dt.Select("caltitle like '*'", strFilterWhere)
        intCalItemCount = 0
        intCalItemCount = drArray.Count
        ' With no rows, printing is disabled and the method returns, leaving any cleared list
        ' empty.
        If intCalItemCount = 0 Then
            mnuFilePrint.Enabled = False
            Exit Sub
        Else
            mnuFilePrint.Enabled = True
        End If
        'sort order?
        If blnSortCalAscending = False Then
            ' Reversing the ascending array yields descending order without a second Select.
            Array.Reverse(drArray)
        End If
        ' Each list has its own counter because Items.Add appends, so the counter is always the
        ' index of the item just added to that list.
        intToDoItem = 0
        intEventItem = 0
        blnFilterWhere = False
        Dim strDateDue As String
        Dim strDateRemind As String
        'create item to process
        For Each dr In drArray
            ' The ranged filters compare the full due date-time against midnight today; for
            ' example, with Next 7 Days and today at 15:00 the bounds are 23:59 yesterday and
            ' midnight eight days on, so anything due from the start of today through the seventh
            ' day after it passes.
            Select Case strFilter
                Case "Selected Date"   'show just the entries for the selected date
                    Dim dateSelDays As Date
                    dateSelDays = MonthCalendar.SelectionRange.Start
                    'found a match for the date
                    If DateValue(CType(dr.caldatedue, String)) = DateValue(CType(dateSelDays, String)) Then
                        ' Selected Date compares only the date parts, so any time on the chosen
                        ' calendar day matches.
                        blnFilterWhere = True
                    Else
                        blnFilterWhere = False
                    End If
                Case "All Calendar Entries"
                    blnFilterWhere = True
                Case "Today"
                    ' Today accepts a due time after 23:59 yesterday and before midnight tonight.
                    If dr.caldatedue < DateAdd(DateInterval.Day, 1, DateValue(Now)) And dr.caldatedue > DateAdd(DateInterval.Minute, -1, DateValue(Now)) Then
                        blnFilterWhere = True
                    End If
                Case "Next 7 Days"
                    If dr.caldatedue < DateAdd(DateInterval.Day, 8, DateValue(Now)) And dr.caldatedue > DateAdd(DateInterval.Minute, -1, DateValue(Now)) Then
                        blnFilterWhere = True
                    End If
                Case "Next 14 Days"
                    If dr.caldatedue < DateAdd(DateInterval.Day, 15, DateValue(Now)) And dr.caldatedue > DateAdd(DateInterval.Minute, -1, DateValue(Now)) Then
                        blnFilterWhere = True
                    End If
                Case "Next 30 Days"
                    If dr.caldatedue < DateAdd(DateInterval.Day, 31, DateValue(Now)) And dr.caldatedue > DateAdd(DateInterval.Minute, -1, DateValue(Now)) Then
                        blnFilterWhere = True
                    End If
            End Select
            'any Filter criteria match?
            If blnFilterWhere = True Then
                strDateDue = ""
                strDateRemind = ""
                'Determine ToDo or Event
                If dr.caltype = 1 Then   'EVENT type
                    'ask if we are processing EVENT sortview list
                    If blnSortEvent = True Then
                        lvEvents.Items.Add(dr.caltitle)
                        strDateDue = dr.caldatedue   'get the Date Due value to build display string
                        strDateDue = FixDateFormat(strDateDue)     'get the fully formatted date string
                        strDateRemind = dr.caldateremind   'get the Reminder Date value to build display string
                        strDateRemind = FixDateFormat(strDateRemind)     'get the fully formatted date string
                        ' The subitems are added in the column order title, due date, reminder,
                        ' calid; other code that reads these items by index depends on this order.
                        lvEvents.Items(intEventItem).SubItems.Add(strDateDue)
                        ' Each comparison uses DateValue, so only the date part decides whether an
                        ' item is past, today or future; the time of day is ignored.
                        If DateValue(dr.caldatedue) < DateValue(Now) Then   'past due
                            lvEvents.Items(intEventItem).ForeColor = System.Drawing.Color.DarkGray
                            lvEvents.Items(intEventItem).Font = New Font(lvEvents.Items.Item(intEventItem).Font, FontStyle.Regular)
                        ElseIf DateValue(dr.caldatedue) = DateValue(Now) Then   'due today
                            lvEvents.Items(intEventItem).ForeColor = Color.Blue
                            lvEvents.Items(intEventItem).Font = New Font(lvEvents.Items.Item(intEventItem).Font, FontStyle.Bold)
                        ElseIf DateValue(dr.caldatedue) > DateValue(Now) Then   'due on FUTURE DATE
                            lvEvents.Items(intEventItem).ForeColor = Color.Black
                            lvEvents.Items.Item(intEventItem).Font = New Font(lvEvents.Items.Item(intEventItem).Font, FontStyle.Regular)
                        End If
                        ' A calremind of 2 shows as Dismissed and forces a regular font, which
                        ' undoes the bold set for an item due today.
                        If dr.calremind = 2 Then
                            lvEvents.Items(intEventItem).SubItems.Add("(Dismissed)")
                            lvEvents.Items.Item(intEventItem).Font = New Font(lvEvents.Items.Item(intEventItem).Font, FontStyle.Regular)
                        ElseIf strDateRemind = "12/31/9000 12:00 AM" Then
                            ' After FixDateFormat, the far-future value 12/31/9000 midnight is
                            ' read as no reminder set.
                            lvEvents.Items(intEventItem).SubItems.Add("(None Set)")
                        Else
                            lvEvents.Items(intEventItem).SubItems.Add(strDateRemind)
                        End If
                        'mark a snoozing reminder in Color
                        If Microsoft.VisualBasic.Left(dr.caltitle, 11) = "(Snoozing) " Then
                            ' The snooze styling is applied last, so for any title starting with
                            ' "(Snoozing) " it overrides the past, today and future colours set
                            ' above.
                            lvEvents.Items(intEventItem).BackColor = System.Drawing.Color.Yellow
                            lvEvents.Items(intEventItem).ForeColor = System.Drawing.Color.DarkBlue
                            lvEvents.Items.Item(intEventItem).Font = New Font(lvEvents.Items.Item(intEventItem).Font, FontStyle.Bold)
                        End If
                        ' The calid value is added as the last subitem so that a selected item can
                        ' be traced back to its calendar row.
                        lvEvents.Items(intEventItem).SubItems.Add(dr.calid)   'add the hidden calid column data to each event item
                        intEventItem += 1
                    End If
                Else   'TODO type
                    'ask if we are processing TODO sortview list
                    If blnSortToDo = True Then
                        lvToDo.Items.Add(dr.caltitle)
                        strDateDue = dr.caldatedue   'get the Date Due value to build display string
                        strDateDue = FixDateFormat(strDateDue)     'get the fully formatted date string
                        strDateRemind = dr.caldateremind   'get the Reminder Date value to build display string
                        strDateRemind = FixDateFormat(strDateRemind)     'get the fully formatted date string
                        lvToDo.Items(intToDoItem).SubItems.Add(strDateDue)
                        If DateValue(dr.caldatedue) < DateValue(Now) Then   'past due
                            lvToDo.Items(intToDoItem).ForeColor = System.Drawing.Color.DarkGray
                            lvToDo.Items(intToDoItem).Font = New Font(lvToDo.Items.Item(intToDoItem).Font, FontStyle.Regular)
                        ElseIf DateValue(dr.caldatedue) = DateValue(Now) Then   'due today
                            lvToDo.Items(intToDoItem).ForeColor = Color.Blue
                            lvToDo.Items(intToDoItem).Font = New Font(lvToDo.Items.Item(intToDoItem).Font, FontStyle.Bold)
                        ElseIf DateValue(dr.caldatedue) > DateValue(Now) Then   'due on FUTURE DATE
                            lvToDo.Items(intToDoItem).ForeColor = Color.Black
                            lvToDo.Items.Item(intToDoItem).Font = New Font(lvToDo.Items.Item(intToDoItem).Font, FontStyle.Regular)
                        End If
                        If dr.calremind = 2 Then
                            lvToDo.Items(intToDoItem).SubItems.Add("(Dismissed)")
                            lvToDo.Items.Item(intToDoItem).Font = New Font(lvToDo.Items.Item(intToDoItem).Font, FontStyle.Regular)
                        ElseIf strDateRemind = "12/31/9000 12:00 AM" Then
                            lvToDo.Items(intToDoItem).SubItems.Add("(None Set)")
                        Else
                            lvToDo.Items(intToDoItem).SubItems.Add(strDateRemind)
                        End If
                        'mark a snoozing reminder in Color
                        If Microsoft.VisualBasic.Left(dr.caltitle, 11) = "(Snoozing) " Then
                            lvToDo.Items(intToDoItem).BackColor = System.Drawing.Color.Yellow
                            lvToDo.Items(intToDoItem).ForeColor = System.Drawing.Color.DarkBlue
                            lvToDo.Items.Item(intToDoItem).Font = New Font(lvToDo.Items.Item(intToDoItem).Font, FontStyle.Bold)
                        End If
                        lvToDo.Items(intToDoItem).SubItems.Add(dr.calid)   'add the hidden calid column data to each ToDo item
                        intToDoItem += 1
                    End If
                End If
            End If
            ' Only the Selected Date case ever sets the flag to False, so this reset stops one
            ' row's match from carrying over to the next row.
            blnFilterWhere = False   'reset flag to scan for next listing
        Next
    End Sub

    ''' <summary>
    ''' The method builds the short date plus the long time without its seconds; for example, a long
    ''' time of "3:45:12 PM" gives the suffix " PM" and the prefix "3:45", so the text ends in "3:45
    ''' PM". The argument is only read.
    ''' </summary>
    Private Function FixDateFormat(ByRef datOld As String) As Object
        Dim strColon As String
        Dim strNewDate As String
        Dim strOldDate As String
        Dim strWork As String
        'initialize
        strNewDate = ""
        strOldDate = ""
        strColon = ""
        strWork = ""
        ' CDate throws when datOld cannot be parsed as a date, so each calendar date field must
        ' hold a valid date string.
        strNewDate = FormatDateTime(CDate(datOld), DateFormat.ShortDate).ToString()
        strOldDate = FormatDateTime(CDate(datOld), DateFormat.LongTime).ToString
        ' The last three characters hold the space and the AM/PM designator, and they are appended
        ' again after the seconds are cut off.
        strColon = Microsoft.VisualBasic.Right(strOldDate, 3)
        'chop off ":00"
        strOldDate = Microsoft.VisualBasic.Left(strOldDate, Len(strOldDate) - 6)
        strWork = strNewDate + " " + strOldDate + strColon
        Return strWork
    End Function

#End Region

#Region "EVENT PROCEDURES"

    Private Sub Clear_lvCalItems()
        lvCalItem.Items.Clear()
    End Sub

    ''' <summary>
    ''' The four tables are filled before RefreshAllData so that the data it builds comes from the
    ''' current database contents.
    ''' </summary>
    Private Sub frmLeadManager_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MiscTableAdapter.Fill(Me.EdbDataSet.misc)
        Me.LeadsTableAdapter.Fill(Me.EdbDataSet.leads)
        Me.JobwebsitesTableAdapter.Fill(Me.EdbDataSet.jobwebsites)
        Me.CalendarTableAdapter.Fill(Me.EdbDataSet.calendar)
        Me.Text = strWindowTitle
        Me.Cursor = Cursors.WaitCursor
        '2008 Sept 30 - Build Data Tables
        RefreshAllData()
        strView = "All Job Leads"
        '2008 Sept 30 - Expand ALL tv Branches
        tvLeads.ExpandAll()
        LockLeadDetails()
        blnShowLeadDetails = False
        ValidateDetailsTab()
        Me.Cursor = Cursors.Arrow
        tvLeads.Select()
        ' The first tree node is selected so that the tree starts with a selected branch.
        tvLeads.SelectedNode = tvLeads.Nodes(0)
        'set ColWidths
        lvMain.Columns(0).Width = lvMain.Width - 335   'adjusts the width of lvMain column 1
        lvEvents.Columns(0).Width = lvEvents.Width - 305  'adjusts the width of lvEvents column 1
        lvToDo.Columns(0).Width = lvToDo.Width - 305  'adjusts the width of lvToDo column 1
        ' DoEvents lets the resized columns paint before any message box appears.
        Application.DoEvents()
        '2008 Oct 27 - No Leads Exist
        If lvMain.Items.Count < 1 Then
            MessageBox.Show("There are no job leads to manage at this time." & vbCrLf & vbCrLf & "You can browse the Internet for job leads by clicking the ""Internet Job Browser"" button." & vbCrLf & vbCrLf & "Alternatively, you can enter a job lead manually by clicking the ""New Lead"" button.", strWindowTitle & " - No Job Leads to Manage", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub frmLeadManager_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        lvMain.Columns(0).Width = lvMain.Width - 335   'adjusts the width of lvMain column 1
        lvEvents.Columns(0).Width = lvEvents.Width - 305  'adjusts the width of lvEvents column 1
        lvToDo.Columns(0).Width = lvToDo.Width - 305  'adjusts the width of lvToDo column 1
        ' lvCalItem's first column fills the width left after column 1 and a 30-pixel margin; for
        ' example, a width of 400 with column 1 at 120 gives 250.
        lvCalItem.Columns(0).Width = lvCalItem.Width - lvCalItem.Columns(1).Width - 30 'adjusts the width of lvCalItem column 1
        Application.DoEvents()
    End Sub
    Private Sub frmLeadManager_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim intAnswer1 As Integer
        'test for unlocked record state
        If blnDetailsFormUnLocked = True Then
            ' The prompt defaults to Button2, which is No, so pressing Enter keeps the form open.
            intAnswer1 = MessageBox.Show("You are trying to close this application with an UNLOCKED RECORD." & vbLf & vbLf & "Any changes to the record will not be saved." & vbLf & vbLf & "Close Now?", strWindowTitle & " - Unlocked Record", MessageBoxButtons.YesNo, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2)
            ' DialogResult.No and MsgBoxResult.No share the value 7, so this comparison against
            ' the returned integer works; setting e.Cancel aborts the close and leaves the
            ' unlocked record as it is.
            If intAnswer1 = MsgBoxResult.No Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub

#End Region

End Class
