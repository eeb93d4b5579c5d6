<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintCalendarEntries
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintCalendarEntries))
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.radioPrintSelectedCalendarEntry = New System.Windows.Forms.RadioButton()
        Me.radioPrintAllCalendarItems = New System.Windows.Forms.RadioButton()
        Me.radioPrintRemindersOnly = New System.Windows.Forms.RadioButton()
        Me.radioPrintTODOListOnly = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EdbDataSet = New PRIDARIO.edbDataSet()
        Me.CalendarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CalendarTableAdapter = New PRIDARIO.edbDataSetTableAdapters.calendarTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.EdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalendarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(98, 110)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(67, 23)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "Print"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(171, 110)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(67, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'radioPrintSelectedCalendarEntry
        '
        Me.radioPrintSelectedCalendarEntry.AutoSize = True
        Me.radioPrintSelectedCalendarEntry.Location = New System.Drawing.Point(150, 9)
        Me.radioPrintSelectedCalendarEntry.Name = "radioPrintSelectedCalendarEntry"
        Me.radioPrintSelectedCalendarEntry.Size = New System.Drawing.Size(139, 17)
        Me.radioPrintSelectedCalendarEntry.TabIndex = 0
        Me.radioPrintSelectedCalendarEntry.TabStop = True
        Me.radioPrintSelectedCalendarEntry.Text = "Selected Calendar Entry"
        Me.radioPrintSelectedCalendarEntry.UseVisualStyleBackColor = True
        '
        'radioPrintAllCalendarItems
        '
        Me.radioPrintAllCalendarItems.AutoSize = True
        Me.radioPrintAllCalendarItems.Location = New System.Drawing.Point(150, 32)
        Me.radioPrintAllCalendarItems.Name = "radioPrintAllCalendarItems"
        Me.radioPrintAllCalendarItems.Size = New System.Drawing.Size(75, 17)
        Me.radioPrintAllCalendarItems.TabIndex = 1
        Me.radioPrintAllCalendarItems.TabStop = True
        Me.radioPrintAllCalendarItems.Text = "Everything"
        Me.radioPrintAllCalendarItems.UseVisualStyleBackColor = True
        '
        'radioPrintRemindersOnly
        '
        Me.radioPrintRemindersOnly.AutoSize = True
        Me.radioPrintRemindersOnly.Location = New System.Drawing.Point(150, 55)
        Me.radioPrintRemindersOnly.Name = "radioPrintRemindersOnly"
        Me.radioPrintRemindersOnly.Size = New System.Drawing.Size(117, 17)
        Me.radioPrintRemindersOnly.TabIndex = 3
        Me.radioPrintRemindersOnly.TabStop = True
        Me.radioPrintRemindersOnly.Text = "All Calendar Events"
        Me.radioPrintRemindersOnly.UseVisualStyleBackColor = True
        '
        'radioPrintTODOListOnly
        '
        Me.radioPrintTODOListOnly.AutoSize = True
        Me.radioPrintTODOListOnly.Location = New System.Drawing.Point(150, 78)
        Me.radioPrintTODOListOnly.Name = "radioPrintTODOListOnly"
        Me.radioPrintTODOListOnly.Size = New System.Drawing.Size(116, 17)
        Me.radioPrintTODOListOnly.TabIndex = 2
        Me.radioPrintTODOListOnly.TabStop = True
        Me.radioPrintTODOListOnly.Text = "All To-Do List Items"
        Me.radioPrintTODOListOnly.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(30, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Select Print Job:"
        '
        'EdbDataSet
        '
        Me.EdbDataSet.DataSetName = "edbDataSet"
        Me.EdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CalendarBindingSource
        '
        Me.CalendarBindingSource.DataMember = "calendar"
        Me.CalendarBindingSource.DataSource = Me.EdbDataSet
        '
        'CalendarTableAdapter
        '
        Me.CalendarTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(53, 44)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'frmPrintCalendarEntries
        '
        Me.AcceptButton = Me.btnPrint
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(319, 143)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.radioPrintTODOListOnly)
        Me.Controls.Add(Me.radioPrintRemindersOnly)
        Me.Controls.Add(Me.radioPrintAllCalendarItems)
        Me.Controls.Add(Me.radioPrintSelectedCalendarEntry)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(325, 175)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(325, 175)
        Me.Name = "frmPrintCalendarEntries"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.EdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalendarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents radioPrintSelectedCalendarEntry As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrintAllCalendarItems As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrintRemindersOnly As System.Windows.Forms.RadioButton
    Friend WithEvents radioPrintTODOListOnly As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EdbDataSet As PRIDARIO.edbDataSet
    Friend WithEvents CalendarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CalendarTableAdapter As PRIDARIO.edbDataSetTableAdapters.calendarTableAdapter
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
