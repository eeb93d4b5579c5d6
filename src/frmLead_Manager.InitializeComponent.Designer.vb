Imports PRIDARIO.edbDataSetTableAdapters
Imports System.ComponentModel
Imports System.Data.Sql
Imports System.Drawing.Printing
Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

#Region "Template Methods"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim lblDescription As System.Windows.Forms.Label
        Dim lblJobTitle As System.Windows.Forms.Label
        Dim lblWebPage As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLead_Manager))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("New")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Application Submitted")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Interview Scheduled")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Interview Complete")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Job Offer Received")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Action Required")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Information Needed")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Other")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("All Job Leads", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileCreateNewLead = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileNewCalendarEntry = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFilePrint = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditPreferences = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditPreferencesAudibleReminders = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewJobLeads = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewLeadDetails = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewCalendar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDatabase = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDatabaseBackUp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDatabaseRestore = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpPurchase = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpActivate = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpDocumentation = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuNotifyIconShowJobLeads = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuNotifyIconShowCalendar = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuNotifyIconCloseEmployMEnt = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.cmnuJobLeadsCreateNewLead = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuJobLeadsViewLeadDetails = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuJobLeadsDeleteLead = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuJobLeadsViewWebpage = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuJobLeadsPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuLeadDetailsUnlock = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuLeadDetailsCreateNewLead = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuLeadDetailsDeleteLead = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuLeadDetailsNewCalendarEntry = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuLeadDetailsManageFiles = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuLeadDetailsPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuCalendarNewCalendarEntry = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuCalendarEditEntry = New System.Windows.Forms.ToolStripMenuItem
        Me.cmnuCalendarDeleteEntry = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.cmnuCalendarPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.tabCalendar = New System.Windows.Forms.TabPage
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.MonthCalendar = New System.Windows.Forms.MonthCalendar
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.Label11 = New System.Windows.Forms.Label
        Me.comboCalendarView = New System.Windows.Forms.ComboBox
        Me.lvEvents = New System.Windows.Forms.ListView
        Me.lvEventsColumnReminders = New System.Windows.Forms.ColumnHeader
        Me.lvEventsColumnDate = New System.Windows.Forms.ColumnHeader
        Me.lvEventsColumnNextReminder = New System.Windows.Forms.ColumnHeader
        Me.lvEventsColumnEntryID = New System.Windows.Forms.ColumnHeader
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.lvToDo = New System.Windows.Forms.ListView
        Me.lvToDoColumnToDoItem = New System.Windows.Forms.ColumnHeader
        Me.lvToDoColumnDateDueItem = New System.Windows.Forms.ColumnHeader
        Me.lvToDoNextReminder = New System.Windows.Forms.ColumnHeader
        Me.lvToDoColumnEntryID = New System.Windows.Forms.ColumnHeader
        Me.btnDeleteCalendarEntry = New System.Windows.Forms.Button
        Me.btnEditCalendarEntry = New System.Windows.Forms.Button
        Me.btnNewCalendarEntry = New System.Windows.Forms.Button
        Me.btnBackToJobLeads = New System.Windows.Forms.Button
        Me.btnCalendarPrint = New System.Windows.Forms.Button
        Me.tabDetails = New System.Windows.Forms.TabPage
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnManageFiles = New System.Windows.Forms.Button
        Me.lblRecommendationsDisplay = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblReferencesDisplay = New System.Windows.Forms.Label
        Me.lblResumeDisplay = New System.Windows.Forms.Label
        Me.lblCoverDisplay = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblCover = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.tbNotes = New System.Windows.Forms.TextBox
        Me.lblLocked = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.tbFExt = New System.Windows.Forms.TextBox
        Me.btnViewWebsite = New System.Windows.Forms.Button
        Me.lblFaxExt = New System.Windows.Forms.Label
        Me.tbFAX = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbPExt = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.tbPhone = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tbeMail = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbTitle = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tbPerson = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbOrgWebsite = New System.Windows.Forms.TextBox
        Me.lblWebSite = New System.Windows.Forms.Label
        Me.tbCountry = New System.Windows.Forms.TextBox
        Me.lblCountry = New System.Windows.Forms.Label
        Me.lblZip = New System.Windows.Forms.Label
        Me.lblState = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblAddress2 = New System.Windows.Forms.Label
        Me.lblAddress1 = New System.Windows.Forms.Label
        Me.tbZip = New System.Windows.Forms.TextBox
        Me.tbState = New System.Windows.Forms.TextBox
        Me.tbCity = New System.Windows.Forms.TextBox
        Me.tbAddress2 = New System.Windows.Forms.TextBox
        Me.tbAddress1 = New System.Windows.Forms.TextBox
        Me.tbOrg = New System.Windows.Forms.TextBox
        Me.lblOrganization = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnViewCalItem = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.lvCalItem = New System.Windows.Forms.ListView
        Me.ColumnHeaderItem = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeaderDateDue = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeaderCalID = New System.Windows.Forms.ColumnHeader
        Me.btnNewCalItem = New System.Windows.Forms.Button
        Me.btnViewWebpage = New System.Windows.Forms.Button
        Me.tbWebpage = New System.Windows.Forms.TextBox
        Me.tbJobDetails = New System.Windows.Forms.TextBox
        Me.tbJobTitle = New System.Windows.Forms.TextBox
        Me.lblLeadStatus = New System.Windows.Forms.Label
        Me.comboLeadStatus = New System.Windows.Forms.ComboBox
        Me.btnUnlockDetails = New System.Windows.Forms.Button
        Me.btnDelete1 = New System.Windows.Forms.Button
        Me.btnSaveDetails = New System.Windows.Forms.Button
        Me.btnPrintLead = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.tabLeads = New System.Windows.Forms.TabPage
        Me.btnBrowser = New System.Windows.Forms.Button
        Me.btnViewJobSite = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnView = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tvLeads = New System.Windows.Forms.TreeView
        Me.lblJobLeadsView = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblTotalView = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblSelectedJobTitle = New System.Windows.Forms.Label
        Me.lblTotalLeads = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.tbQuickViewDescription = New System.Windows.Forms.TextBox
        Me.lvMain = New System.Windows.Forms.ListView
        Me.lvMainColumnJobTitle = New System.Windows.Forms.ColumnHeader
        Me.lvMainColumnStatus = New System.Windows.Forms.ColumnHeader
        Me.lvMainColumnDateEntered = New System.Windows.Forms.ColumnHeader
        Me.lvMainColumnDateModified = New System.Windows.Forms.ColumnHeader
        Me.lvMainColumnsLeadID = New System.Windows.Forms.ColumnHeader
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.EdbDataSet = New PRIDARIO.edbDataSet
        Me.CalendarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CalendarTableAdapter = New PRIDARIO.edbDataSetTableAdapters.calendarTableAdapter
        Me.TableAdapterManager = New PRIDARIO.edbDataSetTableAdapters.TableAdapterManager
        Me.JobwebsitesTableAdapter = New PRIDARIO.edbDataSetTableAdapters.jobwebsitesTableAdapter
        Me.LeadsTableAdapter = New PRIDARIO.edbDataSetTableAdapters.leadsTableAdapter
        Me.MiscTableAdapter = New PRIDARIO.edbDataSetTableAdapters.miscTableAdapter
        Me.JobwebsitesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LeadsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MiscBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mnuHelpInternetForum = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        lblDescription = New System.Windows.Forms.Label
        lblWebPage = New System.Windows.Forms.Label
        lblJobTitle = New System.Windows.Forms.Label
        Me.mnuMain.SuspendLayout()
        Me.tabCalendar.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.tabDetails.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabLeads.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        CType(Me.EdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalendarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobwebsitesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeadsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MiscBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDescription
        '
        lblDescription.AutoSize = True
        lblDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDescription.Location = New System.Drawing.Point(6, 45)
        lblDescription.Name = "lblDescription"
        lblDescription.Size = New System.Drawing.Size(46, 13)
        lblDescription.TabIndex = 3
        lblDescription.Text = "Details"
        '
        'lblWebPage
        '
        lblWebPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblWebPage.AutoSize = True
        lblWebPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblWebPage.Location = New System.Drawing.Point(6, 112)
        lblWebPage.Name = "lblWebPage"
        lblWebPage.Size = New System.Drawing.Size(54, 13)
        lblWebPage.TabIndex = 5
        lblWebPage.Text = "Webpage"
        '
        'lblJobTitle
        '
        lblJobTitle.AutoSize = True
        lblJobTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblJobTitle.Location = New System.Drawing.Point(6, 22)
        lblJobTitle.Name = "lblJobTitle"
        lblJobTitle.Size = New System.Drawing.Size(56, 13)
        lblJobTitle.TabIndex = 1
        lblJobTitle.Text = "Job Title"
        '
        'mnuMain
        '
        Me.mnuMain.BackColor = System.Drawing.SystemColors.Control
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAction, Me.mnuEdit, Me.mnuView, Me.mnuDatabase, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(792, 24)
        Me.mnuMain.TabIndex = 1
        Me.mnuMain.Text = "MenuStrip1"
        '
        'mnuAction
        '
        Me.mnuAction.BackColor = System.Drawing.SystemColors.Control
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileCreateNewLead, Me.mnuFileNewCalendarEntry, Me.ToolStripSeparator1, Me.mnuFilePrint, Me.ToolStripSeparator2, Me.mnuFileExit})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(49, 20)
        Me.mnuAction.Text = "&Action"
        '
        'mnuFileCreateNewLead
        '
        Me.mnuFileCreateNewLead.Name = "mnuFileCreateNewLead"
        Me.mnuFileCreateNewLead.Size = New System.Drawing.Size(181, 22)
        Me.mnuFileCreateNewLead.Text = "New Job &Lead"
        '
        'mnuFileNewCalendarEntry
        '
        Me.mnuFileNewCalendarEntry.Name = "mnuFileNewCalendarEntry"
        Me.mnuFileNewCalendarEntry.Size = New System.Drawing.Size(181, 22)
        Me.mnuFileNewCalendarEntry.Text = "New &Calendar Entry"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(178, 6)
        '
        'mnuFilePrint
        '
        Me.mnuFilePrint.Name = "mnuFilePrint"
        Me.mnuFilePrint.Size = New System.Drawing.Size(181, 22)
        Me.mnuFilePrint.Text = "Print All Job Leads"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(178, 6)
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(181, 22)
        Me.mnuFileExit.Text = "E&xit"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditPreferences})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(37, 20)
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuEditPreferences
        '
        Me.mnuEditPreferences.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditPreferencesAudibleReminders})
        Me.mnuEditPreferences.Name = "mnuEditPreferences"
        Me.mnuEditPreferences.Size = New System.Drawing.Size(143, 22)
        Me.mnuEditPreferences.Text = "Preferences"
        '
        'mnuEditPreferencesAudibleReminders
        '
        Me.mnuEditPreferencesAudibleReminders.Checked = True
        Me.mnuEditPreferencesAudibleReminders.CheckOnClick = True
        Me.mnuEditPreferencesAudibleReminders.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuEditPreferencesAudibleReminders.Name = "mnuEditPreferencesAudibleReminders"
        Me.mnuEditPreferencesAudibleReminders.Size = New System.Drawing.Size(173, 22)
        Me.mnuEditPreferencesAudibleReminders.Text = "Audible Reminders"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewJobLeads, Me.mnuViewLeadDetails, Me.mnuViewCalendar})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuViewJobLeads
        '
        Me.mnuViewJobLeads.Name = "mnuViewJobLeads"
        Me.mnuViewJobLeads.Size = New System.Drawing.Size(143, 22)
        Me.mnuViewJobLeads.Text = "Job Leads"
        '
        'mnuViewLeadDetails
        '
        Me.mnuViewLeadDetails.Name = "mnuViewLeadDetails"
        Me.mnuViewLeadDetails.Size = New System.Drawing.Size(143, 22)
        Me.mnuViewLeadDetails.Text = "Lead Details"
        '
        'mnuViewCalendar
        '
        Me.mnuViewCalendar.Name = "mnuViewCalendar"
        Me.mnuViewCalendar.Size = New System.Drawing.Size(143, 22)
        Me.mnuViewCalendar.Text = "Calendar"
        '
        'mnuDatabase
        '
        Me.mnuDatabase.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDatabaseBackUp, Me.mnuDatabaseRestore})
        Me.mnuDatabase.Name = "mnuDatabase"
        Me.mnuDatabase.Size = New System.Drawing.Size(65, 20)
        Me.mnuDatabase.Text = "Database"
        '
        'mnuDatabaseBackUp
        '
        Me.mnuDatabaseBackUp.Name = "mnuDatabaseBackUp"
        Me.mnuDatabaseBackUp.Size = New System.Drawing.Size(123, 22)
        Me.mnuDatabaseBackUp.Text = "Back Up"
        '
        'mnuDatabaseRestore
        '
        Me.mnuDatabaseRestore.Name = "mnuDatabaseRestore"
        Me.mnuDatabaseRestore.Size = New System.Drawing.Size(123, 22)
        Me.mnuDatabaseRestore.Text = "Restore"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpAbout, Me.mnuHelpDocumentation, Me.mnuHelpInternetForum, Me.ToolStripSeparator9, Me.mnuHelpPurchase, Me.mnuHelpActivate})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(158, 22)
        Me.mnuHelpAbout.Text = "About"
        '
        'mnuHelpPurchase
        '
        Me.mnuHelpPurchase.Name = "mnuHelpPurchase"
        Me.mnuHelpPurchase.Size = New System.Drawing.Size(158, 22)
        Me.mnuHelpPurchase.Text = "Purchase"
        '
        'mnuHelpActivate
        '
        Me.mnuHelpActivate.Name = "mnuHelpActivate"
        Me.mnuHelpActivate.Size = New System.Drawing.Size(158, 22)
        Me.mnuHelpActivate.Text = "Activate"
        '
        'mnuHelpDocumentation
        '
        Me.mnuHelpDocumentation.Name = "mnuHelpDocumentation"
        Me.mnuHelpDocumentation.Size = New System.Drawing.Size(158, 22)
        Me.mnuHelpDocumentation.Text = "Built-in Help"
        '
        'cmnuNotifyIconShowJobLeads
        '
        Me.cmnuNotifyIconShowJobLeads.Name = "cmnuNotifyIconShowJobLeads"
        Me.cmnuNotifyIconShowJobLeads.Size = New System.Drawing.Size(172, 22)
        Me.cmnuNotifyIconShowJobLeads.Text = "Show Job Leads"
        '
        'cmnuNotifyIconShowCalendar
        '
        Me.cmnuNotifyIconShowCalendar.Name = "cmnuNotifyIconShowCalendar"
        Me.cmnuNotifyIconShowCalendar.Size = New System.Drawing.Size(172, 22)
        Me.cmnuNotifyIconShowCalendar.Text = "Show Calendar"
        '
        'cmnuNotifyIconCloseEmployMEnt
        '
        Me.cmnuNotifyIconCloseEmployMEnt.Name = "cmnuNotifyIconCloseEmployMEnt"
        Me.cmnuNotifyIconCloseEmployMEnt.Size = New System.Drawing.Size(172, 22)
        Me.cmnuNotifyIconCloseEmployMEnt.Text = "Close EmployMEnt"
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "MyDocument"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'cmnuJobLeadsCreateNewLead
        '
        Me.cmnuJobLeadsCreateNewLead.Name = "cmnuJobLeadsCreateNewLead"
        Me.cmnuJobLeadsCreateNewLead.Size = New System.Drawing.Size(168, 22)
        Me.cmnuJobLeadsCreateNewLead.Text = "New Lead"
        '
        'cmnuJobLeadsViewLeadDetails
        '
        Me.cmnuJobLeadsViewLeadDetails.Name = "cmnuJobLeadsViewLeadDetails"
        Me.cmnuJobLeadsViewLeadDetails.Size = New System.Drawing.Size(168, 22)
        Me.cmnuJobLeadsViewLeadDetails.Text = "View Lead Details"
        '
        'cmnuJobLeadsDeleteLead
        '
        Me.cmnuJobLeadsDeleteLead.Name = "cmnuJobLeadsDeleteLead"
        Me.cmnuJobLeadsDeleteLead.Size = New System.Drawing.Size(168, 22)
        Me.cmnuJobLeadsDeleteLead.Text = "Delete Lead"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(165, 6)
        '
        'cmnuJobLeadsViewWebpage
        '
        Me.cmnuJobLeadsViewWebpage.Name = "cmnuJobLeadsViewWebpage"
        Me.cmnuJobLeadsViewWebpage.Size = New System.Drawing.Size(168, 22)
        Me.cmnuJobLeadsViewWebpage.Text = "View Webpage"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(165, 6)
        '
        'cmnuJobLeadsPrint
        '
        Me.cmnuJobLeadsPrint.Name = "cmnuJobLeadsPrint"
        Me.cmnuJobLeadsPrint.Size = New System.Drawing.Size(168, 22)
        Me.cmnuJobLeadsPrint.Text = "Print Lead"
        '
        'cmnuLeadDetailsUnlock
        '
        Me.cmnuLeadDetailsUnlock.Name = "cmnuLeadDetailsUnlock"
        Me.cmnuLeadDetailsUnlock.Size = New System.Drawing.Size(181, 22)
        Me.cmnuLeadDetailsUnlock.Text = "Unlock Lead"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(178, 6)
        '
        'cmnuLeadDetailsCreateNewLead
        '
        Me.cmnuLeadDetailsCreateNewLead.Name = "cmnuLeadDetailsCreateNewLead"
        Me.cmnuLeadDetailsCreateNewLead.Size = New System.Drawing.Size(181, 22)
        Me.cmnuLeadDetailsCreateNewLead.Text = "New Lead"
        '
        'cmnuLeadDetailsDeleteLead
        '
        Me.cmnuLeadDetailsDeleteLead.Name = "cmnuLeadDetailsDeleteLead"
        Me.cmnuLeadDetailsDeleteLead.Size = New System.Drawing.Size(181, 22)
        Me.cmnuLeadDetailsDeleteLead.Text = "Delete Lead"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(178, 6)
        '
        'cmnuLeadDetailsNewCalendarEntry
        '
        Me.cmnuLeadDetailsNewCalendarEntry.Name = "cmnuLeadDetailsNewCalendarEntry"
        Me.cmnuLeadDetailsNewCalendarEntry.Size = New System.Drawing.Size(181, 22)
        Me.cmnuLeadDetailsNewCalendarEntry.Text = "New Calendar Entry"
        '
        'cmnuLeadDetailsManageFiles
        '
        Me.cmnuLeadDetailsManageFiles.Name = "cmnuLeadDetailsManageFiles"
        Me.cmnuLeadDetailsManageFiles.Size = New System.Drawing.Size(181, 22)
        Me.cmnuLeadDetailsManageFiles.Text = "Manage Files"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(178, 6)
        '
        'cmnuLeadDetailsPrint
        '
        Me.cmnuLeadDetailsPrint.Name = "cmnuLeadDetailsPrint"
        Me.cmnuLeadDetailsPrint.Size = New System.Drawing.Size(181, 22)
        Me.cmnuLeadDetailsPrint.Text = "Print"
        '
        'cmnuCalendarNewCalendarEntry
        '
        Me.cmnuCalendarNewCalendarEntry.Name = "cmnuCalendarNewCalendarEntry"
        Me.cmnuCalendarNewCalendarEntry.Size = New System.Drawing.Size(191, 22)
        Me.cmnuCalendarNewCalendarEntry.Text = "New Calendar Entry"
        '
        'cmnuCalendarEditEntry
        '
        Me.cmnuCalendarEditEntry.Name = "cmnuCalendarEditEntry"
        Me.cmnuCalendarEditEntry.Size = New System.Drawing.Size(191, 22)
        Me.cmnuCalendarEditEntry.Text = "Edit Calendar Entry"
        '
        'cmnuCalendarDeleteEntry
        '
        Me.cmnuCalendarDeleteEntry.Name = "cmnuCalendarDeleteEntry"
        Me.cmnuCalendarDeleteEntry.Size = New System.Drawing.Size(191, 22)
        Me.cmnuCalendarDeleteEntry.Text = "Delete Calendar Entry"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(188, 6)
        '
        'cmnuCalendarPrint
        '
        Me.cmnuCalendarPrint.Name = "cmnuCalendarPrint"
        Me.cmnuCalendarPrint.Size = New System.Drawing.Size(191, 22)
        Me.cmnuCalendarPrint.Text = "Print Calendar Entry"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'tabCalendar
        '
        Me.tabCalendar.AutoScroll = True
        Me.tabCalendar.BackColor = System.Drawing.Color.Transparent
        Me.tabCalendar.Controls.Add(Me.SplitContainer3)
        Me.tabCalendar.Location = New System.Drawing.Point(4, 24)
        Me.tabCalendar.Name = "tabCalendar"
        Me.tabCalendar.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCalendar.Size = New System.Drawing.Size(784, 514)
        Me.tabCalendar.TabIndex = 1
        Me.tabCalendar.Text = "Calendar"
        Me.tabCalendar.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer3.Panel1.Controls.Add(Me.MonthCalendar)
        Me.SplitContainer3.Panel1MinSize = 0
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Panel2MinSize = 0
        Me.SplitContainer3.Size = New System.Drawing.Size(778, 508)
        Me.SplitContainer3.SplitterDistance = 203
        Me.SplitContainer3.TabIndex = 13
        '
        'MonthCalendar
        '
        Me.MonthCalendar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MonthCalendar.BackColor = System.Drawing.SystemColors.Window
        Me.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 3)
        Me.MonthCalendar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthCalendar.ForeColor = System.Drawing.SystemColors.Desktop
        Me.MonthCalendar.Location = New System.Drawing.Point(6, 4)
        Me.MonthCalendar.Name = "MonthCalendar"
        Me.MonthCalendar.TabIndex = 0
        Me.MonthCalendar.TitleBackColor = System.Drawing.SystemColors.Highlight
        Me.MonthCalendar.TitleForeColor = System.Drawing.SystemColors.Window
        Me.MonthCalendar.TrailingForeColor = System.Drawing.SystemColors.ControlDark
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.IsSplitterFixed = True
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.SplitContainer5)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer4.Size = New System.Drawing.Size(571, 508)
        Me.SplitContainer4.SplitterDistance = 250
        Me.SplitContainer4.TabIndex = 0
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer5.IsSplitterFixed = True
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer5.Panel1.Controls.Add(Me.comboCalendarView)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.lvEvents)
        Me.SplitContainer5.Size = New System.Drawing.Size(571, 250)
        Me.SplitContainer5.SplitterDistance = 34
        Me.SplitContainer5.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Select Calendar View"
        '
        'comboCalendarView
        '
        Me.comboCalendarView.FormattingEnabled = True
        Me.comboCalendarView.Location = New System.Drawing.Point(117, 7)
        Me.comboCalendarView.Name = "comboCalendarView"
        Me.comboCalendarView.Size = New System.Drawing.Size(184, 21)
        Me.comboCalendarView.TabIndex = 8
        '
        'lvEvents
        '
        Me.lvEvents.AutoArrange = False
        Me.lvEvents.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.lvEventsColumnReminders, Me.lvEventsColumnDate, Me.lvEventsColumnNextReminder, Me.lvEventsColumnEntryID})
        Me.lvEvents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvEvents.FullRowSelect = True
        Me.lvEvents.HideSelection = False
        Me.lvEvents.Location = New System.Drawing.Point(0, 0)
        Me.lvEvents.MultiSelect = False
        Me.lvEvents.Name = "lvEvents"
        Me.lvEvents.Size = New System.Drawing.Size(571, 212)
        Me.lvEvents.TabIndex = 4
        Me.lvEvents.UseCompatibleStateImageBehavior = False
        Me.lvEvents.View = System.Windows.Forms.View.Details
        '
        'lvEventsColumnReminders
        '
        Me.lvEventsColumnReminders.Text = "Calendar Events"
        Me.lvEventsColumnReminders.Width = 255
        '
        'lvEventsColumnDate
        '
        Me.lvEventsColumnDate.Text = "Event Date"
        Me.lvEventsColumnDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lvEventsColumnDate.Width = 140
        '
        'lvEventsColumnNextReminder
        '
        Me.lvEventsColumnNextReminder.DisplayIndex = 3
        Me.lvEventsColumnNextReminder.Text = "Reminder"
        Me.lvEventsColumnNextReminder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lvEventsColumnNextReminder.Width = 140
        '
        'lvEventsColumnEntryID
        '
        Me.lvEventsColumnEntryID.DisplayIndex = 2
        Me.lvEventsColumnEntryID.Text = ""
        Me.lvEventsColumnEntryID.Width = 0
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer6.IsSplitterFixed = True
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.lvToDo)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer6.Panel2.Controls.Add(Me.btnDeleteCalendarEntry)
        Me.SplitContainer6.Panel2.Controls.Add(Me.btnEditCalendarEntry)
        Me.SplitContainer6.Panel2.Controls.Add(Me.btnNewCalendarEntry)
        Me.SplitContainer6.Panel2.Controls.Add(Me.btnBackToJobLeads)
        Me.SplitContainer6.Panel2.Controls.Add(Me.btnCalendarPrint)
        Me.SplitContainer6.Size = New System.Drawing.Size(571, 254)
        Me.SplitContainer6.SplitterDistance = 208
        Me.SplitContainer6.TabIndex = 0
        '
        'lvToDo
        '
        Me.lvToDo.AutoArrange = False
        Me.lvToDo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.lvToDoColumnToDoItem, Me.lvToDoColumnDateDueItem, Me.lvToDoNextReminder, Me.lvToDoColumnEntryID})
        Me.lvToDo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvToDo.FullRowSelect = True
        Me.lvToDo.HideSelection = False
        Me.lvToDo.Location = New System.Drawing.Point(0, 0)
        Me.lvToDo.MultiSelect = False
        Me.lvToDo.Name = "lvToDo"
        Me.lvToDo.Size = New System.Drawing.Size(571, 208)
        Me.lvToDo.TabIndex = 5
        Me.lvToDo.UseCompatibleStateImageBehavior = False
        Me.lvToDo.View = System.Windows.Forms.View.Details
        '
        'lvToDoColumnToDoItem
        '
        Me.lvToDoColumnToDoItem.Text = "To-Do List Items"
        Me.lvToDoColumnToDoItem.Width = 255
        '
        'lvToDoColumnDateDueItem
        '
        Me.lvToDoColumnDateDueItem.Text = "Date Due"
        Me.lvToDoColumnDateDueItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lvToDoColumnDateDueItem.Width = 140
        '
        'lvToDoNextReminder
        '
        Me.lvToDoNextReminder.DisplayIndex = 3
        Me.lvToDoNextReminder.Text = "Reminder"
        Me.lvToDoNextReminder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lvToDoNextReminder.Width = 140
        '
        'lvToDoColumnEntryID
        '
        Me.lvToDoColumnEntryID.DisplayIndex = 2
        Me.lvToDoColumnEntryID.Text = ""
        Me.lvToDoColumnEntryID.Width = 0
        '
        'btnDeleteCalendarEntry
        '
        Me.btnDeleteCalendarEntry.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteCalendarEntry.Enabled = False
        Me.btnDeleteCalendarEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteCalendarEntry.Location = New System.Drawing.Point(198, 14)
        Me.btnDeleteCalendarEntry.Name = "btnDeleteCalendarEntry"
        Me.btnDeleteCalendarEntry.Size = New System.Drawing.Size(90, 23)
        Me.btnDeleteCalendarEntry.TabIndex = 11
        Me.btnDeleteCalendarEntry.Text = "Delete Entry"
        Me.btnDeleteCalendarEntry.UseVisualStyleBackColor = False
        '
        'btnEditCalendarEntry
        '
        Me.btnEditCalendarEntry.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditCalendarEntry.Enabled = False
        Me.btnEditCalendarEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditCalendarEntry.Location = New System.Drawing.Point(102, 14)
        Me.btnEditCalendarEntry.Name = "btnEditCalendarEntry"
        Me.btnEditCalendarEntry.Size = New System.Drawing.Size(90, 23)
        Me.btnEditCalendarEntry.TabIndex = 10
        Me.btnEditCalendarEntry.Text = "Edit Entry"
        Me.btnEditCalendarEntry.UseVisualStyleBackColor = False
        '
        'btnNewCalendarEntry
        '
        Me.btnNewCalendarEntry.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewCalendarEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewCalendarEntry.Location = New System.Drawing.Point(6, 14)
        Me.btnNewCalendarEntry.Name = "btnNewCalendarEntry"
        Me.btnNewCalendarEntry.Size = New System.Drawing.Size(90, 23)
        Me.btnNewCalendarEntry.TabIndex = 9
        Me.btnNewCalendarEntry.Text = "New Entry"
        Me.btnNewCalendarEntry.UseVisualStyleBackColor = False
        '
        'btnBackToJobLeads
        '
        Me.btnBackToJobLeads.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBackToJobLeads.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackToJobLeads.Location = New System.Drawing.Point(478, 14)
        Me.btnBackToJobLeads.Name = "btnBackToJobLeads"
        Me.btnBackToJobLeads.Size = New System.Drawing.Size(90, 23)
        Me.btnBackToJobLeads.TabIndex = 8
        Me.btnBackToJobLeads.Text = "Back"
        Me.btnBackToJobLeads.UseVisualStyleBackColor = False
        '
        'btnCalendarPrint
        '
        Me.btnCalendarPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendarPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalendarPrint.Location = New System.Drawing.Point(382, 14)
        Me.btnCalendarPrint.Name = "btnCalendarPrint"
        Me.btnCalendarPrint.Size = New System.Drawing.Size(90, 23)
        Me.btnCalendarPrint.TabIndex = 13
        Me.btnCalendarPrint.Text = "Print"
        Me.btnCalendarPrint.UseVisualStyleBackColor = False
        '
        'tabDetails
        '
        Me.tabDetails.BackColor = System.Drawing.Color.Transparent
        Me.tabDetails.Controls.Add(Me.SplitContainer2)
        Me.tabDetails.Location = New System.Drawing.Point(4, 24)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDetails.Size = New System.Drawing.Size(784, 514)
        Me.tabDetails.TabIndex = 2
        Me.tabDetails.Text = "Lead Details"
        Me.tabDetails.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.AutoScrollMargin = New System.Drawing.Size(3, 3)
        Me.SplitContainer2.Panel1.AutoScrollMinSize = New System.Drawing.Size(0, 465)
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox4)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblLocked)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblStatus)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblLeadStatus)
        Me.SplitContainer2.Panel1.Controls.Add(Me.comboLeadStatus)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnUnlockDetails)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnDelete1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnSaveDetails)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnPrintLead)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnCancel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnBack)
        Me.SplitContainer2.Size = New System.Drawing.Size(778, 508)
        Me.SplitContainer2.SplitterDistance = 472
        Me.SplitContainer2.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.btnManageFiles)
        Me.GroupBox4.Controls.Add(Me.lblRecommendationsDisplay)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.lblReferencesDisplay)
        Me.GroupBox4.Controls.Add(Me.lblResumeDisplay)
        Me.GroupBox4.Controls.Add(Me.lblCoverDisplay)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.lblCover)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 358)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(765, 50)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Files"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(87, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 13)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "References:"
        '
        'btnManageFiles
        '
        Me.btnManageFiles.BackColor = System.Drawing.SystemColors.Control
        Me.btnManageFiles.Enabled = False
        Me.btnManageFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManageFiles.Location = New System.Drawing.Point(6, 21)
        Me.btnManageFiles.Name = "btnManageFiles"
        Me.btnManageFiles.Size = New System.Drawing.Size(75, 23)
        Me.btnManageFiles.TabIndex = 1
        Me.btnManageFiles.Text = "Manage"
        Me.btnManageFiles.UseVisualStyleBackColor = True
        '
        'lblRecommendationsDisplay
        '
        Me.lblRecommendationsDisplay.AutoSize = True
        Me.lblRecommendationsDisplay.Location = New System.Drawing.Point(505, 34)
        Me.lblRecommendationsDisplay.Name = "lblRecommendationsDisplay"
        Me.lblRecommendationsDisplay.Size = New System.Drawing.Size(37, 13)
        Me.lblRecommendationsDisplay.TabIndex = 33
        Me.lblRecommendationsDisplay.Text = "None"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(401, 34)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Recommendations:"
        '
        'lblReferencesDisplay
        '
        Me.lblReferencesDisplay.AutoSize = True
        Me.lblReferencesDisplay.Location = New System.Drawing.Point(158, 34)
        Me.lblReferencesDisplay.Name = "lblReferencesDisplay"
        Me.lblReferencesDisplay.Size = New System.Drawing.Size(37, 13)
        Me.lblReferencesDisplay.TabIndex = 31
        Me.lblReferencesDisplay.Text = "None"
        '
        'lblResumeDisplay
        '
        Me.lblResumeDisplay.AutoSize = True
        Me.lblResumeDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResumeDisplay.Location = New System.Drawing.Point(158, 10)
        Me.lblResumeDisplay.Name = "lblResumeDisplay"
        Me.lblResumeDisplay.Size = New System.Drawing.Size(37, 13)
        Me.lblResumeDisplay.TabIndex = 30
        Me.lblResumeDisplay.Text = "None"
        '
        'lblCoverDisplay
        '
        Me.lblCoverDisplay.AutoSize = True
        Me.lblCoverDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoverDisplay.Location = New System.Drawing.Point(505, 10)
        Me.lblCoverDisplay.Name = "lblCoverDisplay"
        Me.lblCoverDisplay.Size = New System.Drawing.Size(37, 13)
        Me.lblCoverDisplay.TabIndex = 29
        Me.lblCoverDisplay.Text = "None"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(87, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Resume:"
        '
        'lblCover
        '
        Me.lblCover.AutoSize = True
        Me.lblCover.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCover.Location = New System.Drawing.Point(401, 10)
        Me.lblCover.Name = "lblCover"
        Me.lblCover.Size = New System.Drawing.Size(68, 13)
        Me.lblCover.TabIndex = 27
        Me.lblCover.Text = "Cover Letter:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.tbNotes)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 414)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(765, 55)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Notes"
        '
        'tbNotes
        '
        Me.tbNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbNotes.BackColor = System.Drawing.SystemColors.Control
        Me.tbNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNotes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbNotes.Location = New System.Drawing.Point(90, 13)
        Me.tbNotes.Multiline = True
        Me.tbNotes.Name = "tbNotes"
        Me.tbNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbNotes.Size = New System.Drawing.Size(644, 36)
        Me.tbNotes.TabIndex = 0
        '
        'lblLocked
        '
        Me.lblLocked.AutoSize = True
        Me.lblLocked.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocked.ForeColor = System.Drawing.Color.Firebrick
        Me.lblLocked.Location = New System.Drawing.Point(104, 11)
        Me.lblLocked.Name = "lblLocked"
        Me.lblLocked.Size = New System.Drawing.Size(226, 13)
        Me.lblLocked.TabIndex = 101
        Me.lblLocked.Text = "Click ''Unlock'' to Edit this information."
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.tbFExt)
        Me.GroupBox2.Controls.Add(Me.btnViewWebsite)
        Me.GroupBox2.Controls.Add(Me.lblFaxExt)
        Me.GroupBox2.Controls.Add(Me.tbFAX)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.tbPExt)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.tbPhone)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.tbeMail)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.tbTitle)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.tbPerson)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.tbOrgWebsite)
        Me.GroupBox2.Controls.Add(Me.lblWebSite)
        Me.GroupBox2.Controls.Add(Me.tbCountry)
        Me.GroupBox2.Controls.Add(Me.lblCountry)
        Me.GroupBox2.Controls.Add(Me.lblZip)
        Me.GroupBox2.Controls.Add(Me.lblState)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.lblAddress2)
        Me.GroupBox2.Controls.Add(Me.lblAddress1)
        Me.GroupBox2.Controls.Add(Me.tbZip)
        Me.GroupBox2.Controls.Add(Me.tbState)
        Me.GroupBox2.Controls.Add(Me.tbCity)
        Me.GroupBox2.Controls.Add(Me.tbAddress2)
        Me.GroupBox2.Controls.Add(Me.tbAddress1)
        Me.GroupBox2.Controls.Add(Me.tbOrg)
        Me.GroupBox2.Controls.Add(Me.lblOrganization)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(765, 176)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Contact Information"
        '
        'tbFExt
        '
        Me.tbFExt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbFExt.BackColor = System.Drawing.SystemColors.Control
        Me.tbFExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFExt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFExt.Location = New System.Drawing.Point(690, 123)
        Me.tbFExt.Name = "tbFExt"
        Me.tbFExt.Size = New System.Drawing.Size(44, 20)
        Me.tbFExt.TabIndex = 13
        '
        'btnViewWebsite
        '
        Me.btnViewWebsite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewWebsite.Location = New System.Drawing.Point(644, 147)
        Me.btnViewWebsite.Name = "btnViewWebsite"
        Me.btnViewWebsite.Size = New System.Drawing.Size(90, 23)
        Me.btnViewWebsite.TabIndex = 8
        Me.btnViewWebsite.Text = "View Website"
        Me.btnViewWebsite.UseVisualStyleBackColor = True
        '
        'lblFaxExt
        '
        Me.lblFaxExt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFaxExt.AutoSize = True
        Me.lblFaxExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaxExt.Location = New System.Drawing.Point(659, 126)
        Me.lblFaxExt.Name = "lblFaxExt"
        Me.lblFaxExt.Size = New System.Drawing.Size(25, 13)
        Me.lblFaxExt.TabIndex = 89
        Me.lblFaxExt.Text = "Ext."
        '
        'tbFAX
        '
        Me.tbFAX.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbFAX.BackColor = System.Drawing.SystemColors.Control
        Me.tbFAX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFAX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFAX.Location = New System.Drawing.Point(549, 123)
        Me.tbFAX.Name = "tbFAX"
        Me.tbFAX.Size = New System.Drawing.Size(104, 20)
        Me.tbFAX.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(449, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 87
        Me.Label8.Text = "Facsimile"
        '
        'tbPExt
        '
        Me.tbPExt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbPExt.BackColor = System.Drawing.SystemColors.Control
        Me.tbPExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPExt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPExt.Location = New System.Drawing.Point(690, 97)
        Me.tbPExt.Name = "tbPExt"
        Me.tbPExt.Size = New System.Drawing.Size(44, 20)
        Me.tbPExt.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(659, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "Ext."
        '
        'tbPhone
        '
        Me.tbPhone.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbPhone.BackColor = System.Drawing.SystemColors.Control
        Me.tbPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPhone.Location = New System.Drawing.Point(549, 97)
        Me.tbPhone.Name = "tbPhone"
        Me.tbPhone.Size = New System.Drawing.Size(104, 20)
        Me.tbPhone.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(449, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "Telephone"
        '
        'tbeMail
        '
        Me.tbeMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbeMail.BackColor = System.Drawing.SystemColors.Control
        Me.tbeMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbeMail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbeMail.Location = New System.Drawing.Point(549, 71)
        Me.tbeMail.Name = "tbeMail"
        Me.tbeMail.Size = New System.Drawing.Size(185, 20)
        Me.tbeMail.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(449, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "eMail Address"
        '
        'tbTitle
        '
        Me.tbTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbTitle.BackColor = System.Drawing.SystemColors.Control
        Me.tbTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbTitle.Location = New System.Drawing.Point(549, 45)
        Me.tbTitle.Name = "tbTitle"
        Me.tbTitle.Size = New System.Drawing.Size(185, 20)
        Me.tbTitle.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(449, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 13)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Title/Position"
        '
        'tbPerson
        '
        Me.tbPerson.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbPerson.BackColor = System.Drawing.SystemColors.Control
        Me.tbPerson.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPerson.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPerson.Location = New System.Drawing.Point(549, 19)
        Me.tbPerson.Name = "tbPerson"
        Me.tbPerson.Size = New System.Drawing.Size(185, 20)
        Me.tbPerson.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(449, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Contact Person"
        '
        'tbOrgWebsite
        '
        Me.tbOrgWebsite.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbOrgWebsite.BackColor = System.Drawing.SystemColors.Control
        Me.tbOrgWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbOrgWebsite.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbOrgWebsite.Location = New System.Drawing.Point(90, 149)
        Me.tbOrgWebsite.Name = "tbOrgWebsite"
        Me.tbOrgWebsite.Size = New System.Drawing.Size(543, 20)
        Me.tbOrgWebsite.TabIndex = 14
        '
        'lblWebSite
        '
        Me.lblWebSite.AutoSize = True
        Me.lblWebSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebSite.Location = New System.Drawing.Point(6, 152)
        Me.lblWebSite.Name = "lblWebSite"
        Me.lblWebSite.Size = New System.Drawing.Size(46, 13)
        Me.lblWebSite.TabIndex = 75
        Me.lblWebSite.Text = "Website"
        '
        'tbCountry
        '
        Me.tbCountry.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbCountry.BackColor = System.Drawing.SystemColors.Control
        Me.tbCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCountry.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCountry.Location = New System.Drawing.Point(90, 123)
        Me.tbCountry.Name = "tbCountry"
        Me.tbCountry.Size = New System.Drawing.Size(347, 20)
        Me.tbCountry.TabIndex = 6
        '
        'lblCountry
        '
        Me.lblCountry.AutoSize = True
        Me.lblCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountry.Location = New System.Drawing.Point(6, 126)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(43, 13)
        Me.lblCountry.TabIndex = 73
        Me.lblCountry.Text = "Country"
        '
        'lblZip
        '
        Me.lblZip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZip.AutoSize = True
        Me.lblZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZip.Location = New System.Drawing.Point(361, 100)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(22, 13)
        Me.lblZip.TabIndex = 72
        Me.lblZip.Text = "Zip"
        '
        'lblState
        '
        Me.lblState.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblState.AutoSize = True
        Me.lblState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.Location = New System.Drawing.Point(228, 100)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(32, 13)
        Me.lblState.TabIndex = 71
        Me.lblState.Text = "State"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "City"
        '
        'lblAddress2
        '
        Me.lblAddress2.AutoSize = True
        Me.lblAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress2.Location = New System.Drawing.Point(6, 74)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(51, 13)
        Me.lblAddress2.TabIndex = 69
        Me.lblAddress2.Text = "Address2"
        '
        'lblAddress1
        '
        Me.lblAddress1.AutoSize = True
        Me.lblAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress1.Location = New System.Drawing.Point(6, 48)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(51, 13)
        Me.lblAddress1.TabIndex = 68
        Me.lblAddress1.Text = "Address1"
        '
        'tbZip
        '
        Me.tbZip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbZip.BackColor = System.Drawing.SystemColors.Control
        Me.tbZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbZip.Location = New System.Drawing.Point(389, 97)
        Me.tbZip.Name = "tbZip"
        Me.tbZip.Size = New System.Drawing.Size(48, 20)
        Me.tbZip.TabIndex = 5
        '
        'tbState
        '
        Me.tbState.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbState.BackColor = System.Drawing.SystemColors.Control
        Me.tbState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbState.Location = New System.Drawing.Point(266, 97)
        Me.tbState.Name = "tbState"
        Me.tbState.Size = New System.Drawing.Size(89, 20)
        Me.tbState.TabIndex = 4
        '
        'tbCity
        '
        Me.tbCity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbCity.BackColor = System.Drawing.SystemColors.Control
        Me.tbCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCity.Location = New System.Drawing.Point(90, 97)
        Me.tbCity.Name = "tbCity"
        Me.tbCity.Size = New System.Drawing.Size(132, 20)
        Me.tbCity.TabIndex = 3
        '
        'tbAddress2
        '
        Me.tbAddress2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbAddress2.BackColor = System.Drawing.SystemColors.Control
        Me.tbAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAddress2.Location = New System.Drawing.Point(90, 71)
        Me.tbAddress2.Name = "tbAddress2"
        Me.tbAddress2.Size = New System.Drawing.Size(347, 20)
        Me.tbAddress2.TabIndex = 2
        '
        'tbAddress1
        '
        Me.tbAddress1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbAddress1.BackColor = System.Drawing.SystemColors.Control
        Me.tbAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAddress1.Location = New System.Drawing.Point(90, 45)
        Me.tbAddress1.Name = "tbAddress1"
        Me.tbAddress1.Size = New System.Drawing.Size(347, 20)
        Me.tbAddress1.TabIndex = 1
        '
        'tbOrg
        '
        Me.tbOrg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbOrg.BackColor = System.Drawing.SystemColors.Control
        Me.tbOrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbOrg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbOrg.Location = New System.Drawing.Point(90, 19)
        Me.tbOrg.Name = "tbOrg"
        Me.tbOrg.Size = New System.Drawing.Size(347, 20)
        Me.tbOrg.TabIndex = 0
        '
        'lblOrganization
        '
        Me.lblOrganization.AutoSize = True
        Me.lblOrganization.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrganization.Location = New System.Drawing.Point(6, 22)
        Me.lblOrganization.Name = "lblOrganization"
        Me.lblOrganization.Size = New System.Drawing.Size(78, 13)
        Me.lblOrganization.TabIndex = 61
        Me.lblOrganization.Text = "Organization"
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(546, 13)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 13)
        Me.lblStatus.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnViewCalItem)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.lvCalItem)
        Me.GroupBox1.Controls.Add(Me.btnNewCalItem)
        Me.GroupBox1.Controls.Add(Me.btnViewWebpage)
        Me.GroupBox1.Controls.Add(lblJobTitle)
        Me.GroupBox1.Controls.Add(Me.tbWebpage)
        Me.GroupBox1.Controls.Add(Me.tbJobDetails)
        Me.GroupBox1.Controls.Add(lblWebPage)
        Me.GroupBox1.Controls.Add(Me.tbJobTitle)
        Me.GroupBox1.Controls.Add(lblDescription)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(765, 137)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Job Details"
        '
        'btnViewCalItem
        '
        Me.btnViewCalItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewCalItem.Enabled = False
        Me.btnViewCalItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewCalItem.Location = New System.Drawing.Point(568, 11)
        Me.btnViewCalItem.Name = "btnViewCalItem"
        Me.btnViewCalItem.Size = New System.Drawing.Size(80, 23)
        Me.btnViewCalItem.TabIndex = 12
        Me.btnViewCalItem.Text = "View/Modify"
        Me.btnViewCalItem.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label12.Location = New System.Drawing.Point(361, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(194, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Calendar Items for this Job Lead:"
        '
        'lvCalItem
        '
        Me.lvCalItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvCalItem.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderItem, Me.ColumnHeaderDateDue, Me.ColumnHeaderCalID})
        Me.lvCalItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvCalItem.FullRowSelect = True
        Me.lvCalItem.HideSelection = False
        Me.lvCalItem.Location = New System.Drawing.Point(364, 40)
        Me.lvCalItem.MultiSelect = False
        Me.lvCalItem.Name = "lvCalItem"
        Me.lvCalItem.Size = New System.Drawing.Size(370, 63)
        Me.lvCalItem.TabIndex = 10
        Me.lvCalItem.UseCompatibleStateImageBehavior = False
        Me.lvCalItem.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderItem
        '
        Me.ColumnHeaderItem.Text = "Item"
        Me.ColumnHeaderItem.Width = 230
        '
        'ColumnHeaderDateDue
        '
        Me.ColumnHeaderDateDue.Text = "Date"
        Me.ColumnHeaderDateDue.Width = 120
        '
        'ColumnHeaderCalID
        '
        Me.ColumnHeaderCalID.Width = 0
        '
        'btnNewCalItem
        '
        Me.btnNewCalItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewCalItem.BackColor = System.Drawing.SystemColors.Control
        Me.btnNewCalItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewCalItem.Location = New System.Drawing.Point(654, 11)
        Me.btnNewCalItem.Name = "btnNewCalItem"
        Me.btnNewCalItem.Size = New System.Drawing.Size(80, 23)
        Me.btnNewCalItem.TabIndex = 0
        Me.btnNewCalItem.Text = "New Item"
        Me.btnNewCalItem.UseVisualStyleBackColor = True
        '
        'btnViewWebpage
        '
        Me.btnViewWebpage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewWebpage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewWebpage.Location = New System.Drawing.Point(644, 107)
        Me.btnViewWebpage.Name = "btnViewWebpage"
        Me.btnViewWebpage.Size = New System.Drawing.Size(90, 23)
        Me.btnViewWebpage.TabIndex = 9
        Me.btnViewWebpage.Text = "View Webpage"
        Me.btnViewWebpage.UseVisualStyleBackColor = True
        '
        'tbWebpage
        '
        Me.tbWebpage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbWebpage.BackColor = System.Drawing.SystemColors.Control
        Me.tbWebpage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbWebpage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbWebpage.Location = New System.Drawing.Point(90, 109)
        Me.tbWebpage.Name = "tbWebpage"
        Me.tbWebpage.Size = New System.Drawing.Size(543, 20)
        Me.tbWebpage.TabIndex = 2
        '
        'tbJobDetails
        '
        Me.tbJobDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbJobDetails.BackColor = System.Drawing.SystemColors.Control
        Me.tbJobDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbJobDetails.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbJobDetails.Location = New System.Drawing.Point(90, 45)
        Me.tbJobDetails.Multiline = True
        Me.tbJobDetails.Name = "tbJobDetails"
        Me.tbJobDetails.ReadOnly = True
        Me.tbJobDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbJobDetails.Size = New System.Drawing.Size(265, 58)
        Me.tbJobDetails.TabIndex = 1
        '
        'tbJobTitle
        '
        Me.tbJobTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbJobTitle.BackColor = System.Drawing.SystemColors.Control
        Me.tbJobTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbJobTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbJobTitle.Location = New System.Drawing.Point(90, 19)
        Me.tbJobTitle.Name = "tbJobTitle"
        Me.tbJobTitle.ReadOnly = True
        Me.tbJobTitle.Size = New System.Drawing.Size(265, 20)
        Me.tbJobTitle.TabIndex = 0
        '
        'lblLeadStatus
        '
        Me.lblLeadStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLeadStatus.AutoSize = True
        Me.lblLeadStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeadStatus.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblLeadStatus.Location = New System.Drawing.Point(455, 13)
        Me.lblLeadStatus.Name = "lblLeadStatus"
        Me.lblLeadStatus.Size = New System.Drawing.Size(75, 13)
        Me.lblLeadStatus.TabIndex = 6
        Me.lblLeadStatus.Text = "Lead Status"
        '
        'comboLeadStatus
        '
        Me.comboLeadStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboLeadStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboLeadStatus.FormattingEnabled = True
        Me.comboLeadStatus.Items.AddRange(New Object() {"New", "Application Submitted", "Interview Scheduled", "Interview Complete", "Job Offer Received", "Action Required", "Information Needed", "Other"})
        Me.comboLeadStatus.Location = New System.Drawing.Point(536, 8)
        Me.comboLeadStatus.Name = "comboLeadStatus"
        Me.comboLeadStatus.Size = New System.Drawing.Size(206, 21)
        Me.comboLeadStatus.TabIndex = 0
        '
        'btnUnlockDetails
        '
        Me.btnUnlockDetails.BackColor = System.Drawing.Color.Transparent
        Me.btnUnlockDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnlockDetails.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnUnlockDetails.Location = New System.Drawing.Point(8, 6)
        Me.btnUnlockDetails.Name = "btnUnlockDetails"
        Me.btnUnlockDetails.Size = New System.Drawing.Size(90, 23)
        Me.btnUnlockDetails.TabIndex = 0
        Me.btnUnlockDetails.Text = "Unlock"
        Me.btnUnlockDetails.UseVisualStyleBackColor = True
        '
        'btnDelete1
        '
        Me.btnDelete1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete1.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDelete1.Location = New System.Drawing.Point(3, 3)
        Me.btnDelete1.Name = "btnDelete1"
        Me.btnDelete1.Size = New System.Drawing.Size(90, 23)
        Me.btnDelete1.TabIndex = 3
        Me.btnDelete1.Text = "Delete Lead"
        Me.btnDelete1.UseVisualStyleBackColor = True
        '
        'btnSaveDetails
        '
        Me.btnSaveDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveDetails.Enabled = False
        Me.btnSaveDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveDetails.Location = New System.Drawing.Point(589, 4)
        Me.btnSaveDetails.Name = "btnSaveDetails"
        Me.btnSaveDetails.Size = New System.Drawing.Size(90, 23)
        Me.btnSaveDetails.TabIndex = 5
        Me.btnSaveDetails.Text = "Save"
        Me.btnSaveDetails.UseVisualStyleBackColor = True
        '
        'btnPrintLead
        '
        Me.btnPrintLead.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintLead.Location = New System.Drawing.Point(493, 4)
        Me.btnPrintLead.Name = "btnPrintLead"
        Me.btnPrintLead.Size = New System.Drawing.Size(90, 23)
        Me.btnPrintLead.TabIndex = 4
        Me.btnPrintLead.Text = "Print"
        Me.btnPrintLead.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Enabled = False
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(685, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.btnCancel.Visible = False
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Location = New System.Drawing.Point(685, 4)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(90, 23)
        Me.btnBack.TabIndex = 6
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'tabLeads
        '
        Me.tabLeads.BackColor = System.Drawing.Color.Transparent
        Me.tabLeads.Controls.Add(Me.btnBrowser)
        Me.tabLeads.Controls.Add(Me.btnViewJobSite)
        Me.tabLeads.Controls.Add(Me.btnDelete)
        Me.tabLeads.Controls.Add(Me.btnView)
        Me.tabLeads.Controls.Add(Me.SplitContainer1)
        Me.tabLeads.Controls.Add(Me.btnExit)
        Me.tabLeads.Controls.Add(Me.btnNew)
        Me.tabLeads.Location = New System.Drawing.Point(4, 24)
        Me.tabLeads.Name = "tabLeads"
        Me.tabLeads.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLeads.Size = New System.Drawing.Size(784, 514)
        Me.tabLeads.TabIndex = 0
        Me.tabLeads.Text = "Job Leads"
        Me.tabLeads.UseVisualStyleBackColor = True
        '
        'btnBrowser
        '
        Me.btnBrowser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBrowser.Location = New System.Drawing.Point(30, 483)
        Me.btnBrowser.Name = "btnBrowser"
        Me.btnBrowser.Size = New System.Drawing.Size(130, 23)
        Me.btnBrowser.TabIndex = 4
        Me.btnBrowser.Text = "Internet Job Browser"
        Me.btnBrowser.UseVisualStyleBackColor = True
        '
        'btnViewJobSite
        '
        Me.btnViewJobSite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewJobSite.Location = New System.Drawing.Point(597, 483)
        Me.btnViewJobSite.Name = "btnViewJobSite"
        Me.btnViewJobSite.Size = New System.Drawing.Size(89, 23)
        Me.btnViewJobSite.TabIndex = 3
        Me.btnViewJobSite.Text = "View Webpage"
        Me.btnViewJobSite.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(297, 483)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(89, 23)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "Delete Lead"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnView.Location = New System.Drawing.Point(502, 483)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(89, 23)
        Me.btnView.TabIndex = 2
        Me.btnView.Text = "View Details"
        Me.btnView.UseVisualStyleBackColor = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(6, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblTotal)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblTotalView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblSelectedJobTitle)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblTotalLeads)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.tbQuickViewDescription)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lvMain)
        Me.SplitContainer1.Size = New System.Drawing.Size(778, 469)
        Me.SplitContainer1.SplitterDistance = 189
        Me.SplitContainer1.TabIndex = 10
        Me.SplitContainer1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel1.Controls.Add(Me.tvLeads)
        Me.Panel1.Controls.Add(Me.lblJobLeadsView)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(189, 469)
        Me.Panel1.TabIndex = 8
        '
        'tvLeads
        '
        Me.tvLeads.AllowDrop = True
        Me.tvLeads.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tvLeads.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tvLeads.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvLeads.Location = New System.Drawing.Point(1, 21)
        Me.tvLeads.Margin = New System.Windows.Forms.Padding(0)
        Me.tvLeads.Name = "tvLeads"
        TreeNode1.Name = "ShowCreateNewLeads"
        TreeNode1.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode1.Text = "New"
        TreeNode2.Name = "ShowApplicationSubmitted"
        TreeNode2.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode2.Text = "Application Submitted"
        TreeNode3.Name = "ShowInterviewScheduled"
        TreeNode3.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode3.Text = "Interview Scheduled"
        TreeNode4.Name = "ShowInterviewComplete"
        TreeNode4.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode4.Text = "Interview Complete"
        TreeNode5.Name = "ShowOfferRecieved"
        TreeNode5.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode5.Text = "Job Offer Received"
        TreeNode6.Name = "ShowActionRequired"
        TreeNode6.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode6.Text = "Action Required"
        TreeNode7.Name = "ShowInformationNeeded"
        TreeNode7.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode7.Text = "Information Needed"
        TreeNode8.Name = "ShowOther"
        TreeNode8.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode8.Text = "Other"
        TreeNode9.Name = "ShowAllJobs"
        TreeNode9.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode9.Text = "All Job Leads"
        Me.tvLeads.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode9})
        Me.tvLeads.Size = New System.Drawing.Size(187, 447)
        Me.tvLeads.TabIndex = 0
        '
        'lblJobLeadsView
        '
        Me.lblJobLeadsView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblJobLeadsView.BackColor = System.Drawing.SystemColors.Control
        Me.lblJobLeadsView.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblJobLeadsView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobLeadsView.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblJobLeadsView.Location = New System.Drawing.Point(1, 1)
        Me.lblJobLeadsView.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblJobLeadsView.Name = "lblJobLeadsView"
        Me.lblJobLeadsView.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.lblJobLeadsView.Size = New System.Drawing.Size(187, 19)
        Me.lblJobLeadsView.TabIndex = 7
        Me.lblJobLeadsView.Text = "Select Status View:"
        Me.lblJobLeadsView.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(542, 317)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(0, 13)
        Me.lblTotal.TabIndex = 26
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotalView
        '
        Me.lblTotalView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalView.AutoSize = True
        Me.lblTotalView.Location = New System.Drawing.Point(542, 304)
        Me.lblTotalView.Name = "lblTotalView"
        Me.lblTotalView.Size = New System.Drawing.Size(0, 13)
        Me.lblTotalView.TabIndex = 27
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(395, 304)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(141, 13)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Job Leads in Selected View:"
        '
        'lblSelectedJobTitle
        '
        Me.lblSelectedJobTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSelectedJobTitle.AutoSize = True
        Me.lblSelectedJobTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedJobTitle.Location = New System.Drawing.Point(113, 317)
        Me.lblSelectedJobTitle.Name = "lblSelectedJobTitle"
        Me.lblSelectedJobTitle.Size = New System.Drawing.Size(0, 13)
        Me.lblSelectedJobTitle.TabIndex = 5
        '
        'lblTotalLeads
        '
        Me.lblTotalLeads.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalLeads.AutoSize = True
        Me.lblTotalLeads.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalLeads.Location = New System.Drawing.Point(450, 317)
        Me.lblTotalLeads.Name = "lblTotalLeads"
        Me.lblTotalLeads.Size = New System.Drawing.Size(86, 13)
        Me.lblTotalLeads.TabIndex = 25
        Me.lblTotalLeads.Text = "Total Job Leads:"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 317)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Details for Job Lead:"
        '
        'tbQuickViewDescription
        '
        Me.tbQuickViewDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbQuickViewDescription.BackColor = System.Drawing.SystemColors.Window
        Me.tbQuickViewDescription.Location = New System.Drawing.Point(0, 333)
        Me.tbQuickViewDescription.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.tbQuickViewDescription.Multiline = True
        Me.tbQuickViewDescription.Name = "tbQuickViewDescription"
        Me.tbQuickViewDescription.ReadOnly = True
        Me.tbQuickViewDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbQuickViewDescription.Size = New System.Drawing.Size(585, 136)
        Me.tbQuickViewDescription.TabIndex = 1
        Me.tbQuickViewDescription.TabStop = False
        '
        'lvMain
        '
        Me.lvMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvMain.AutoArrange = False
        Me.lvMain.BackColor = System.Drawing.SystemColors.Window
        Me.lvMain.CausesValidation = False
        Me.lvMain.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.lvMainColumnJobTitle, Me.lvMainColumnStatus, Me.lvMainColumnDateEntered, Me.lvMainColumnDateModified, Me.lvMainColumnsLeadID})
        Me.lvMain.FullRowSelect = True
        Me.lvMain.HideSelection = False
        Me.lvMain.LabelWrap = False
        Me.lvMain.Location = New System.Drawing.Point(0, 0)
        Me.lvMain.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.lvMain.MultiSelect = False
        Me.lvMain.Name = "lvMain"
        Me.lvMain.Size = New System.Drawing.Size(585, 301)
        Me.lvMain.TabIndex = 0
        Me.lvMain.UseCompatibleStateImageBehavior = False
        Me.lvMain.View = System.Windows.Forms.View.Details
        '
        'lvMainColumnJobTitle
        '
        Me.lvMainColumnJobTitle.Text = "Job Title"
        Me.lvMainColumnJobTitle.Width = 270
        '
        'lvMainColumnStatus
        '
        Me.lvMainColumnStatus.Text = "Status"
        Me.lvMainColumnStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lvMainColumnStatus.Width = 130
        '
        'lvMainColumnDateEntered
        '
        Me.lvMainColumnDateEntered.Text = "Date Entered"
        Me.lvMainColumnDateEntered.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lvMainColumnDateEntered.Width = 90
        '
        'lvMainColumnDateModified
        '
        Me.lvMainColumnDateModified.Text = "Date Modified"
        Me.lvMainColumnDateModified.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lvMainColumnDateModified.Width = 90
        '
        'lvMainColumnsLeadID
        '
        Me.lvMainColumnsLeadID.Text = "Lead ID"
        Me.lvMainColumnsLeadID.Width = 0
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(692, 483)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(89, 23)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Location = New System.Drawing.Point(202, 483)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(89, 23)
        Me.btnNew.TabIndex = 0
        Me.btnNew.Text = "New Lead"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabLeads)
        Me.TabControl1.Controls.Add(Me.tabDetails)
        Me.TabControl1.Controls.Add(Me.tabCalendar)
        Me.TabControl1.ItemSize = New System.Drawing.Size(100, 20)
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(792, 542)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.calendarTableAdapter = Me.CalendarTableAdapter
        Me.TableAdapterManager.jobwebsitesTableAdapter = Me.JobwebsitesTableAdapter
        Me.TableAdapterManager.leadsTableAdapter = Me.LeadsTableAdapter
        Me.TableAdapterManager.miscTableAdapter = Me.MiscTableAdapter
        Me.TableAdapterManager.UpdateOrder = PRIDARIO.edbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'JobwebsitesTableAdapter
        '
        Me.JobwebsitesTableAdapter.ClearBeforeFill = True
        '
        'LeadsTableAdapter
        '
        Me.LeadsTableAdapter.ClearBeforeFill = True
        '
        'MiscTableAdapter
        '
        Me.MiscTableAdapter.ClearBeforeFill = True
        '
        'JobwebsitesBindingSource
        '
        Me.JobwebsitesBindingSource.DataMember = "jobwebsites"
        Me.JobwebsitesBindingSource.DataSource = Me.EdbDataSet
        '
        'LeadsBindingSource
        '
        Me.LeadsBindingSource.DataMember = "leads"
        Me.LeadsBindingSource.DataSource = Me.EdbDataSet
        '
        'MiscBindingSource
        '
        Me.MiscBindingSource.DataMember = "misc"
        Me.MiscBindingSource.DataSource = Me.EdbDataSet
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'mnuHelpInternetForum
        '
        Me.mnuHelpInternetForum.Name = "mnuHelpInternetForum"
        Me.mnuHelpInternetForum.Size = New System.Drawing.Size(158, 22)
        Me.mnuHelpInternetForum.Text = "Internet Forum"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(155, 6)
        '
        'frmLead_Manager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.mnuMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuMain
        Me.MinimumSize = New System.Drawing.Size(800, 480)
        Me.Name = "frmLead_Manager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.tabCalendar.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel1.PerformLayout()
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.tabDetails.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabLeads.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        CType(Me.EdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalendarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobwebsitesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeadsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MiscBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
