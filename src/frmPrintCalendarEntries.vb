''' <summary>
''' Builds a plain-text report of calendar entries, styles its headings in the shared print form's
''' rich text box and sends it to that form's printer. On load the form copies lead ids and titles
''' into two parallel arrays, disables the main form, fills its own calendar table and reads the
''' main form's selected calendar item id. The radio handlers turn the chosen option into four
''' flags. btnPrint_Click reads those flags to print either the one selected entry or sections of
''' events and to-do tasks, resolving each entry's lead link through the arrays.
''' </summary>
Public Class frmPrintCalendarEntries

    Dim blnNoLeads As Boolean = False
    Dim blnPrintSingleEntry As Boolean = False
    Dim blnPrintToDo As Boolean = False
    Dim blnPrintReminders As Boolean = False
    Dim blnPrintBoth As Boolean = False
    ''' <summary>
    ''' Parallel to tempTitleArray: the same index holds a lead's id, stored as text, and that
    ''' lead's title. Both arrays end up one slot larger than the number of leads, so their last
    ''' slot stays empty.
    ''' </summary>
    Dim tempIDArray() As Object
    Dim tempTitleArray() As Object
    ''' <summary>
    ''' Id of the calendar item selected on the main form, or -1 when none is selected; only the
    ''' single-entry print uses it.
    ''' </summary>
    Dim TempID As Integer = -1
    Dim strToPrint As String = ""
    ''' <summary>
    ''' Separator drawn under each heading and subheading, and after every record in the multi-entry
    ''' report.
    ''' </summary>
    Dim strLine As String = "________________________________________________________________________________________"

    Private Sub BuildLeadsArray()
        Dim count As Integer
        With frmLead_Manager.EdbDataSet.Tables("leads")
            Dim foundRows() As System.Data.DataRow
            Dim filter As String = "status like '*'"
            foundRows = .Select(filter)

            count = 0
            For Each temprow As Object In foundRows
                count += 1
                ' ReDim Preserve to count keeps the earlier entries and gives an upper bound of
                ' count, which is one past the last filled slot. After three leads, UBound is 3,
                ' slots 0 to 2 hold data and slot 3 is Nothing, so the lookups loop only to UBound
                ' - 1.
                ReDim Preserve tempIDArray(count)
                ReDim Preserve tempTitleArray(count)
                ' The id is stored as a string, so the later comparison against the integer lead
                ' link is late-bound on Object.
                tempIDArray(count - 1) = temprow.id.ToString
                tempTitleArray(count - 1) = temprow.title.ToString
            Next

            ' With no leads the arrays are never allocated, so UBound on them would fail. The flag
            ' lets callers skip the lookup; it is set anew each time, as the form is shown again.
            If count = 0 Then
                blnNoLeads = True
            Else
                blnNoLeads = False
            End If

        End With
    End Sub

    Private Sub frmPrintCalendarEntries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = frmLead_Manager.strWindowTitle + " - Print Calendar Entries"
        BuildLeadsArray()
        ' The main form stays disabled until Cancel, the end of btnPrint_Click or any other close
        ' re-enables it.
        frmLead_Manager.Enabled = False
        ' Both print paths read this form's own dataset, filled here, rather than the main form's.
        CalendarTableAdapter.Fill(EdbDataSet.calendar)
        TempID = frmLead_Manager.intselectedCalendarItem
        ' The single-entry option is offered only when the main form reports a selected item;
        ' otherwise printing all entries is preselected.
        If TempID > -1 Then
            radioPrintSelectedCalendarEntry.Enabled = True
            radioPrintSelectedCalendarEntry.Checked = True
        Else
            radioPrintSelectedCalendarEntry.Enabled = False
            radioPrintAllCalendarItems.Checked = True

        End If
    End Sub

    Private Sub frmPrintCalendarEntries_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmLead_Manager.Enabled = True
    End Sub

    ''' <summary>
    ''' Each of the four handlers sets all four flags when its button becomes checked, so the last
    ''' option checked decides the mode. Unchecking also fires a handler, but it changes nothing.
    ''' </summary>
    Private Sub radioPrintSelectedCalendarEntry_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrintSelectedCalendarEntry.CheckedChanged
        If radioPrintSelectedCalendarEntry.Checked = True Then
            blnPrintSingleEntry = True
            blnPrintToDo = False
            blnPrintReminders = False
            blnPrintBoth = False
        End If
    End Sub

    Private Sub radioPrintTODOListOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrintTODOListOnly.CheckedChanged
        If radioPrintTODOListOnly.Checked = True Then
            blnPrintSingleEntry = False
            blnPrintToDo = True
            blnPrintReminders = False
            blnPrintBoth = False
        End If
    End Sub

    Private Sub radioPrintRemindersOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrintRemindersOnly.CheckedChanged
        If radioPrintRemindersOnly.Checked = True Then
            blnPrintSingleEntry = False
            blnPrintToDo = False
            blnPrintReminders = True
            blnPrintBoth = False
        End If
    End Sub

    ''' <summary>
    ''' This option sets both section flags plus blnPrintBoth. That flag adds the section
    ''' subheadings and the combined title, and it makes the warning depend on both sections being
    ''' empty.
    ''' </summary>
    Private Sub radioPrintAllCalendarItems_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPrintAllCalendarItems.CheckedChanged
        If radioPrintAllCalendarItems.Checked = True Then
            blnPrintSingleEntry = False
            blnPrintToDo = True
            blnPrintReminders = True
            blnPrintBoth = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmLead_Manager.Enabled = True
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim normalFont As New System.Drawing.Font(System.Drawing.FontFamily.GenericSerif, 10, System.Drawing.FontStyle.Regular)
        Dim ftitle As New System.Drawing.Font(System.Drawing.FontFamily.GenericSansSerif, 20, System.Drawing.FontStyle.Bold)
        Dim fsubtitle_1 As New System.Drawing.Font(System.Drawing.FontFamily.GenericSansSerif, 16, System.Drawing.FontStyle.Bold)

        ' SelectAll before setting Font applies the 10-point serif font to the whole control, and
        ' the text is then cleared. Each report therefore starts from the base font and black.
        frmPrint.RichTextBoxPrintCtrl1.SelectAll()
        frmPrint.RichTextBoxPrintCtrl1.Font = normalFont
        frmPrint.RichTextBoxPrintCtrl1.ForeColor = Color.Black
        frmPrint.RichTextBoxPrintCtrl1.Text = ""

        If blnPrintSingleEntry = True Then
            ' Find gives the position in the binding source of the row whose calid equals TempID,
            ' and that position is then used to index the dataset's calendar table.
            Dim index As Integer = CalendarBindingSource.Find("calid", TempID)
            Dim calType As Integer = EdbDataSet.calendar(index).caltype

            ' A caltype of 1 is an event; every other value prints as a to-do task, with the
            ' matching labels below.
            If calType = 1 Then
                strToPrint = "Event" + vbCrLf + strLine
            Else
                strToPrint = "To-Do List Task" + vbCrLf + strLine
            End If

            If calType = 1 Then
                strToPrint = strToPrint + vbCrLf + vbCrLf + "Event:" & vbTab & vbTab & EdbDataSet.calendar(index).caltitle
            Else
                strToPrint = strToPrint + vbCrLf + vbCrLf + "Task:" & vbTab & vbTab & EdbDataSet.calendar(index).caltitle
            End If

            Dim dueDate As DateTime = EdbDataSet.calendar(index).caldatedue
            If calType = 1 Then
                strToPrint = strToPrint + vbCrLf + vbCrLf + "Event Date:" & vbTab & dueDate.ToString
            Else
                strToPrint = strToPrint + vbCrLf + vbCrLf + "Due Date:" & vbTab & dueDate.ToString
            End If

            strToPrint = strToPrint + vbCrLf + vbCrLf + "Details:" & vbTab & vbTab & EdbDataSet.calendar(index).caldetails

            Dim leadLink As Integer = -1
            leadLink = EdbDataSet.calendar(index).calleadlink

            ' A link of -1, or any link while no leads are loaded, prints as not linked. If the id is
            ' not among the loaded leads, no "Linked to" line is written.
            If leadLink > -1 And blnNoLeads = False Then
                Dim p As Integer
                For p = 0 To UBound(tempIDArray) - 1
                    If tempIDArray(p) = leadLink Then
                        strToPrint = strToPrint + vbCrLf + vbCrLf + "Linked to:" & vbTab & tempTitleArray(p)
                        Exit For
                    End If
                Next
            Else
                strToPrint = strToPrint + vbCrLf + vbCrLf + "Linked to:" & vbTab & "(Not Linked to any Job Lead)"
            End If

            frmPrint.RichTextBoxPrintCtrl1.Text = strToPrint
            ' The heading is the first text in the box, so Find returns its start, 0, and the
            ' title font and dark blue are applied from there.
            If calType = 1 Then
                frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Event")
            Else
                frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("To-Do List Task")
            End If
            frmPrint.RichTextBoxPrintCtrl1.SelectionFont = ftitle
            frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.DarkBlue


            ' If the dialog is cancelled nothing is printed, but the code still falls through to
            ' clear the control, re-enable the main form and close.
            If frmPrint.PrintDialog1.ShowDialog = DialogResult.OK Then
                Me.Hide()
                frmPrint.PrintDocument1.Print()
            End If
        Else 'print more than one entry:
            strToPrint = ""
            Dim CalendarDataTable As System.Data.DataTable = EdbDataSet.Tables("calendar")
            Dim FoundRows() As System.Data.DataRow
            Dim filter As String = "caltitle like '*'"
            Dim sort As String = "caldatedue"
            ' Takes all rows whose caltitle matches the pattern, in ascending caldatedue order, so
            ' each section lists entries from the earliest date to the latest.
            FoundRows = CalendarDataTable.Select(filter, sort)
            Dim tempLine1 As String = ""
            Dim tempLine2 As String = ""
            Dim tempLead As String = ""

            Dim CalEventsCounter As Integer = 0
            Dim CalTasksCounter As Integer = 0
            ' One pass splits the rows into two texts: tempLine1 collects events and tempLine2
            ' collects tasks, with each entry ending in the separator line. The counters record
            ' how many entries went into each text.
            For Each tempRow As Object In FoundRows
                Dim tempLeadLink As Integer = -1
                tempLeadLink = tempRow.calleadlink
                ' Stays so for a link of -1, while no leads are loaded, or when the id is not among
                ' the loaded leads.
                tempLead = "(Not Linked to any Job Lead)"
                If tempLeadLink > -1 And blnNoLeads = False Then
                    Dim p As Integer
                    For p = 0 To UBound(tempIDArray) - 1
                        If tempIDArray(p) = tempLeadLink Then
                            tempLead = tempTitleArray(p)
                            Exit For
                        End If
                    Next
                End If

                Dim caltype As Object = tempRow.caltype
                If caltype = 1 Then
                    tempLine1 = tempLine1 & vbCrLf & "Event: " & vbTab & vbTab & tempRow.caltitle & vbCrLf & vbCrLf & "Event Date: " & vbTab & tempRow.caldatedue.ToString & vbCrLf & vbCrLf & "Details: " & vbTab & vbTab & tempRow.caldetails & vbCrLf & vbCrLf & "Linked to: " & vbTab & tempLead & vbCrLf & strLine & vbCrLf & vbCrLf
                    CalEventsCounter += 1
                Else
                    tempLine2 = tempLine2 & vbCrLf & "Task: " & vbTab & vbTab & tempRow.caltitle & vbCrLf & vbCrLf & "Due Date: " & vbTab & tempRow.caldatedue.ToString & vbCrLf & vbCrLf & "Details: " & vbTab & vbTab & tempRow.caldetails & vbCrLf & vbCrLf & "Linked to: " & vbTab & tempLead & vbCrLf & strLine & vbCrLf & vbCrLf
                    CalTasksCounter += 1
                End If
            Next

            ' blnPrintReminders governs the events section and blnPrintToDo the tasks section, and
            ' events always come first. An empty section prints a short notice instead: for
            ' example, all-entries mode with 2 events and no tasks prints both events and then
            ' "There are no tasks to print."
            If blnPrintReminders = True Then
                If blnPrintBoth = True Then
                    strToPrint = strToPrint + vbCrLf + vbCrLf + "Calendar Events:" + vbCrLf + strLine
                End If

                If CalEventsCounter > 0 Then
                    strToPrint = strToPrint + vbCrLf + vbCrLf + tempLine1
                Else
                    strToPrint = strToPrint + vbCrLf + vbCrLf + "There are no events to print."
                End If

            End If

            If blnPrintToDo = True Then
                If blnPrintBoth = True Then
                    strToPrint = strToPrint + vbCrLf + vbCrLf + "To-Do List:" + vbCrLf + strLine
                End If
                If CalTasksCounter > 0 Then
                    strToPrint = strToPrint + vbCrLf + vbCrLf + tempLine2
                Else
                    strToPrint = strToPrint + vbCrLf + vbCrLf + "There are no tasks to print."
                End If
            End If

            ' The title follows the same flag precedence: Both wins, then events, then tasks. It
            ' is prepended last so that it becomes the first text of the report.
            Dim strTempTitle As String = ""
            If blnPrintBoth = True Then
                strTempTitle = "All Calendar Entries"
            ElseIf blnPrintReminders = True Then
                strTempTitle = "Calendar Events"
            ElseIf blnPrintToDo = True Then
                strTempTitle = "To-Do List"
            End If
            strToPrint = strTempTitle + vbCrLf + strLine + vbCrLf + strToPrint

            frmPrint.RichTextBoxPrintCtrl1.Text = strToPrint
            frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find(strTempTitle)
            frmPrint.RichTextBoxPrintCtrl1.SelectionFont = ftitle
            frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.DarkBlue

            If blnPrintBoth = True Then
                ' In both mode the title is "All Calendar Entries", so the first match for each
                ' subheading text, colon included, is the section subheading rather than the title
                ' or an entry label.
                frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Calendar Events:")
                frmPrint.RichTextBoxPrintCtrl1.SelectionFont = fsubtitle_1
                frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

                frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("To-Do List:")
                frmPrint.RichTextBoxPrintCtrl1.SelectionFont = fsubtitle_1
                frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            End If

            ' Printing is skipped with a warning only when every requested section is empty; in
            ' both mode, one non-empty section is enough to print.
            If blnPrintBoth = True And CalEventsCounter = 0 And CalTasksCounter = 0 Then
                MessageBox.Show("There are no calendar entries to print.", "Print Calendar Entries", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            ElseIf blnPrintBoth = False And blnPrintReminders = True And CalEventsCounter = 0 Then
                MessageBox.Show("There are no events to print.", "Print Calendar Entries", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            ElseIf blnPrintBoth = False And blnPrintToDo = True And CalTasksCounter = 0 Then
                MessageBox.Show("There are no to-do task items to print.", "Print Calendar Entries", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Else
                If frmPrint.PrintDialog1.ShowDialog = DialogResult.OK Then
                    Me.Hide()
                    frmPrint.PrintDocument1.Print()
                End If
            End If
        End If

        ' Reached alike after printing, after a cancelled dialog or after a warning. The shared
        ' print control is emptied and this form closes, so each print request needs the form to
        ' be opened again.
        frmPrint.RichTextBoxPrintCtrl1.Text = ""
        frmLead_Manager.Enabled = True
        Me.Close()
    End Sub
End Class
