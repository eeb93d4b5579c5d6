' Prints every job lead in the "leads" table as its own print job, using one frmPrint whose rich
' text box is filled, styled, printed and cleared for each row in turn. The printer and
' orientation picked once in PrintDialog1 are copied onto frmPrint's PrintDocument1 for every
' lead, so one dialog choice drives the whole batch. Each lead's text is built from its row fields
' plus the "calendar" rows linked to its id, sorted by due date and split into events and tasks. A
' separate routine fills the calendar view combo box with fixed range choices and starts it on
' "Today".
Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Produces one printout per lead, and the leads come out in the order DataTable.Select returns
    ''' them.
    ''' </summary>
    Private Sub PrintAllJobLeads()

        ' If the dialog is cancelled or closed, nothing is printed and no frmPrint is created.
        If PrintDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ' The printer name and orientation are read once here and reused for every lead in the
        ' loop below.
        Dim strPrinter As String = PrintDialog1.PrinterSettings.PrinterName
        Dim boolLandscape As Boolean = PrintDialog1.PrinterSettings.DefaultPageSettings.Landscape

        ' A single print form is reused for all leads and disposed only after the loop ends.
        Dim ThePrintForm As New frmPrint

        Dim ds As DataTable = EdbDataSet.Tables("leads")
        Dim foundRows() As DataRow

        ' The '*' wildcard with LIKE matches any status text, so this picks every lead rather than
        ' one status.
        foundRows = ds.Select("status like '*'")

        Dim normalFont As Font, boldFont As Font, largeFont As Font
        Dim leadid As Integer, leadtitle As String, leaddescription As String, leadjobwebsite As String
        Dim leadorgname As String, leadorgaddress1 As String, leadorgaddress2 As String, leadorgcity As String
        Dim leadorgstate As String, leadorgzip As String, leadorgcountry As String, leadcontactname As String
        Dim leadcontacttitle As String, leadcontactemail As String, leadcontactphone As String, leadcontactphoneext As String
        Dim leadcontactfax As String, leadcontactfaxext As String, leadorgwebsite As String, leadnotes As String
        Dim leadstatus As String, leadresumepath As String, leadrecommendpath As String, leadreferencepath As String
        ' Row and CalRow are declared as Object, so field names such as Row.title are resolved at
        ' run time against the actual row object, and a misspelled field fails only when printing
        ' runs.
        Dim leadcoverpath As String, leadcalendarevents As String, leadcalendartodo As String, Row As Object

        For Each Row In foundRows
            leadid = Row.id
            leadtitle = Row.title
            leaddescription = Row.desc
            leadjobwebsite = Row.jobwebsite
            leadorgname = Row.orgname
            leadorgaddress1 = Row.orgaddress1
            leadorgaddress2 = Row.orgaddress2
            leadorgcity = Row.orgcity
            leadorgstate = Row.orgstate
            leadorgzip = Row.orgzip
            leadorgcountry = Row.orgcountry
            leadcontactname = Row.contactname
            leadcontacttitle = Row.contacttitle
            leadcontactemail = Row.contactemail
            leadcontactphone = Row.contactphone
            leadcontactphoneext = Row.contactphoneext
            leadcontactfax = Row.contactfax
            leadcontactfaxext = Row.contactfaxext
            leadorgwebsite = Row.orgwebsite
            leadnotes = Row.leadnotes
            leadstatus = Row.status
            leadresumepath = Row.resumepath
            leadrecommendpath = Row.recommendpath
            leadreferencepath = Row.referencepath
            leadcoverpath = Row.coverpath

            ' The calendar text is cleared for each lead so that one lead's entries never carry
            ' into the next printout.
            leadcalendarevents = ""
            leadcalendartodo = ""

            ' An extension is appended after a tab only when one exists; for example, "555-1234"
            ' with extension "12" becomes "555-1234", a tab, then "Ext. 12", while an empty
            ' extension leaves the number unchanged.
            If leadcontactphoneext <> "" Then leadcontactphone = leadcontactphone & vbTab & "Ext. " & leadcontactphoneext
            If leadcontactfaxext <> "" Then leadcontactfax = leadcontactfax & vbTab & "Ext. " & leadcontactfaxext

            Dim dsCal As DataTable = EdbDataSet.Tables("calendar")
            ' The lead id is compared as quoted text, so id 7 gives "calleadlink = '7'". Sorting
            ' on caldatedue puts each section's entries in ascending due-date order.
            Dim foundCalRows() As DataRow = dsCal.Select("calleadlink = '" & leadid & "'", "caldatedue")
            Dim CalRow As Object

            For Each CalRow In foundCalRows

                ' A caltype of 1 goes under Calendar Events, and any other value goes under the
                ' To-Do List.
                If CalRow.caltype = 1 Then
                    ' Each entry opens with a rule line followed by title, date and details, and
                    ' entries are joined one after another into a single string.
                    leadcalendarevents = leadcalendarevents & "________________________________________________________________________________________" & vbCrLf & vbCrLf & _
                                  "Event: " & vbTab & vbTab & CalRow.caltitle & vbCrLf & vbCrLf & _
                                  "Event Date: " & vbTab & CalRow.caldatedue.ToString & vbCrLf & vbCrLf & _
                                  "Details: " & vbTab & vbTab & CalRow.caldetails
                Else
                    leadcalendartodo = leadcalendartodo & "________________________________________________________________________________________" & vbCrLf & vbCrLf & _
                              "Task: " & vbTab & vbTab & CalRow.caltitle & vbCrLf & vbCrLf & _
                              "Due Date: " & vbTab & CalRow.caldatedue.ToString & vbCrLf & vbCrLf & _
                              "Details: " & vbTab & vbTab & CalRow.caldetails
                End If

            Next

            ' The body text uses a 10-point serif face, the section headings use 10-point bold
            ' sans serif, and the "Job Lead" banner uses 20-point bold sans serif.
            normalFont = New Font(FontFamily.GenericSerif, 10, FontStyle.Regular)
            boldFont = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Bold)
            largeFont = New Font(FontFamily.GenericSansSerif, 20, FontStyle.Bold)

            ' The font is set before the text is assigned so that the whole body starts in the
            ' normal font before headings are restyled.
            ThePrintForm.RichTextBoxPrintCtrl1.Font = normalFont
            ' The heading labels in this text must match the strings searched for below, or their
            ' styling will not be applied.
            ThePrintForm.RichTextBoxPrintCtrl1.Text = "Job Lead" & vbCrLf & "________________________________________________________________________________________" & vbCrLf & vbCrLf & _
                                                       "Job Title:" & vbTab & leadtitle & vbCrLf & vbCrLf & vbCrLf & _
                                                       "Status:" & vbTab & vbTab & leadstatus & vbCrLf & vbCrLf & vbCrLf & _
                                                       "Job Details:" & vbCrLf & vbCrLf & leaddescription & vbCrLf & vbCrLf & vbCrLf & _
                                                       "Job Webpage:" & vbCrLf & vbCrLf & leadjobwebsite & vbCrLf & vbCrLf & vbCrLf & _
                                                       "Organization Information:" & vbCrLf & vbCrLf & _
                                                       "Name:" & vbTab & vbTab & leadorgname & vbCrLf & vbCrLf & _
                                                       "Address:" & vbTab & vbTab & leadorgaddress1 & vbCrLf & vbTab & vbTab & leadorgaddress2 & _
                                                       vbCrLf & vbTab & vbTab & leadorgcity & ", " & leadorgstate & "  " & leadorgzip & vbCrLf & vbTab & vbTab & leadorgcountry & vbCrLf & vbCrLf & _
                                                       "Website:" & vbTab & vbTab & leadorgwebsite & vbCrLf & vbCrLf & vbCrLf & _
                                                       "Contact Information:" & vbCrLf & vbCrLf & _
                                                       "Name:" & vbTab & vbTab & leadcontactname & vbCrLf & _
                                                       "Title:" & vbTab & vbTab & leadcontacttitle & vbCrLf & _
                                                       "eMail Address:" & vbTab & leadcontactemail & vbCrLf & _
                                                       "Telephone:" & vbTab & leadcontactphone & vbCrLf & _
                                                       "Facsimile:" & vbTab & leadcontactfax & vbCrLf & vbCrLf & vbCrLf & _
                                                       "Resume:" & vbCrLf & vbCrLf & leadresumepath & vbCrLf & vbCrLf & vbCrLf & _
                                                       "Cover Letter:" & vbCrLf & vbCrLf & leadcoverpath & vbCrLf & vbCrLf & vbCrLf & _
                                                       "Calendar Events:" & vbCrLf & vbCrLf & leadcalendarevents & vbCrLf & vbCrLf & vbCrLf & _
                                                       "To-Do List:" & vbCrLf & vbCrLf & leadcalendartodo & vbCrLf & vbCrLf & vbCrLf & _
                                                       "Notes:" & vbCrLf & vbCrLf & leadnotes & vbCrLf & vbCrLf

            ' RichTextBox.Find selects the first match of the string, and the SelectionFont and
            ' SelectionColor assignments then style that selected text. Because only the first
            ' occurrence is found, a heading word that also appears earlier in a lead's own field
            ' text would have that earlier copy styled instead.
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Job Lead")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = largeFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.DarkBlue

            ' Each heading gets the same bold maroon style in the same way, and they are searched
            ' in the order they appear in the text.
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Job Title:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Status:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Job Details:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Job Webpage:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Organization Information:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Contact Information:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Resume:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Cover Letter:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Calendar Events:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("To-Do List:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionStart = ThePrintForm.RichTextBoxPrintCtrl1.Find("Notes:")
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = boldFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Maroon

            ' The dialog's printer and orientation are applied to this lead's print job.
            ThePrintForm.PrintDocument1.PrinterSettings.PrinterName = strPrinter
            ThePrintForm.PrintDocument1.DefaultPageSettings.Landscape = boolLandscape

            ' Margins are in hundredths of an inch. Landscape pages get 0.75 inch on the sides and
            ' bottom with 1 inch at the top, and portrait pages get a 1 inch left margin with 0.75
            ' inch elsewhere.
            If boolLandscape = True Then
                ThePrintForm.PrintDocument1.DefaultPageSettings.Margins.Left = 75
                ThePrintForm.PrintDocument1.DefaultPageSettings.Margins.Right = 75
                ThePrintForm.PrintDocument1.DefaultPageSettings.Margins.Top = 100
                ThePrintForm.PrintDocument1.DefaultPageSettings.Margins.Bottom = 75
            Else
                ThePrintForm.PrintDocument1.DefaultPageSettings.Margins.Left = 100
                ThePrintForm.PrintDocument1.DefaultPageSettings.Margins.Right = 75
                ThePrintForm.PrintDocument1.DefaultPageSettings.Margins.Top = 75
                ThePrintForm.PrintDocument1.DefaultPageSettings.Margins.Bottom = 75
            End If

            ' Each lead is sent as a separate print job; how the rich text is laid out on the page
            ' is handled by frmPrint's print handling.
            ThePrintForm.PrintDocument1.Print()

            ' Formatting is reset to plain black before the text is cleared, so the next lead's
            ' text does not inherit a heading's bold or colour from the current selection.
            ThePrintForm.RichTextBoxPrintCtrl1.SelectAll()
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionFont = normalFont
            ThePrintForm.RichTextBoxPrintCtrl1.SelectionColor = Color.Black
            ThePrintForm.RichTextBoxPrintCtrl1.Text = ""

        Next

        ' The form is disposed only once every lead has been printed.
        ThePrintForm.Dispose()

    End Sub

    ''' <summary>
    ''' Fills the calendar view selector with a fixed set of range choices.
    ''' </summary>
    Private Sub PopulateCalendarView()

        ' The list is cleared first, so calling this more than once does not add the choices
        ' twice.
        comboCalendarView.Items.Clear()

        comboCalendarView.Items.Add("All Calendar Entries")
        comboCalendarView.Items.Add("Today")
        comboCalendarView.Items.Add("Next 7 Days")
        comboCalendarView.Items.Add("Next 14 Days")
        comboCalendarView.Items.Add("Next 30 Days")
        comboCalendarView.Items.Add("Selected Date")

        ' The combo starts on "Today", the second item added above, rather than on the full list
        ' of entries.
        comboCalendarView.Text = "Today"

    End Sub

End Class
