''' <summary>
''' Shows an end-user license agreement and records whether the user accepts it. The text is built
''' from the company name and application version held on frmStartup. Load assembles the text into
''' strEula and shows it in a read-only box. The Accept button is enabled only while the agree
''' checkbox is checked. Accepting sets a flag in the first misc row of frmLead_Manager's dataset
''' and saves it through that form's table adapter. Declining only closes the form. The print
''' routine reads strEula, so it relies on Load having run first.
''' </summary>
Public Class frmEula
    ''' <summary>
    ''' Holds the full agreement text so the print routine can reuse what Load built; it stays empty
    ''' until Load runs.
    ''' </summary>
    Dim strEula As String = ""
    Private Sub frmEula_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The window title uses the same version string that is inserted into the agreement body.
        Me.Text = frmStartup.strAppVersion & " - End User License Agreement"

        ' Reads these values from frmStartup each time the form loads, so the agreement always
        ' matches the current startup values.
        Dim strCompany As String = frmStartup.strCompanyName
        Dim strAppVersion As String = frmStartup.strAppVersion

        ' Builds the agreement by concatenation, inserting strCompany at every mention of the
        ' licenser. A double vbNewLine separates paragraphs and numbered sections. A single
        ' vbNewLine separates a lettered heading from its clause. The long statement is split
        ' across lines with line continuations.
        strEula = "END-USER LICENSE AGREEMENT for " & strCompany & "'s " & strAppVersion & "." & vbNewLine & vbNewLine & _
        "PLEASE READ THE TERMS AND CONDITIONS OF THIS LICENSE AGREEMENT CAREFULLY: " & vbNewLine & vbNewLine & _
        strCompany & " End-User License Agreement (""EULA"") is a legal agreement between you (either an individual or a single entity) and " & strCompany & _
        " for the " & strCompany & _
        " software product(s) identified above which may include associated software components, media, printed materials, and ""online"" or electronic documentation (""SOFTWARE PRODUCT""). " & vbNewLine & vbNewLine & _
        "By installing, copying, or otherwise using this SOFTWARE PRODUCT, you agree to be bound by the terms of this EULA. " & vbNewLine & vbNewLine & _
        "This license agreement represents the entire agreement concerning the program between you and " & strCompany & _
        ", (referred to as ""licenser""), and it supersedes any prior proposal, representation, or understanding between the parties. If you do not agree to the terms of this EULA, do not use this SOFTWARE PRODUCT." & vbNewLine & vbNewLine & _
        "this SOFTWARE PRODUCT is protected by copyright laws and international copyright treaties, as well as other intellectual property laws and treaties. This SOFTWARE PRODUCT is licensed, not sold." & vbNewLine & vbNewLine & _
        "1. GRANT OF LICENSE." & vbNewLine & _
        "This SOFTWARE PRODUCT is licensed as follows:" & vbNewLine & _
        "(a) Installation and Use." & vbNewLine & _
        strCompany & " grants you the right to install and use copies of the SOFTWARE PRODUCT on your computer running a validly licensed copy of the operating system for which this SOFTWARE PRODUCT was designed [e.g., Windows 2003, Windows XP, Windows Vista]." & vbNewLine & _
        "(b) Backup Copies." & vbNewLine & _
        "You may also make copies of this SOFTWARE PRODUCT as may be necessary for backup and archival purposes." & vbNewLine & vbNewLine & _
        "2. DESCRIPTION OF OTHER RIGHTS AND LIMITATIONS." & vbNewLine & _
        "(a) Maintenance of Copyright Notices." & vbNewLine & _
        "You must not remove or alter any copyright notices on any and all copies of this SOFTWARE PRODUCT." & vbNewLine & _
        "(b) Distribution." & vbNewLine & _
        "You may not distribute registered copies of this SOFTWARE PRODUCT to third parties. Evaluation versions available for download from " & strCompany & "'s websites may be freely distributed." & vbNewLine & _
        "(c) Prohibition on Reverse Engineering, Decompilation, and Disassembly." & vbNewLine & _
        "You may not reverse engineer, decompile, or disassemble this SOFTWARE PRODUCT, except and only to the extent that such activity is expressly permitted by applicable law notwithstanding this limitation." & vbNewLine & _
        "(d) Rental." & vbNewLine & _
        "You may not rent, lease, or lend this SOFTWARE PRODUCT." & vbNewLine & _
        "(e) Support Services." & vbNewLine & _
        strCompany & " may provide you with support services related to this SOFTWARE PRODUCT (""Support Services""). Any supplemental software code provided to you as part of the Support Services shall be considered part of the SOFTWARE PRODUCT and subject to the terms and conditions of this EULA." & vbNewLine & _
        "(f) Compliance with Applicable Laws." & vbNewLine & _
        "You must comply with all applicable laws regarding use of this SOFTWARE PRODUCT." & vbNewLine & vbNewLine & _
        "3. TERMINATION" & vbNewLine & _
        "Without prejudice to any other rights, " & strCompany & " may terminate this EULA if you fail to comply with the terms and conditions of this EULA. In such event, you must destroy all copies of this SOFTWARE PRODUCT in your possession." & vbNewLine & vbNewLine & _
        "4. COPYRIGHT" & vbNewLine & _
        "All title, including but not limited to copyrights, in and to this SOFTWARE PRODUCT and any copies thereof are owned by " & strCompany & _
        " or its suppliers. All title and intellectual property rights in and to the content which may be accessed through use of this SOFTWARE PRODUCT is the property of the respective content owner and may be protected by applicable copyright or other intellectual property laws and treaties. This EULA grants you no rights to use such content. All rights not expressly granted are reserved by " & strCompany & "." & vbNewLine & vbNewLine & _
        "5. NO WARRANTIES" & vbNewLine & _
        strCompany & " expressly disclaims any warranty for this SOFTWARE PRODUCT. this SOFTWARE PRODUCT is provided 'As Is' without any express or implied warranty of any kind, including but not limited to any warranties of merchantability, noninfringement, or fitness of a particular purpose. " & strCompany & _
        " does not warrant or assume responsibility for the accuracy or completeness of any information, text, graphics, links or other items contained within this SOFTWARE PRODUCT." & _
        strCompany & " makes no warranties respecting any harm that may be caused by the transmission of a computer virus, worm, time bomb, logic bomb, or other such computer program. " & _
        strCompany & " further expressly disclaims any warranty or representation to Authorized Users or to any third party." & vbNewLine & vbNewLine & _
        "6. LIMITATION OF LIABILITY" & vbNewLine & _
        "In no event shall " & strCompany & _
        " be liable for any damages (including, without limitation, lost profits, business interruption, or lost information) rising out of 'Authorized Users' use of or inability to use this SOFTWARE PRODUCT, even if " & strCompany & _
        " has been advised of the possibility of such damages. In no event will " & strCompany & _
        " be liable for loss of data or for indirect, special, incidental, consequential (including lost profit), or other damages based in contract, tort or otherwise. " & _
        strCompany & " shall have no liability with respect to the content of this SOFTWARE PRODUCT or any part thereof, including but not limited to errors or omissions contained therein, libel, infringements of rights of publicity, privacy, trademark rights, business interruption, personal injury, loss of privacy, moral rights or the disclosure of confidential information."

        TextBox1.Text = strEula
        ' Setting the selection start and length to zero leaves nothing highlighted and puts the
        ' caret at the top, so the view opens at the start of the agreement.
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = 0
        ' An explicit BackColor replaces the default background a read-only TextBox would
        ' otherwise get.
        TextBox1.BackColor = Color.WhiteSmoke
        TextBox1.ReadOnly = True

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' Indexing row 0 assumes the misc table already holds at least one row. With an empty
        ' table this line throws before anything is saved. The flag is stored as 1 rather than a
        ' Boolean.
        frmLead_Manager.EdbDataSet.misc(0).agreeeula = 1

        ' Update writes the changed misc row back to the database. Without it the acceptance would
        ' stay only in the in-memory dataset and be lost when the program exits.
        frmLead_Manager.MiscTableAdapter.Update(frmLead_Manager.EdbDataSet)
        Me.Close()
    End Sub

    Private Sub btnDecline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecline.Click
        ' Closes without touching the misc row, so the stored flag keeps whatever value it had
        ' before.
        Me.Close()
    End Sub

    Private Sub cbAgree_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAgree.CheckedChanged
        ' Keeps the Accept button in step with the checkbox. Clearing the box disables Accept
        ' again, so a click on Accept always follows a checked box.
        If cbAgree.Checked Then
            btnAccept.Enabled = True
        Else
            btnAccept.Enabled = False
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Prints the agreement in a 10-point generic serif font, regardless of the TextBox's own
        ' font.
        Dim NewFont As New Font(FontFamily.GenericSerif, 10, FontStyle.Regular)

        ' Selects the existing content before the control-wide font and colour are set. The Text
        ' assignment after that then fills the print control with strEula.
        frmPrint.RichTextBoxPrintCtrl1.SelectAll()
        frmPrint.RichTextBoxPrintCtrl1.Font = NewFont
        frmPrint.RichTextBoxPrintCtrl1.ForeColor = Color.Black
        frmPrint.RichTextBoxPrintCtrl1.Text = strEula

        ' Shows frmPrint's print dialog and stores the user's choice in this form's DialogResult.
        DialogResult = frmPrint.PrintDialog1.ShowDialog()
        ' Sends frmPrint's PrintDocument to the printer.
        frmPrint.PrintDocument1.Print()
    End Sub
End Class
