''' <summary>
''' Dialog that edits the four file names for one job lead. The labels on this form hold a working
''' copy, and the main form gets them back only in btnOK_Click, so closing any other way discards
''' every edit.
''' </summary>
Public Class frmFileManager

    ' Load Associated Files When Form Is Opened
    Private Sub frmFileManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set Form Text
        Me.Text = frmLead_Manager.strWindowTitle & " - Associated Files"

        ' Declare Local Strings
        Dim strResumeName, strCoverName, strReferencesName, strRecommendationsName As String

        ' Set Default Values
        strResumeName = ""
        strCoverName = ""
        strReferencesName = ""
        strRecommendationsName = ""

        ' Get Values
        strResumeName = frmLead_Manager.lblResumeDisplay.Text
        ' Read from the main form's labels so the dialog opens showing the current names,
        ' including "None" when a slot was cleared earlier.
        strCoverName = frmLead_Manager.lblCoverDisplay.Text
        strReferencesName = frmLead_Manager.lblReferencesDisplay.Text
        strRecommendationsName = frmLead_Manager.lblRecommendationsDisplay.Text

        ' From here on only this form's labels change; the main form keeps its old names until OK
        ' is clicked.
        lblResumeName.Text = strResumeName
        lblCoverName.Text = strCoverName
        lblReferencesName.Text = strReferencesName
        lblRecommendationsName.Text = strRecommendationsName

    End Sub

    ' RESUME - ALLOW USER TO SELECT NEW RESUME ----------------------------------------------------
    Private Sub btnSelectResume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectResume.Click

        ' Set Custom Values of Open File Dialog
        OpenFileDialog1.Title = frmLead_Manager.strWindowTitle & " - Please Select Your Resume"
        ' Any file type is accepted; nothing checks the extension or whether the file can be
        ' opened.
        OpenFileDialog1.Filter = "(All Files)|*.*"
        ' Always starts in the user's documents folder. Only the bare name is kept below, so the
        ' folder the file was picked from is not recorded.
        OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' Cleared so the dialog does not prefill the designer's placeholder text or the name
        ' picked for a different slot, since all four pickers share one dialog.
        OpenFileDialog1.FileName = ""

        ' Declare Local Variables
        Dim strResumeName As String

        ' Execute Open File Dialog
        DialogResult = OpenFileDialog1.ShowDialog()

        ' Check For Cancellation
        If DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            ' NOP - Do Nothing
        Else
            ' Get New Filename
            strResumeName = OpenFileDialog1.SafeFileName

            ' Set New Values
            lblResumeName.Text = strResumeName
        End If

    End Sub

    ' REMOVE RESUME FILENAME ----------------------------------------------------------------------
    Private Sub btnRemoveResume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveResume.Click
        ' Remove Filename
        lblResumeName.Text = "None"

    End Sub

    ' COVER LETTER - ALLOW USER TO SELECT NEW COVER LETTER ----------------------------------------
    Private Sub btnSelectCover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCover.Click

        ' Set Custom Values for OpenFileDialog1
        OpenFileDialog1.Title = frmLead_Manager.strWindowTitle & " - Please Select Your Cover Letter"
        OpenFileDialog1.Filter = "(All Files)|*.*"
        OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' Reset for the same reason as in the résumé picker: the shared dialog would otherwise
        ' show the last name chosen.
        OpenFileDialog1.FileName = ""

        ' Declare Local Strings
        Dim strCoverName As String

        ' Execute OpenFileDialog1
        DialogResult = OpenFileDialog1.ShowDialog()

        ' Check For Cancellation
        If DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            ' NOP - Do Nothing
        Else
            ' Get New Filename
            strCoverName = OpenFileDialog1.SafeFileName

            ' Set New Values
            lblCoverName.Text = strCoverName
        End If

    End Sub

    ' REMOVE COVER LETTER FILENAME ----------------------------------------------------------------
    Private Sub btnRemoveCover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveCover.Click
        ' Remove Filename
        lblCoverName.Text = "None"

    End Sub

    ' REFERENCES - ALLOW USER TO SELECT NEW REFERENCES --------------------------------------------
    Private Sub btnSelectReferences_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectReferences.Click

        ' Set Custom Values for OpenFileDialog1
        OpenFileDialog1.Title = frmLead_Manager.strWindowTitle & " - Please Select Your References"
        OpenFileDialog1.Filter = "(All Files)|*.*"
        OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' Reset so the shared dialog does not carry over a name from another slot.
        OpenFileDialog1.FileName = ""

        ' Declare Local Strings
        Dim strReferencesName As String

        ' Execute OpenFileDialog1
        DialogResult = OpenFileDialog1.ShowDialog()

        ' Check For Cancellation
        If DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            ' NOP - Do Nothing
        Else
            ' Get New FileName
            strReferencesName = OpenFileDialog1.SafeFileName

            ' Set New Values
            lblReferencesName.Text = strReferencesName
        End If

    End Sub

    ' REMOVE REFERENCES FILENAME ------------------------------------------------------------------
    Private Sub btnRemoveReferences_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveReferences.Click
        ' Reset Filename
        lblReferencesName.Text = "None"

    End Sub

    ' RECOMMENDATIONS - ALLOW USER TO SELECT NEW RECOMMENDATIONS ----------------------------------
    Private Sub btnSelectRecommendations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectRecommendations.Click

        ' Set Custom Values for OpenFileDialog1
        OpenFileDialog1.Title = frmLead_Manager.strWindowTitle & " - Please Select Your Recommendations"
        OpenFileDialog1.Filter = "(All Files)|*.*"
        OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' Reset so the shared dialog does not carry over a name from another slot.
        OpenFileDialog1.FileName = ""

        ' Declare Local Strings
        Dim strRecommendationsName As String

        ' Execute OpenFileDialog1
        DialogResult = OpenFileDialog1.ShowDialog()

        ' Check For Cancellation
        If DialogResult = System.Windows.Forms.DialogResult.Cancel Then
            ' NOP - Do Nothing
        Else
            ' Get New FileName
            strRecommendationsName = OpenFileDialog1.SafeFileName

            ' Set New Values
            lblRecommendationsName.Text = strRecommendationsName
        End If

    End Sub

    ' REMOVE RECOMMENDATIONS FILENAME -------------------------------------------------------------
    Private Sub btnRemoveRecommendations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveRecommendations.Click
        ' Reset Filename
        lblRecommendationsName.Text = "None"

    End Sub

    ' CLOSE WITHOUT SAVING ------------------------------------------------------------------------
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Close Form
        Me.Close()

    End Sub

    ' CLOSE AND KEEP CHANGES ----------------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Save New File Names
        frmLead_Manager.lblResumeDisplay.Text = lblResumeName.Text
        ' Label text is copied as is, so "None" or an unchanged name is written back too, and the
        ' main form must read "None" as meaning no file.
        frmLead_Manager.lblCoverDisplay.Text = lblCoverName.Text
        frmLead_Manager.lblReferencesDisplay.Text = lblReferencesName.Text
        frmLead_Manager.lblRecommendationsDisplay.Text = lblRecommendationsName.Text

        ' Close Form
        Me.Close()
    End Sub
End Class
