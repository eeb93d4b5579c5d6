' Builds a printable summary of the lead shown on the form and sends it to the printer through
' frmPrint. PrintLead copies the form's text boxes and labels into locals, pulls the lead's
' calendar rows from EdbDataSet, and splits them into an events block and a to-do block. It then
' writes one plain-text report into frmPrint.RichTextBoxPrintCtrl1, restyles the title and section
' headings by finding them in that text, and prints only when the print dialog returns OK. Whether
' or not printing happens, the control's formatting is reset and its text cleared afterwards, so
' each call starts from an empty control.
Imports System.Data.SqlServerCe
Imports System.text
Imports System.Drawing.Printing
Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments. All input comes from the form's controls, selectedDataBaseID and
    ''' EdbDataSet, and all output goes to frmPrint's controls.
    ''' </summary>
    Private Sub PrintLead()

        ' These collect the calendar rows: entries with caltype 1 go to EventsString, and every
        ' other caltype goes to TasksString. Both stay empty when the lead has no rows, and their
        ' section headings are still printed with blank bodies.
        Dim EventsString As String = ""
        Dim TasksString As String = ""

        ' Processes pending window messages before the report is built.
        Application.DoEvents()

        Dim MyTitleFont, MyHeaderFont, MyFont As Font
        ' Snapshots every field as text. Nothing is validated, so empty boxes simply print as
        ' blank lines.
        Dim tmpJobTitle As String = tbJobTitle.Text
        Dim tmpJobDetails As String = tbJobDetails.Text
        Dim tmpJobWebSite As String = tbWebpage.Text
        Dim tmpOrgName As String = tbOrg.Text
        Dim tmpOrgAddressLn1 As String = tbAddress1.Text
        Dim tmpOrgAddressLn2 As String = tbAddress2.Text
        Dim tmpOrgAddressCity As String = tbCity.Text
        Dim tmpOrgAddressState As String = tbState.Text
        Dim tmpOrgAddressZip As String = tbZip.Text
        Dim tmpOrgAddressCountry As String = tbCountry.Text
        Dim tmpOrgContactPerson As String = tbPerson.Text
        Dim tmpOrgContactTitle As String = tbTitle.Text
        Dim tmpOrgeMail As String = tbeMail.Text
        Dim tmpOrgPhone As String = tbPhone.Text
        Dim tmpOrgPhoneExt As String = tbPExt.Text
        Dim tmpOrgFax As String = tbFAX.Text
        Dim tmpOrgFaxExt As String = tbFExt.Text
        Dim tmpOrgWebSite As String = tbOrgWebsite.Text
        Dim tmpOrgNotes As String = tbNotes.Text
        ' Status and the four document entries come from display labels rather than text boxes, so
        ' they print whatever those labels currently show.
        Dim tmpStatus As String = lblStatus.Text
        Dim tmpResume As String = lblResumeDisplay.Text
        Dim tmpCover As String = lblCoverDisplay.Text
        Dim tmpReferences As String = lblReferencesDisplay.Text
        Dim tmpRecommendations As String = lblRecommendationsDisplay.Text

        Dim EventFromEventsTable As DataRow()
        Dim Events As DataTable

        ' An extension is appended after a tab only when its box is non-empty. For example, phone
        ' 100 with ext 12 becomes "100<Tab>Ext. 12", and with no extension the number prints
        ' alone.
        If tmpOrgPhoneExt <> "" Then
            tmpOrgPhone = tmpOrgPhone + ControlChars.Tab + "Ext. " + tmpOrgPhoneExt
        End If
        If tmpOrgFaxExt <> "" Then
            tmpOrgFax = tmpOrgFax + ControlChars.Tab + "Ext. " + tmpOrgFaxExt
        End If

        Events = EdbDataSet.Tables("calendar")

        ' Selects the rows whose calleadlink equals the current lead's id, sorted by caldatedue
        ' ascending, so both blocks list their entries in due-date order.
        EventFromEventsTable = Events.Select("calleadlink = '" & selectedDataBaseID & "'", "caldatedue")

        ' Declared as Object, so caltype, caltitle, caldatedue and caldetails are resolved by late
        ' binding at run time. Each row returned by Select must expose those members, or the loop
        ' throws.
        Dim EventRCalendar As Object
        Dim tmpEvent As Boolean = False
        For Each EventRCalendar In EventFromEventsTable
            If EventRCalendar.caltype = 1 Then
                ' Each entry starts with a rule line and has its title, date and details separated
                ' by blank lines. caldatedue is formatted by ToString using the current culture.
                EventsString = EventsString _
                            + "________________________________________________________________________________________" + ControlChars.NewLine _
                            + ControlChars.NewLine + "Event: " + ControlChars.Tab + ControlChars.Tab _
                            & EventRCalendar.caltitle & ControlChars.NewLine & ControlChars.NewLine & "Event Date: " & ControlChars.Tab _
                            & EventRCalendar.caldatedue.ToString & ControlChars.NewLine & ControlChars.NewLine _
                            & "Details: " & ControlChars.Tab & ControlChars.Tab & EventRCalendar.caldetails
            Else
                ' Tasks use the same layout as events, with Task and Due Date labels in place of
                ' Event and Event Date.
                TasksString = TasksString _
                            + "________________________________________________________________________________________" + ControlChars.NewLine _
                            + ControlChars.NewLine + "Task: " + ControlChars.Tab + ControlChars.Tab _
                            & EventRCalendar.caltitle & ControlChars.NewLine & ControlChars.NewLine & "Due Date: " & ControlChars.Tab _
                            & EventRCalendar.caldatedue.ToString & ControlChars.NewLine & ControlChars.NewLine _
                            & "Details: " & ControlChars.Tab & ControlChars.Tab & EventRCalendar.caldetails
            End If
        Next

        ' Body text is 10 pt serif, headings are 10 pt bold sans-serif, and the title is 20 pt
        ' bold sans-serif. The body font is set on the whole control before the text is assigned,
        ' so everything starts in that font.
        MyFont = New Font(FontFamily.GenericSerif, 10, FontStyle.Regular)
        MyHeaderFont = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Bold)
        MyTitleFont = New Font(FontFamily.GenericSansSerif, 20, FontStyle.Bold)
        frmPrint.RichTextBoxPrintCtrl1.Font = MyFont
        ' The heading strings written here must match the strings passed to the Find calls below,
        ' character for character. A heading renamed here must also be renamed in its Find call,
        ' or that heading loses its styling.
        frmPrint.RichTextBoxPrintCtrl1.Text = "Job Lead" + ControlChars.NewLine _
                + "________________________________________________________________________________________" + ControlChars.NewLine + ControlChars.NewLine _
                + "Job Title:" + ControlChars.Tab + tmpJobTitle + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "Status:" + ControlChars.Tab + ControlChars.Tab + tmpStatus + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "Job Details:" + ControlChars.NewLine + ControlChars.NewLine + tmpJobDetails + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "Job Webpage:" + ControlChars.NewLine + ControlChars.NewLine + tmpJobWebSite + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "Organization Information:" + ControlChars.NewLine + ControlChars.NewLine _
                + "Name:" + ControlChars.Tab + ControlChars.Tab + tmpOrgName + ControlChars.NewLine + ControlChars.NewLine _
                + "Address:" + ControlChars.Tab + ControlChars.Tab + tmpOrgAddressLn1 + ControlChars.NewLine _
                + ControlChars.Tab + ControlChars.Tab + tmpOrgAddressLn2 + ControlChars.NewLine _
                + ControlChars.Tab + ControlChars.Tab + tmpOrgAddressCity + ", " + tmpOrgAddressState + "  " + tmpOrgAddressZip + ControlChars.NewLine _
                + ControlChars.Tab + ControlChars.Tab + tmpOrgAddressCountry + ControlChars.NewLine + ControlChars.NewLine _
                + "Website:" + ControlChars.Tab + ControlChars.Tab + tmpOrgWebSite + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "Contact Information:" + ControlChars.NewLine + ControlChars.NewLine _
                + "Name:" + ControlChars.Tab + ControlChars.Tab + tmpOrgContactPerson + ControlChars.NewLine _
                + "Title:" + ControlChars.Tab + ControlChars.Tab + tmpOrgContactTitle + ControlChars.NewLine _
                + "eMail Address:" + ControlChars.Tab + tmpOrgeMail + ControlChars.NewLine _
                + "Telephone:" + ControlChars.Tab + tmpOrgPhone + ControlChars.NewLine _
                + "Facsimile:" + ControlChars.Tab + tmpOrgFax + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "Resume:" + ControlChars.NewLine + ControlChars.NewLine + tmpResume + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "Cover Letter:" + ControlChars.NewLine + ControlChars.NewLine + tmpCover + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "References:" + ControlChars.NewLine + ControlChars.NewLine + tmpReferences + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "Recommendations:" + ControlChars.NewLine + ControlChars.NewLine + tmpRecommendations + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "Calendar Events:" + ControlChars.NewLine + ControlChars.NewLine + EventsString + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "To-Do List:" + ControlChars.NewLine + ControlChars.NewLine + TasksString + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
                + "Notes:" + ControlChars.NewLine + ControlChars.NewLine + tmpOrgNotes
        ' RichTextBox.Find selects the first match, and assigning the same index back to
        ' SelectionStart keeps that selection. As a result, the font and colour apply only to the
        ' heading text itself. Labels not searched for, such as the two "Name:" labels, stay in
        ' the body font.
        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Job Lead")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyTitleFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.DarkBlue

        ' Every section heading gets the same maroon bold style, while the values that follow keep
        ' the body font.
        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Job Title:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Status:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Job Details:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Job Webpage:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Organization Information:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Contact Information:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Resume:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Cover Letter:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("References:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Recommendations:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Calendar Events:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("To-Do List:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        ' Notes is the last heading, and its body, the tbNotes text, ends the report with no
        ' trailing newlines.
        frmPrint.RichTextBoxPrintCtrl1.SelectionStart = frmPrint.RichTextBoxPrintCtrl1.Find("Notes:")
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyHeaderFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

        ' Cancelling the dialog skips printing but still falls through to the cleanup below.
        If (frmPrint.PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then

            ' Margins are in hundredths of an inch. The True branch gives 0.75 in left and 1 in
            ' top, and the other branch gives 1 in left and 0.75 in top. With tmpEvent as
            ' initialised above (False), the Else values apply.
            If tmpEvent Then
                frmPrint.PrintDocument1.DefaultPageSettings.Margins.Left = 75
                frmPrint.PrintDocument1.DefaultPageSettings.Margins.Right = 75
                frmPrint.PrintDocument1.DefaultPageSettings.Margins.Top = 100
                frmPrint.PrintDocument1.DefaultPageSettings.Margins.Bottom = 75
            Else
                frmPrint.PrintDocument1.DefaultPageSettings.Margins.Left = 100
                frmPrint.PrintDocument1.DefaultPageSettings.Margins.Right = 75
                frmPrint.PrintDocument1.DefaultPageSettings.Margins.Top = 75
                frmPrint.PrintDocument1.DefaultPageSettings.Margins.Bottom = 75
            End If

            ' Starts the print job on frmPrint.PrintDocument1 using the page settings set just
            ' above.
            frmPrint.PrintDocument1.Print()

        End If

        ' Resets the whole control to the black body font before clearing it, so formatting from
        ' this report does not carry over into the next call's text.
        frmPrint.RichTextBoxPrintCtrl1.SelectAll()
        frmPrint.RichTextBoxPrintCtrl1.SelectionFont = MyFont
        frmPrint.RichTextBoxPrintCtrl1.SelectionColor = Color.Black
        frmPrint.RichTextBoxPrintCtrl1.Text = ""

    End Sub

End Class
