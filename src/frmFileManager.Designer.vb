<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFileManager
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFileManager))
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnSelectResume = New System.Windows.Forms.Button
        Me.btnRemoveResume = New System.Windows.Forms.Button
        Me.btnSelectCover = New System.Windows.Forms.Button
        Me.btnRemoveCover = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblCoverName = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblResumeName = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblReferencesName = New System.Windows.Forms.Label
        Me.btnRemoveReferences = New System.Windows.Forms.Button
        Me.btnSelectReferences = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblRecommendationsName = New System.Windows.Forms.Label
        Me.btnRemoveRecommendations = New System.Windows.Forms.Button
        Me.btnSelectRecommendations = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(255, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Files Associated with this Job Lead:"
        '
        'btnSelectResume
        '
        Me.btnSelectResume.Location = New System.Drawing.Point(403, 16)
        Me.btnSelectResume.Name = "btnSelectResume"
        Me.btnSelectResume.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectResume.TabIndex = 0
        Me.btnSelectResume.Text = "Add/Modify"
        Me.btnSelectResume.UseVisualStyleBackColor = True
        '
        'btnRemoveResume
        '
        Me.btnRemoveResume.Location = New System.Drawing.Point(484, 16)
        Me.btnRemoveResume.Name = "btnRemoveResume"
        Me.btnRemoveResume.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveResume.TabIndex = 1
        Me.btnRemoveResume.Text = "Remove"
        Me.btnRemoveResume.UseVisualStyleBackColor = True
        '
        'btnSelectCover
        '
        Me.btnSelectCover.Location = New System.Drawing.Point(403, 19)
        Me.btnSelectCover.Name = "btnSelectCover"
        Me.btnSelectCover.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectCover.TabIndex = 0
        Me.btnSelectCover.Text = "Add/Modify"
        Me.btnSelectCover.UseVisualStyleBackColor = True
        '
        'btnRemoveCover
        '
        Me.btnRemoveCover.Location = New System.Drawing.Point(484, 19)
        Me.btnRemoveCover.Name = "btnRemoveCover"
        Me.btnRemoveCover.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveCover.TabIndex = 1
        Me.btnRemoveCover.Text = "Remove"
        Me.btnRemoveCover.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCoverName)
        Me.GroupBox1.Controls.Add(Me.btnRemoveCover)
        Me.GroupBox1.Controls.Add(Me.btnSelectCover)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(565, 51)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cover Letter"
        '
        'lblCoverName
        '
        Me.lblCoverName.AutoSize = True
        Me.lblCoverName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoverName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCoverName.Location = New System.Drawing.Point(22, 24)
        Me.lblCoverName.Name = "lblCoverName"
        Me.lblCoverName.Size = New System.Drawing.Size(69, 13)
        Me.lblCoverName.TabIndex = 9
        Me.lblCoverName.Text = "FileName.Ext"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblResumeName)
        Me.GroupBox2.Controls.Add(Me.btnRemoveResume)
        Me.GroupBox2.Controls.Add(Me.btnSelectResume)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(565, 51)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Resume"
        '
        'lblResumeName
        '
        Me.lblResumeName.AutoSize = True
        Me.lblResumeName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResumeName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResumeName.Location = New System.Drawing.Point(22, 21)
        Me.lblResumeName.Name = "lblResumeName"
        Me.lblResumeName.Size = New System.Drawing.Size(69, 13)
        Me.lblResumeName.TabIndex = 10
        Me.lblResumeName.Text = "FileName.Ext"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(425, 271)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(505, 271)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 276)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(330, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Note: Clicking ""Remove"" will not delete any files from your computer."
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblReferencesName)
        Me.GroupBox3.Controls.Add(Me.btnRemoveReferences)
        Me.GroupBox3.Controls.Add(Me.btnSelectReferences)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(14, 142)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(565, 51)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "References"
        '
        'lblReferencesName
        '
        Me.lblReferencesName.AutoSize = True
        Me.lblReferencesName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReferencesName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblReferencesName.Location = New System.Drawing.Point(22, 24)
        Me.lblReferencesName.Name = "lblReferencesName"
        Me.lblReferencesName.Size = New System.Drawing.Size(69, 13)
        Me.lblReferencesName.TabIndex = 10
        Me.lblReferencesName.Text = "FileName.Ext"
        '
        'btnRemoveReferences
        '
        Me.btnRemoveReferences.Location = New System.Drawing.Point(484, 19)
        Me.btnRemoveReferences.Name = "btnRemoveReferences"
        Me.btnRemoveReferences.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveReferences.TabIndex = 1
        Me.btnRemoveReferences.Text = "Remove"
        Me.btnRemoveReferences.UseVisualStyleBackColor = True
        '
        'btnSelectReferences
        '
        Me.btnSelectReferences.Location = New System.Drawing.Point(403, 19)
        Me.btnSelectReferences.Name = "btnSelectReferences"
        Me.btnSelectReferences.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectReferences.TabIndex = 0
        Me.btnSelectReferences.Text = "Add/Modify"
        Me.btnSelectReferences.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblRecommendationsName)
        Me.GroupBox4.Controls.Add(Me.btnRemoveRecommendations)
        Me.GroupBox4.Controls.Add(Me.btnSelectRecommendations)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(14, 199)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(565, 51)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Recommendations"
        '
        'lblRecommendationsName
        '
        Me.lblRecommendationsName.AutoSize = True
        Me.lblRecommendationsName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecommendationsName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRecommendationsName.Location = New System.Drawing.Point(22, 24)
        Me.lblRecommendationsName.Name = "lblRecommendationsName"
        Me.lblRecommendationsName.Size = New System.Drawing.Size(69, 13)
        Me.lblRecommendationsName.TabIndex = 9
        Me.lblRecommendationsName.Text = "FileName.Ext"
        '
        'btnRemoveRecommendations
        '
        Me.btnRemoveRecommendations.Location = New System.Drawing.Point(484, 19)
        Me.btnRemoveRecommendations.Name = "btnRemoveRecommendations"
        Me.btnRemoveRecommendations.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveRecommendations.TabIndex = 1
        Me.btnRemoveRecommendations.Text = "Remove"
        Me.btnRemoveRecommendations.UseVisualStyleBackColor = True
        '
        'btnSelectRecommendations
        '
        Me.btnSelectRecommendations.Location = New System.Drawing.Point(403, 19)
        Me.btnSelectRecommendations.Name = "btnSelectRecommendations"
        Me.btnSelectRecommendations.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectRecommendations.TabIndex = 0
        Me.btnSelectRecommendations.Text = "Add/Modify"
        Me.btnSelectRecommendations.UseVisualStyleBackColor = True
        '
        'frmFileManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 306)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 340)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 340)
        Me.Name = "frmFileManager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSelectResume As System.Windows.Forms.Button
    Friend WithEvents btnRemoveResume As System.Windows.Forms.Button
    Friend WithEvents btnSelectCover As System.Windows.Forms.Button
    Friend WithEvents btnRemoveCover As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblCoverName As System.Windows.Forms.Label
    Friend WithEvents lblResumeName As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblReferencesName As System.Windows.Forms.Label
    Friend WithEvents btnRemoveReferences As System.Windows.Forms.Button
    Friend WithEvents btnSelectReferences As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRecommendationsName As System.Windows.Forms.Label
    Friend WithEvents btnRemoveRecommendations As System.Windows.Forms.Button
    Friend WithEvents btnSelectRecommendations As System.Windows.Forms.Button
End Class
