''' <summary>
''' Takes an activation code, checks it with frmStartup.authKey against the product name, and
''' stores only a code that passes in misc(0).regcode.
''' </summary>
Public Class frmActivate

    Private Sub frmActivate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = frmStartup.strAppVersion & " - Activate"
        tbActivationCode.Text = ""
    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Dim strRegCode As String = Trim(tbActivationCode.Text)

        ' authKey refuses an empty code as well as a wrong one; nothing is stored for either.
        If frmStartup.authKey(strRegCode, frmStartup.strAppVersion) = False Then
            MessageBox.Show("The activation code is not valid.", _
            frmStartup.strAppVersion & " - Invalid Activation Code", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        frmLead_Manager.EdbDataSet.misc(0).regcode = strRegCode
        frmLead_Manager.MiscTableAdapter.Update(frmLead_Manager.EdbDataSet)
        MessageBox.Show("Thank you. This installation is now activated.", _
        frmStartup.strAppVersion & " - Activated", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
