<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalendarEntry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalendarEntry))
        Me.tbTitle = New System.Windows.Forms.TextBox
        Me.CheckBoxNotify = New System.Windows.Forms.CheckBox
        Me.RadioDays = New System.Windows.Forms.RadioButton
        Me.RadioHours = New System.Windows.Forms.RadioButton
        Me.RadioMinutes = New System.Windows.Forms.RadioButton
        Me.lblBefore = New System.Windows.Forms.Label
        Me.tbDetails = New System.Windows.Forms.TextBox
        Me.ComboBoxNotify = New System.Windows.Forms.ComboBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.RadioEvent = New System.Windows.Forms.RadioButton
        Me.RadioToDo = New System.Windows.Forms.RadioButton
        Me.CheckBoxLink = New System.Windows.Forms.CheckBox
        Me.ComboBoxJobLeadTitle = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePickerDate = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbTitle
        '
        Me.tbTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTitle.Location = New System.Drawing.Point(75, 68)
        Me.tbTitle.Name = "tbTitle"
        Me.tbTitle.Size = New System.Drawing.Size(441, 20)
        Me.tbTitle.TabIndex = 3
        '
        'CheckBoxNotify
        '
        Me.CheckBoxNotify.AutoSize = True
        Me.CheckBoxNotify.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxNotify.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxNotify.Location = New System.Drawing.Point(32, 19)
        Me.CheckBoxNotify.Name = "CheckBoxNotify"
        Me.CheckBoxNotify.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxNotify.TabIndex = 0
        Me.CheckBoxNotify.Text = "Remind Me"
        Me.CheckBoxNotify.UseVisualStyleBackColor = True
        '
        'RadioDays
        '
        Me.RadioDays.AutoSize = True
        Me.RadioDays.Enabled = False
        Me.RadioDays.Location = New System.Drawing.Point(199, 19)
        Me.RadioDays.Name = "RadioDays"
        Me.RadioDays.Size = New System.Drawing.Size(49, 17)
        Me.RadioDays.TabIndex = 2
        Me.RadioDays.Text = "Days"
        Me.RadioDays.UseVisualStyleBackColor = True
        '
        'RadioHours
        '
        Me.RadioHours.AutoSize = True
        Me.RadioHours.Enabled = False
        Me.RadioHours.Location = New System.Drawing.Point(254, 19)
        Me.RadioHours.Name = "RadioHours"
        Me.RadioHours.Size = New System.Drawing.Size(53, 17)
        Me.RadioHours.TabIndex = 3
        Me.RadioHours.Text = "Hours"
        Me.RadioHours.UseVisualStyleBackColor = True
        '
        'RadioMinutes
        '
        Me.RadioMinutes.AutoSize = True
        Me.RadioMinutes.Checked = True
        Me.RadioMinutes.Enabled = False
        Me.RadioMinutes.Location = New System.Drawing.Point(313, 19)
        Me.RadioMinutes.Name = "RadioMinutes"
        Me.RadioMinutes.Size = New System.Drawing.Size(62, 17)
        Me.RadioMinutes.TabIndex = 4
        Me.RadioMinutes.TabStop = True
        Me.RadioMinutes.Text = "Minutes"
        Me.RadioMinutes.UseVisualStyleBackColor = True
        '
        'lblBefore
        '
        Me.lblBefore.AutoSize = True
        Me.lblBefore.Enabled = False
        Me.lblBefore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBefore.Location = New System.Drawing.Point(381, 21)
        Me.lblBefore.Name = "lblBefore"
        Me.lblBefore.Size = New System.Drawing.Size(63, 13)
        Me.lblBefore.TabIndex = 15
        Me.lblBefore.Text = "in advance."
        '
        'tbDetails
        '
        Me.tbDetails.Location = New System.Drawing.Point(75, 94)
        Me.tbDetails.Multiline = True
        Me.tbDetails.Name = "tbDetails"
        Me.tbDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbDetails.Size = New System.Drawing.Size(441, 78)
        Me.tbDetails.TabIndex = 4
        '
        'ComboBoxNotify
        '
        Me.ComboBoxNotify.Enabled = False
        Me.ComboBoxNotify.FormattingEnabled = True
        Me.ComboBoxNotify.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.ComboBoxNotify.Location = New System.Drawing.Point(143, 17)
        Me.ComboBoxNotify.Name = "ComboBoxNotify"
        Me.ComboBoxNotify.Size = New System.Drawing.Size(49, 21)
        Me.ComboBoxNotify.TabIndex = 1
        Me.ComboBoxNotify.Text = "01"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(379, 296)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(460, 296)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'RadioEvent
        '
        Me.RadioEvent.AutoSize = True
        Me.RadioEvent.Checked = True
        Me.RadioEvent.Location = New System.Drawing.Point(75, 19)
        Me.RadioEvent.Name = "RadioEvent"
        Me.RadioEvent.Size = New System.Drawing.Size(53, 17)
        Me.RadioEvent.TabIndex = 0
        Me.RadioEvent.TabStop = True
        Me.RadioEvent.Text = "Event"
        Me.RadioEvent.UseVisualStyleBackColor = True
        '
        'RadioToDo
        '
        Me.RadioToDo.AutoSize = True
        Me.RadioToDo.Location = New System.Drawing.Point(134, 19)
        Me.RadioToDo.Name = "RadioToDo"
        Me.RadioToDo.Size = New System.Drawing.Size(97, 17)
        Me.RadioToDo.TabIndex = 1
        Me.RadioToDo.Text = "To-Do List Item"
        Me.RadioToDo.UseVisualStyleBackColor = True
        '
        'CheckBoxLink
        '
        Me.CheckBoxLink.AutoSize = True
        Me.CheckBoxLink.Location = New System.Drawing.Point(32, 46)
        Me.CheckBoxLink.Name = "CheckBoxLink"
        Me.CheckBoxLink.Size = New System.Drawing.Size(105, 17)
        Me.CheckBoxLink.TabIndex = 5
        Me.CheckBoxLink.Text = "Link to Job Lead"
        Me.CheckBoxLink.UseVisualStyleBackColor = True
        '
        'ComboBoxJobLeadTitle
        '
        Me.ComboBoxJobLeadTitle.Enabled = False
        Me.ComboBoxJobLeadTitle.FormattingEnabled = True
        Me.ComboBoxJobLeadTitle.Location = New System.Drawing.Point(143, 44)
        Me.ComboBoxJobLeadTitle.Name = "ComboBoxJobLeadTitle"
        Me.ComboBoxJobLeadTitle.Size = New System.Drawing.Size(343, 21)
        Me.ComboBoxJobLeadTitle.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerDate)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tbTitle)
        Me.GroupBox1.Controls.Add(Me.tbDetails)
        Me.GroupBox1.Controls.Add(Me.RadioEvent)
        Me.GroupBox1.Controls.Add(Me.RadioToDo)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(522, 188)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Item"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(295, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 13)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "(Click on the time values to change them)"
        '
        'DateTimePickerDate
        '
        Me.DateTimePickerDate.CustomFormat = "dddd MMM dd, yyyy   hh:mm tt"
        Me.DateTimePickerDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerDate.Location = New System.Drawing.Point(75, 42)
        Me.DateTimePickerDate.MinimumSize = New System.Drawing.Size(4, 20)
        Me.DateTimePickerDate.Name = "DateTimePickerDate"
        Me.DateTimePickerDate.Size = New System.Drawing.Size(214, 20)
        Me.DateTimePickerDate.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Type"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Details"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(6, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "When"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Title"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBoxNotify)
        Me.GroupBox3.Controls.Add(Me.ComboBoxNotify)
        Me.GroupBox3.Controls.Add(Me.RadioDays)
        Me.GroupBox3.Controls.Add(Me.ComboBoxJobLeadTitle)
        Me.GroupBox3.Controls.Add(Me.RadioHours)
        Me.GroupBox3.Controls.Add(Me.CheckBoxLink)
        Me.GroupBox3.Controls.Add(Me.RadioMinutes)
        Me.GroupBox3.Controls.Add(Me.lblBefore)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 206)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(522, 75)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Options"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(12, 296)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'frmCalendarEntry
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(547, 331)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(555, 365)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(555, 365)
        Me.Name = "frmCalendarEntry"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbTitle As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxNotify As System.Windows.Forms.CheckBox
    Friend WithEvents RadioDays As System.Windows.Forms.RadioButton
    Friend WithEvents RadioHours As System.Windows.Forms.RadioButton
    Friend WithEvents RadioMinutes As System.Windows.Forms.RadioButton
    Friend WithEvents lblBefore As System.Windows.Forms.Label
    Friend WithEvents tbDetails As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxNotify As System.Windows.Forms.ComboBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents RadioEvent As System.Windows.Forms.RadioButton
    Friend WithEvents RadioToDo As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxLink As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxJobLeadTitle As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
End Class
