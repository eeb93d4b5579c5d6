<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReminder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReminder))
        Me.btnDismiss = New System.Windows.Forms.Button
        Me.btnSnooze = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblDetails = New System.Windows.Forms.Label
        Me.lblEntryTitle = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblDueDate = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblLeadLink = New System.Windows.Forms.Label
        Me.lblJobLead = New System.Windows.Forms.Label
        Me.tbDetails = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnDismiss
        '
        Me.btnDismiss.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnDismiss.Location = New System.Drawing.Point(326, 282)
        Me.btnDismiss.Name = "btnDismiss"
        Me.btnDismiss.Size = New System.Drawing.Size(75, 23)
        Me.btnDismiss.TabIndex = 2
        Me.btnDismiss.Text = "Dismiss"
        Me.btnDismiss.UseVisualStyleBackColor = False
        '
        'btnSnooze
        '
        Me.btnSnooze.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSnooze.Location = New System.Drawing.Point(245, 282)
        Me.btnSnooze.Name = "btnSnooze"
        Me.btnSnooze.Size = New System.Drawing.Size(75, 23)
        Me.btnSnooze.TabIndex = 1
        Me.btnSnooze.Text = "Snooze"
        Me.btnSnooze.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Snooze for 5 minutes", "Snooze for 10 minutes", "Snooze for 15 minutes", "Snooze for 1 hour", "Snooze for 1 day"})
        Me.ComboBox1.Location = New System.Drawing.Point(103, 282)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(130, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblTitle.Location = New System.Drawing.Point(12, 50)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(36, 13)
        Me.lblTitle.TabIndex = 8
        Me.lblTitle.Text = "Title:"
        '
        'lblDetails
        '
        Me.lblDetails.AutoSize = True
        Me.lblDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetails.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblDetails.Location = New System.Drawing.Point(12, 81)
        Me.lblDetails.Name = "lblDetails"
        Me.lblDetails.Size = New System.Drawing.Size(50, 13)
        Me.lblDetails.TabIndex = 9
        Me.lblDetails.Text = "Details:"
        '
        'lblEntryTitle
        '
        Me.lblEntryTitle.BackColor = System.Drawing.SystemColors.Info
        Me.lblEntryTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntryTitle.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lblEntryTitle.Location = New System.Drawing.Point(77, 49)
        Me.lblEntryTitle.Name = "lblEntryTitle"
        Me.lblEntryTitle.Size = New System.Drawing.Size(324, 18)
        Me.lblEntryTitle.TabIndex = 11
        Me.lblEntryTitle.Text = "Title goes here"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(12, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Date:"
        '
        'lblDueDate
        '
        Me.lblDueDate.AutoSize = True
        Me.lblDueDate.BackColor = System.Drawing.SystemColors.Info
        Me.lblDueDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDueDate.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lblDueDate.Location = New System.Drawing.Point(77, 19)
        Me.lblDueDate.Name = "lblDueDate"
        Me.lblDueDate.Size = New System.Drawing.Size(71, 13)
        Me.lblDueDate.TabIndex = 14
        Me.lblDueDate.Text = "Event Date"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 285)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Snooze Options:"
        '
        'lblLeadLink
        '
        Me.lblLeadLink.AutoSize = True
        Me.lblLeadLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeadLink.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblLeadLink.Location = New System.Drawing.Point(12, 252)
        Me.lblLeadLink.Name = "lblLeadLink"
        Me.lblLeadLink.Size = New System.Drawing.Size(63, 13)
        Me.lblLeadLink.TabIndex = 16
        Me.lblLeadLink.Text = "Job Lead:"
        '
        'lblJobLead
        '
        Me.lblJobLead.BackColor = System.Drawing.SystemColors.Info
        Me.lblJobLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobLead.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lblJobLead.Location = New System.Drawing.Point(77, 252)
        Me.lblJobLead.Name = "lblJobLead"
        Me.lblJobLead.Size = New System.Drawing.Size(324, 18)
        Me.lblJobLead.TabIndex = 17
        Me.lblJobLead.Text = "Title goes here"
        '
        'tbDetails
        '
        Me.tbDetails.BackColor = System.Drawing.SystemColors.Info
        Me.tbDetails.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbDetails.Location = New System.Drawing.Point(80, 81)
        Me.tbDetails.Multiline = True
        Me.tbDetails.Name = "tbDetails"
        Me.tbDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbDetails.Size = New System.Drawing.Size(321, 168)
        Me.tbDetails.TabIndex = 18
        '
        'frmReminder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(413, 315)
        Me.Controls.Add(Me.tbDetails)
        Me.Controls.Add(Me.lblJobLead)
        Me.Controls.Add(Me.lblLeadLink)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblDueDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblEntryTitle)
        Me.Controls.Add(Me.lblDetails)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnSnooze)
        Me.Controls.Add(Me.btnDismiss)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(421, 349)
        Me.MinimumSize = New System.Drawing.Size(421, 349)
        Me.Name = "frmReminder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDismiss As System.Windows.Forms.Button
    Friend WithEvents btnSnooze As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblDetails As System.Windows.Forms.Label
    Friend WithEvents lblEntryTitle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDueDate As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLeadLink As System.Windows.Forms.Label
    Friend WithEvents lblJobLead As System.Windows.Forms.Label
    Friend WithEvents tbDetails As System.Windows.Forms.TextBox
End Class
