<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternetSearch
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
        Dim lblWebPage As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternetSearch))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnForward = New System.Windows.Forms.Button()
        Me.btnClearLead = New System.Windows.Forms.Button()
        Me.tbWebPage = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnDump = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbJobTitle = New System.Windows.Forms.TextBox()
        Me.tbJobDetails = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.comboSites = New System.Windows.Forms.ComboBox()
        Me.btnSaveLead = New System.Windows.Forms.Button()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblForward = New System.Windows.Forms.Label()
        Me.lblBack = New System.Windows.Forms.Label()
        Me.lblConfigure = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Browser = New System.Windows.Forms.TabPage()
        Me.LeadInfo = New System.Windows.Forms.TabPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.comboLeadStatus = New System.Windows.Forms.ComboBox()
        Me.ContactInfo = New System.Windows.Forms.TabPage()
        Me.tbOrgWebsite = New System.Windows.Forms.TextBox()
        Me.tbFExt = New System.Windows.Forms.TextBox()
        Me.lblFaxExt = New System.Windows.Forms.Label()
        Me.tbFAX = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbPExt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbPhone = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbeMail = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbTitle = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbPerson = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbCountry = New System.Windows.Forms.TextBox()
        Me.lblCountry = New System.Windows.Forms.Label()
        Me.lblZip = New System.Windows.Forms.Label()
        Me.lblState = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblAddress2 = New System.Windows.Forms.Label()
        Me.lblAddress1 = New System.Windows.Forms.Label()
        Me.tbZip = New System.Windows.Forms.TextBox()
        Me.tbState = New System.Windows.Forms.TextBox()
        Me.tbCity = New System.Windows.Forms.TextBox()
        Me.tbAddress2 = New System.Windows.Forms.TextBox()
        Me.tbAddress1 = New System.Windows.Forms.TextBox()
        Me.tbOrg = New System.Windows.Forms.TextBox()
        Me.lblOrganization = New System.Windows.Forms.Label()
        Me.NotesFiles = New System.Windows.Forms.TabPage()
        Me.btnRemoveResume = New System.Windows.Forms.Button()
        Me.btnSelectResume = New System.Windows.Forms.Button()
        Me.btnRemoveCover = New System.Windows.Forms.Button()
        Me.btnSelectCover = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblCoverDisplay = New System.Windows.Forms.Label()
        Me.lblResumeDisplay = New System.Windows.Forms.Label()
        Me.lblCover = New System.Windows.Forms.Label()
        Me.tbNotes = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnRemoveRecommendations = New System.Windows.Forms.Button()
        Me.btnSelectRecommendations = New System.Windows.Forms.Button()
        Me.btnRemoveReferences = New System.Windows.Forms.Button()
        Me.btnSelectReferences = New System.Windows.Forms.Button()
        Me.lblReferencesDisplay = New System.Windows.Forms.Label()
        Me.lblRecommendationsDisplay = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        lblWebPage = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Browser.SuspendLayout()
        Me.LeadInfo.SuspendLayout()
        Me.ContactInfo.SuspendLayout()
        Me.NotesFiles.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblWebPage
        '
        lblWebPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblWebPage.AutoSize = True
        lblWebPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblWebPage.Location = New System.Drawing.Point(8, 144)
        lblWebPage.Name = "lblWebPage"
        lblWebPage.Size = New System.Drawing.Size(54, 13)
        lblWebPage.TabIndex = 119
        lblWebPage.Text = "Webpage"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.WebBrowser1)
        Me.Panel1.Location = New System.Drawing.Point(0, 222)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(792, 322)
        Me.Panel1.TabIndex = 1
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(788, 318)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBack.BackColor = System.Drawing.Color.White
        Me.btnBack.BackgroundImage = CType(resources.GetObject("btnBack.BackgroundImage"), System.Drawing.Image)
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnBack.Location = New System.Drawing.Point(6, 150)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(38, 24)
        Me.btnBack.TabIndex = 1
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnForward
        '
        Me.btnForward.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnForward.BackColor = System.Drawing.Color.White
        Me.btnForward.BackgroundImage = CType(resources.GetObject("btnForward.BackgroundImage"), System.Drawing.Image)
        Me.btnForward.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnForward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnForward.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnForward.Location = New System.Drawing.Point(50, 150)
        Me.btnForward.Name = "btnForward"
        Me.btnForward.Size = New System.Drawing.Size(38, 24)
        Me.btnForward.TabIndex = 2
        Me.btnForward.UseVisualStyleBackColor = True
        '
        'btnClearLead
        '
        Me.btnClearLead.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearLead.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearLead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClearLead.Location = New System.Drawing.Point(711, 42)
        Me.btnClearLead.Name = "btnClearLead"
        Me.btnClearLead.Size = New System.Drawing.Size(69, 24)
        Me.btnClearLead.TabIndex = 4
        Me.btnClearLead.Text = "Clear Lead"
        Me.btnClearLead.UseVisualStyleBackColor = True
        '
        'tbWebPage
        '
        Me.tbWebPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbWebPage.Location = New System.Drawing.Point(98, 153)
        Me.tbWebPage.Name = "tbWebPage"
        Me.tbWebPage.ReadOnly = True
        Me.tbWebPage.Size = New System.Drawing.Size(588, 20)
        Me.tbWebPage.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(94, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Current Webpage:"
        '
        'btnDump
        '
        Me.btnDump.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDump.Location = New System.Drawing.Point(711, 72)
        Me.btnDump.Name = "btnDump"
        Me.btnDump.Size = New System.Drawing.Size(69, 24)
        Me.btnDump.TabIndex = 7
        Me.btnDump.Text = "Close"
        Me.btnDump.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Job Title:"
        '
        'tbJobTitle
        '
        Me.tbJobTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbJobTitle.Location = New System.Drawing.Point(80, 6)
        Me.tbJobTitle.Name = "tbJobTitle"
        Me.tbJobTitle.Size = New System.Drawing.Size(369, 20)
        Me.tbJobTitle.TabIndex = 11
        '
        'tbJobDetails
        '
        Me.tbJobDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbJobDetails.Location = New System.Drawing.Point(80, 32)
        Me.tbJobDetails.Multiline = True
        Me.tbJobDetails.Name = "tbJobDetails"
        Me.tbJobDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbJobDetails.Size = New System.Drawing.Size(611, 154)
        Me.tbJobDetails.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Details:"
        '
        'comboSites
        '
        Me.comboSites.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboSites.ForeColor = System.Drawing.SystemColors.ControlText
        Me.comboSites.FormattingEnabled = True
        Me.comboSites.Items.AddRange(New Object() {"My Job Search Websites"})
        Me.comboSites.Location = New System.Drawing.Point(8, 22)
        Me.comboSites.Name = "comboSites"
        Me.comboSites.Size = New System.Drawing.Size(605, 21)
        Me.comboSites.TabIndex = 8
        '
        'btnSaveLead
        '
        Me.btnSaveLead.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveLead.BackColor = System.Drawing.SystemColors.Control
        Me.btnSaveLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveLead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSaveLead.Location = New System.Drawing.Point(711, 12)
        Me.btnSaveLead.Name = "btnSaveLead"
        Me.btnSaveLead.Size = New System.Drawing.Size(69, 24)
        Me.btnSaveLead.TabIndex = 14
        Me.btnSaveLead.Text = "Save Lead"
        Me.btnSaveLead.UseVisualStyleBackColor = True
        '
        'btnGo
        '
        Me.btnGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGo.BackColor = System.Drawing.Color.White
        Me.btnGo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnGo.Location = New System.Drawing.Point(619, 19)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(69, 24)
        Me.btnGo.TabIndex = 15
        Me.btnGo.Text = "Go"
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Job Search Site:"
        '
        'lblForward
        '
        Me.lblForward.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblForward.AutoSize = True
        Me.lblForward.ForeColor = System.Drawing.Color.DarkGray
        Me.lblForward.Location = New System.Drawing.Point(47, 174)
        Me.lblForward.Name = "lblForward"
        Me.lblForward.Size = New System.Drawing.Size(45, 13)
        Me.lblForward.TabIndex = 20
        Me.lblForward.Text = "Forward"
        '
        'lblBack
        '
        Me.lblBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBack.AutoSize = True
        Me.lblBack.ForeColor = System.Drawing.Color.DarkGray
        Me.lblBack.Location = New System.Drawing.Point(9, 174)
        Me.lblBack.Name = "lblBack"
        Me.lblBack.Size = New System.Drawing.Size(32, 13)
        Me.lblBack.TabIndex = 19
        Me.lblBack.Text = "Back"
        '
        'lblConfigure
        '
        Me.lblConfigure.AutoSize = True
        Me.lblConfigure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblConfigure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfigure.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblConfigure.Location = New System.Drawing.Point(99, 3)
        Me.lblConfigure.Name = "lblConfigure"
        Me.lblConfigure.Size = New System.Drawing.Size(135, 13)
        Me.lblConfigure.TabIndex = 18
        Me.lblConfigure.Text = "Configure Job Search Sites"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 544)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(792, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.MergeAction = System.Windows.Forms.MergeAction.Replace
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.Browser)
        Me.TabControl1.Controls.Add(Me.LeadInfo)
        Me.TabControl1.Controls.Add(Me.ContactInfo)
        Me.TabControl1.Controls.Add(Me.NotesFiles)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(705, 218)
        Me.TabControl1.TabIndex = 15
        '
        'Browser
        '
        Me.Browser.Controls.Add(Me.lblForward)
        Me.Browser.Controls.Add(Me.lblBack)
        Me.Browser.Controls.Add(Me.btnBack)
        Me.Browser.Controls.Add(Me.lblConfigure)
        Me.Browser.Controls.Add(Me.Label1)
        Me.Browser.Controls.Add(Me.comboSites)
        Me.Browser.Controls.Add(Me.tbWebPage)
        Me.Browser.Controls.Add(Me.btnGo)
        Me.Browser.Controls.Add(Me.Label5)
        Me.Browser.Controls.Add(Me.btnForward)
        Me.Browser.Location = New System.Drawing.Point(4, 22)
        Me.Browser.Name = "Browser"
        Me.Browser.Padding = New System.Windows.Forms.Padding(3)
        Me.Browser.Size = New System.Drawing.Size(697, 192)
        Me.Browser.TabIndex = 0
        Me.Browser.Text = "Browser Controls"
        Me.Browser.UseVisualStyleBackColor = True
        '
        'LeadInfo
        '
        Me.LeadInfo.Controls.Add(Me.Label14)
        Me.LeadInfo.Controls.Add(Me.comboLeadStatus)
        Me.LeadInfo.Controls.Add(Me.Label2)
        Me.LeadInfo.Controls.Add(Me.tbJobDetails)
        Me.LeadInfo.Controls.Add(Me.tbJobTitle)
        Me.LeadInfo.Controls.Add(Me.Label3)
        Me.LeadInfo.Location = New System.Drawing.Point(4, 22)
        Me.LeadInfo.Name = "LeadInfo"
        Me.LeadInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.LeadInfo.Size = New System.Drawing.Size(697, 192)
        Me.LeadInfo.TabIndex = 1
        Me.LeadInfo.Text = "Job Lead Information"
        Me.LeadInfo.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(455, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Status:"
        '
        'comboLeadStatus
        '
        Me.comboLeadStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboLeadStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboLeadStatus.FormattingEnabled = True
        Me.comboLeadStatus.Items.AddRange(New Object() {"New", "Application Submitted", "Interview Scheduled", "Interview Complete", "Job Offer Received", "Action Required", "Information Needed", "Other"})
        Me.comboLeadStatus.Location = New System.Drawing.Point(501, 6)
        Me.comboLeadStatus.Name = "comboLeadStatus"
        Me.comboLeadStatus.Size = New System.Drawing.Size(190, 21)
        Me.comboLeadStatus.TabIndex = 14
        '
        'ContactInfo
        '
        Me.ContactInfo.Controls.Add(Me.tbOrgWebsite)
        Me.ContactInfo.Controls.Add(lblWebPage)
        Me.ContactInfo.Controls.Add(Me.tbFExt)
        Me.ContactInfo.Controls.Add(Me.lblFaxExt)
        Me.ContactInfo.Controls.Add(Me.tbFAX)
        Me.ContactInfo.Controls.Add(Me.Label8)
        Me.ContactInfo.Controls.Add(Me.tbPExt)
        Me.ContactInfo.Controls.Add(Me.Label7)
        Me.ContactInfo.Controls.Add(Me.tbPhone)
        Me.ContactInfo.Controls.Add(Me.Label6)
        Me.ContactInfo.Controls.Add(Me.tbeMail)
        Me.ContactInfo.Controls.Add(Me.Label4)
        Me.ContactInfo.Controls.Add(Me.tbTitle)
        Me.ContactInfo.Controls.Add(Me.Label9)
        Me.ContactInfo.Controls.Add(Me.tbPerson)
        Me.ContactInfo.Controls.Add(Me.Label10)
        Me.ContactInfo.Controls.Add(Me.tbCountry)
        Me.ContactInfo.Controls.Add(Me.lblCountry)
        Me.ContactInfo.Controls.Add(Me.lblZip)
        Me.ContactInfo.Controls.Add(Me.lblState)
        Me.ContactInfo.Controls.Add(Me.Label11)
        Me.ContactInfo.Controls.Add(Me.lblAddress2)
        Me.ContactInfo.Controls.Add(Me.lblAddress1)
        Me.ContactInfo.Controls.Add(Me.tbZip)
        Me.ContactInfo.Controls.Add(Me.tbState)
        Me.ContactInfo.Controls.Add(Me.tbCity)
        Me.ContactInfo.Controls.Add(Me.tbAddress2)
        Me.ContactInfo.Controls.Add(Me.tbAddress1)
        Me.ContactInfo.Controls.Add(Me.tbOrg)
        Me.ContactInfo.Controls.Add(Me.lblOrganization)
        Me.ContactInfo.Location = New System.Drawing.Point(4, 22)
        Me.ContactInfo.Name = "ContactInfo"
        Me.ContactInfo.Size = New System.Drawing.Size(697, 192)
        Me.ContactInfo.TabIndex = 2
        Me.ContactInfo.Text = "Organization/Contact Info"
        Me.ContactInfo.UseVisualStyleBackColor = True
        '
        'tbOrgWebsite
        '
        Me.tbOrgWebsite.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbOrgWebsite.BackColor = System.Drawing.SystemColors.Window
        Me.tbOrgWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbOrgWebsite.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbOrgWebsite.Location = New System.Drawing.Point(92, 141)
        Me.tbOrgWebsite.Name = "tbOrgWebsite"
        Me.tbOrgWebsite.Size = New System.Drawing.Size(588, 20)
        Me.tbOrgWebsite.TabIndex = 118
        '
        'tbFExt
        '
        Me.tbFExt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbFExt.BackColor = System.Drawing.SystemColors.Window
        Me.tbFExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFExt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFExt.Location = New System.Drawing.Point(636, 115)
        Me.tbFExt.Name = "tbFExt"
        Me.tbFExt.Size = New System.Drawing.Size(44, 20)
        Me.tbFExt.TabIndex = 103
        '
        'lblFaxExt
        '
        Me.lblFaxExt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFaxExt.AutoSize = True
        Me.lblFaxExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaxExt.Location = New System.Drawing.Point(605, 118)
        Me.lblFaxExt.Name = "lblFaxExt"
        Me.lblFaxExt.Size = New System.Drawing.Size(25, 13)
        Me.lblFaxExt.TabIndex = 117
        Me.lblFaxExt.Text = "Ext."
        '
        'tbFAX
        '
        Me.tbFAX.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbFAX.BackColor = System.Drawing.SystemColors.Window
        Me.tbFAX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFAX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbFAX.Location = New System.Drawing.Point(495, 115)
        Me.tbFAX.Name = "tbFAX"
        Me.tbFAX.Size = New System.Drawing.Size(104, 20)
        Me.tbFAX.TabIndex = 102
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(395, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Facsimile"
        '
        'tbPExt
        '
        Me.tbPExt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbPExt.BackColor = System.Drawing.SystemColors.Window
        Me.tbPExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPExt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPExt.Location = New System.Drawing.Point(636, 89)
        Me.tbPExt.Name = "tbPExt"
        Me.tbPExt.Size = New System.Drawing.Size(44, 20)
        Me.tbPExt.TabIndex = 101
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(605, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 115
        Me.Label7.Text = "Ext."
        '
        'tbPhone
        '
        Me.tbPhone.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbPhone.BackColor = System.Drawing.SystemColors.Window
        Me.tbPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPhone.Location = New System.Drawing.Point(495, 89)
        Me.tbPhone.Name = "tbPhone"
        Me.tbPhone.Size = New System.Drawing.Size(104, 20)
        Me.tbPhone.TabIndex = 100
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(395, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "Telephone"
        '
        'tbeMail
        '
        Me.tbeMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbeMail.BackColor = System.Drawing.SystemColors.Window
        Me.tbeMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbeMail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbeMail.Location = New System.Drawing.Point(495, 63)
        Me.tbeMail.Name = "tbeMail"
        Me.tbeMail.Size = New System.Drawing.Size(185, 20)
        Me.tbeMail.TabIndex = 99
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(395, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 113
        Me.Label4.Text = "eMail Address"
        '
        'tbTitle
        '
        Me.tbTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbTitle.BackColor = System.Drawing.SystemColors.Window
        Me.tbTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbTitle.Location = New System.Drawing.Point(495, 37)
        Me.tbTitle.Name = "tbTitle"
        Me.tbTitle.Size = New System.Drawing.Size(185, 20)
        Me.tbTitle.TabIndex = 98
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(395, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 13)
        Me.Label9.TabIndex = 112
        Me.Label9.Text = "Title/Position"
        '
        'tbPerson
        '
        Me.tbPerson.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbPerson.BackColor = System.Drawing.SystemColors.Window
        Me.tbPerson.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPerson.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbPerson.Location = New System.Drawing.Point(495, 11)
        Me.tbPerson.Name = "tbPerson"
        Me.tbPerson.Size = New System.Drawing.Size(185, 20)
        Me.tbPerson.TabIndex = 97
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(395, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 13)
        Me.Label10.TabIndex = 111
        Me.Label10.Text = "Contact Person"
        '
        'tbCountry
        '
        Me.tbCountry.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbCountry.BackColor = System.Drawing.SystemColors.Window
        Me.tbCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCountry.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCountry.Location = New System.Drawing.Point(92, 115)
        Me.tbCountry.Name = "tbCountry"
        Me.tbCountry.Size = New System.Drawing.Size(266, 20)
        Me.tbCountry.TabIndex = 96
        '
        'lblCountry
        '
        Me.lblCountry.AutoSize = True
        Me.lblCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountry.Location = New System.Drawing.Point(8, 118)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(43, 13)
        Me.lblCountry.TabIndex = 110
        Me.lblCountry.Text = "Country"
        '
        'lblZip
        '
        Me.lblZip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZip.AutoSize = True
        Me.lblZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZip.Location = New System.Drawing.Point(282, 92)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(22, 13)
        Me.lblZip.TabIndex = 109
        Me.lblZip.Text = "Zip"
        '
        'lblState
        '
        Me.lblState.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblState.AutoSize = True
        Me.lblState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.Location = New System.Drawing.Point(193, 92)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(32, 13)
        Me.lblState.TabIndex = 108
        Me.lblState.Text = "State"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 107
        Me.Label11.Text = "City"
        '
        'lblAddress2
        '
        Me.lblAddress2.AutoSize = True
        Me.lblAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress2.Location = New System.Drawing.Point(8, 66)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(51, 13)
        Me.lblAddress2.TabIndex = 106
        Me.lblAddress2.Text = "Address2"
        '
        'lblAddress1
        '
        Me.lblAddress1.AutoSize = True
        Me.lblAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress1.Location = New System.Drawing.Point(8, 40)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(51, 13)
        Me.lblAddress1.TabIndex = 105
        Me.lblAddress1.Text = "Address1"
        '
        'tbZip
        '
        Me.tbZip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbZip.BackColor = System.Drawing.SystemColors.Window
        Me.tbZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbZip.Location = New System.Drawing.Point(310, 89)
        Me.tbZip.Name = "tbZip"
        Me.tbZip.Size = New System.Drawing.Size(48, 20)
        Me.tbZip.TabIndex = 95
        '
        'tbState
        '
        Me.tbState.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbState.BackColor = System.Drawing.SystemColors.Window
        Me.tbState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbState.Location = New System.Drawing.Point(231, 89)
        Me.tbState.Name = "tbState"
        Me.tbState.Size = New System.Drawing.Size(45, 20)
        Me.tbState.TabIndex = 94
        '
        'tbCity
        '
        Me.tbCity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbCity.BackColor = System.Drawing.SystemColors.Window
        Me.tbCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbCity.Location = New System.Drawing.Point(92, 89)
        Me.tbCity.Name = "tbCity"
        Me.tbCity.Size = New System.Drawing.Size(95, 20)
        Me.tbCity.TabIndex = 93
        '
        'tbAddress2
        '
        Me.tbAddress2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbAddress2.BackColor = System.Drawing.SystemColors.Window
        Me.tbAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAddress2.Location = New System.Drawing.Point(92, 63)
        Me.tbAddress2.Name = "tbAddress2"
        Me.tbAddress2.Size = New System.Drawing.Size(266, 20)
        Me.tbAddress2.TabIndex = 92
        '
        'tbAddress1
        '
        Me.tbAddress1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbAddress1.BackColor = System.Drawing.SystemColors.Window
        Me.tbAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbAddress1.Location = New System.Drawing.Point(92, 37)
        Me.tbAddress1.Name = "tbAddress1"
        Me.tbAddress1.Size = New System.Drawing.Size(266, 20)
        Me.tbAddress1.TabIndex = 91
        '
        'tbOrg
        '
        Me.tbOrg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbOrg.BackColor = System.Drawing.SystemColors.Window
        Me.tbOrg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbOrg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbOrg.Location = New System.Drawing.Point(92, 11)
        Me.tbOrg.Name = "tbOrg"
        Me.tbOrg.Size = New System.Drawing.Size(266, 20)
        Me.tbOrg.TabIndex = 90
        '
        'lblOrganization
        '
        Me.lblOrganization.AutoSize = True
        Me.lblOrganization.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrganization.Location = New System.Drawing.Point(8, 14)
        Me.lblOrganization.Name = "lblOrganization"
        Me.lblOrganization.Size = New System.Drawing.Size(78, 13)
        Me.lblOrganization.TabIndex = 104
        Me.lblOrganization.Text = "Organization"
        '
        'NotesFiles
        '
        Me.NotesFiles.Controls.Add(Me.btnRemoveRecommendations)
        Me.NotesFiles.Controls.Add(Me.btnSelectRecommendations)
        Me.NotesFiles.Controls.Add(Me.btnRemoveReferences)
        Me.NotesFiles.Controls.Add(Me.btnSelectReferences)
        Me.NotesFiles.Controls.Add(Me.lblReferencesDisplay)
        Me.NotesFiles.Controls.Add(Me.lblRecommendationsDisplay)
        Me.NotesFiles.Controls.Add(Me.Label17)
        Me.NotesFiles.Controls.Add(Me.Label18)
        Me.NotesFiles.Controls.Add(Me.btnRemoveResume)
        Me.NotesFiles.Controls.Add(Me.btnSelectResume)
        Me.NotesFiles.Controls.Add(Me.btnRemoveCover)
        Me.NotesFiles.Controls.Add(Me.btnSelectCover)
        Me.NotesFiles.Controls.Add(Me.Label13)
        Me.NotesFiles.Controls.Add(Me.lblCoverDisplay)
        Me.NotesFiles.Controls.Add(Me.lblResumeDisplay)
        Me.NotesFiles.Controls.Add(Me.lblCover)
        Me.NotesFiles.Controls.Add(Me.tbNotes)
        Me.NotesFiles.Controls.Add(Me.Label12)
        Me.NotesFiles.Location = New System.Drawing.Point(4, 22)
        Me.NotesFiles.Name = "NotesFiles"
        Me.NotesFiles.Size = New System.Drawing.Size(697, 192)
        Me.NotesFiles.TabIndex = 3
        Me.NotesFiles.Text = "Notes/Files"
        Me.NotesFiles.UseVisualStyleBackColor = True
        '
        'btnRemoveResume
        '
        Me.btnRemoveResume.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemoveResume.Location = New System.Drawing.Point(547, 72)
        Me.btnRemoveResume.Name = "btnRemoveResume"
        Me.btnRemoveResume.Size = New System.Drawing.Size(56, 23)
        Me.btnRemoveResume.TabIndex = 35
        Me.btnRemoveResume.Text = "Remove"
        Me.btnRemoveResume.UseVisualStyleBackColor = True
        '
        'btnSelectResume
        '
        Me.btnSelectResume.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectResume.Location = New System.Drawing.Point(485, 72)
        Me.btnSelectResume.Name = "btnSelectResume"
        Me.btnSelectResume.Size = New System.Drawing.Size(56, 23)
        Me.btnSelectResume.TabIndex = 34
        Me.btnSelectResume.Text = "Select"
        Me.btnSelectResume.UseVisualStyleBackColor = True
        '
        'btnRemoveCover
        '
        Me.btnRemoveCover.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemoveCover.Location = New System.Drawing.Point(547, 27)
        Me.btnRemoveCover.Name = "btnRemoveCover"
        Me.btnRemoveCover.Size = New System.Drawing.Size(56, 23)
        Me.btnRemoveCover.TabIndex = 33
        Me.btnRemoveCover.Text = "Remove"
        Me.btnRemoveCover.UseVisualStyleBackColor = True
        '
        'btnSelectCover
        '
        Me.btnSelectCover.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectCover.Location = New System.Drawing.Point(485, 27)
        Me.btnSelectCover.Name = "btnSelectCover"
        Me.btnSelectCover.Size = New System.Drawing.Size(56, 23)
        Me.btnSelectCover.TabIndex = 32
        Me.btnSelectCover.Text = "Select"
        Me.btnSelectCover.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "My Notes for this Job Lead:"
        '
        'lblCoverDisplay
        '
        Me.lblCoverDisplay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCoverDisplay.AutoSize = True
        Me.lblCoverDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoverDisplay.Location = New System.Drawing.Point(485, 11)
        Me.lblCoverDisplay.Name = "lblCoverDisplay"
        Me.lblCoverDisplay.Size = New System.Drawing.Size(37, 13)
        Me.lblCoverDisplay.TabIndex = 29
        Me.lblCoverDisplay.Text = "None"
        '
        'lblResumeDisplay
        '
        Me.lblResumeDisplay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblResumeDisplay.AutoSize = True
        Me.lblResumeDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResumeDisplay.Location = New System.Drawing.Point(485, 56)
        Me.lblResumeDisplay.Name = "lblResumeDisplay"
        Me.lblResumeDisplay.Size = New System.Drawing.Size(37, 13)
        Me.lblResumeDisplay.TabIndex = 30
        Me.lblResumeDisplay.Text = "None"
        '
        'lblCover
        '
        Me.lblCover.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCover.AutoSize = True
        Me.lblCover.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCover.Location = New System.Drawing.Point(381, 11)
        Me.lblCover.Name = "lblCover"
        Me.lblCover.Size = New System.Drawing.Size(68, 13)
        Me.lblCover.TabIndex = 27
        Me.lblCover.Text = "Cover Letter:"
        '
        'tbNotes
        '
        Me.tbNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbNotes.BackColor = System.Drawing.SystemColors.Window
        Me.tbNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNotes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbNotes.Location = New System.Drawing.Point(11, 27)
        Me.tbNotes.Multiline = True
        Me.tbNotes.Name = "tbNotes"
        Me.tbNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbNotes.Size = New System.Drawing.Size(353, 153)
        Me.tbNotes.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(381, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Resume:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnRemoveRecommendations
        '
        Me.btnRemoveRecommendations.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemoveRecommendations.Location = New System.Drawing.Point(547, 159)
        Me.btnRemoveRecommendations.Name = "btnRemoveRecommendations"
        Me.btnRemoveRecommendations.Size = New System.Drawing.Size(56, 23)
        Me.btnRemoveRecommendations.TabIndex = 43
        Me.btnRemoveRecommendations.Text = "Remove"
        Me.btnRemoveRecommendations.UseVisualStyleBackColor = True
        '
        'btnSelectRecommendations
        '
        Me.btnSelectRecommendations.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectRecommendations.Location = New System.Drawing.Point(485, 159)
        Me.btnSelectRecommendations.Name = "btnSelectRecommendations"
        Me.btnSelectRecommendations.Size = New System.Drawing.Size(56, 23)
        Me.btnSelectRecommendations.TabIndex = 42
        Me.btnSelectRecommendations.Text = "Select"
        Me.btnSelectRecommendations.UseVisualStyleBackColor = True
        '
        'btnRemoveReferences
        '
        Me.btnRemoveReferences.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemoveReferences.Location = New System.Drawing.Point(547, 114)
        Me.btnRemoveReferences.Name = "btnRemoveReferences"
        Me.btnRemoveReferences.Size = New System.Drawing.Size(56, 23)
        Me.btnRemoveReferences.TabIndex = 41
        Me.btnRemoveReferences.Text = "Remove"
        Me.btnRemoveReferences.UseVisualStyleBackColor = True
        '
        'btnSelectReferences
        '
        Me.btnSelectReferences.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectReferences.Location = New System.Drawing.Point(485, 114)
        Me.btnSelectReferences.Name = "btnSelectReferences"
        Me.btnSelectReferences.Size = New System.Drawing.Size(56, 23)
        Me.btnSelectReferences.TabIndex = 40
        Me.btnSelectReferences.Text = "Select"
        Me.btnSelectReferences.UseVisualStyleBackColor = True
        '
        'lblReferencesDisplay
        '
        Me.lblReferencesDisplay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReferencesDisplay.AutoSize = True
        Me.lblReferencesDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReferencesDisplay.Location = New System.Drawing.Point(485, 98)
        Me.lblReferencesDisplay.Name = "lblReferencesDisplay"
        Me.lblReferencesDisplay.Size = New System.Drawing.Size(37, 13)
        Me.lblReferencesDisplay.TabIndex = 38
        Me.lblReferencesDisplay.Text = "None"
        '
        'lblRecommendationsDisplay
        '
        Me.lblRecommendationsDisplay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRecommendationsDisplay.AutoSize = True
        Me.lblRecommendationsDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecommendationsDisplay.Location = New System.Drawing.Point(485, 143)
        Me.lblRecommendationsDisplay.Name = "lblRecommendationsDisplay"
        Me.lblRecommendationsDisplay.Size = New System.Drawing.Size(37, 13)
        Me.lblRecommendationsDisplay.TabIndex = 39
        Me.lblRecommendationsDisplay.Text = "None"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(381, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "References:"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(381, 143)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 13)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Recommendations:"
        '
        'frmInternetSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnSaveLead)
        Me.Controls.Add(Me.btnDump)
        Me.Controls.Add(Me.btnClearLead)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 480)
        Me.Name = "frmInternetSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Browser.ResumeLayout(False)
        Me.Browser.PerformLayout()
        Me.LeadInfo.ResumeLayout(False)
        Me.LeadInfo.PerformLayout()
        Me.ContactInfo.ResumeLayout(False)
        Me.ContactInfo.PerformLayout()
        Me.NotesFiles.ResumeLayout(False)
        Me.NotesFiles.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnForward As System.Windows.Forms.Button
    Friend WithEvents btnClearLead As System.Windows.Forms.Button
    Friend WithEvents tbWebPage As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDump As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbJobTitle As System.Windows.Forms.TextBox
    Friend WithEvents tbJobDetails As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents comboSites As System.Windows.Forms.ComboBox
    Friend WithEvents btnSaveLead As System.Windows.Forms.Button
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblConfigure As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents lblForward As System.Windows.Forms.Label
    Friend WithEvents lblBack As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Browser As System.Windows.Forms.TabPage
    Friend WithEvents LeadInfo As System.Windows.Forms.TabPage
    Friend WithEvents ContactInfo As System.Windows.Forms.TabPage
    Friend WithEvents NotesFiles As System.Windows.Forms.TabPage
    Friend WithEvents tbFExt As System.Windows.Forms.TextBox
    Friend WithEvents lblFaxExt As System.Windows.Forms.Label
    Friend WithEvents tbFAX As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbPExt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbeMail As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbPerson As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbCountry As System.Windows.Forms.TextBox
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents lblZip As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblAddress2 As System.Windows.Forms.Label
    Friend WithEvents lblAddress1 As System.Windows.Forms.Label
    Friend WithEvents tbZip As System.Windows.Forms.TextBox
    Friend WithEvents tbState As System.Windows.Forms.TextBox
    Friend WithEvents tbCity As System.Windows.Forms.TextBox
    Friend WithEvents tbAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents tbAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents tbOrg As System.Windows.Forms.TextBox
    Friend WithEvents lblOrganization As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblCoverDisplay As System.Windows.Forms.Label
    Friend WithEvents lblResumeDisplay As System.Windows.Forms.Label
    Friend WithEvents lblCover As System.Windows.Forms.Label
    Friend WithEvents tbNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbOrgWebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents comboLeadStatus As System.Windows.Forms.ComboBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnRemoveResume As System.Windows.Forms.Button
    Friend WithEvents btnSelectResume As System.Windows.Forms.Button
    Friend WithEvents btnRemoveCover As System.Windows.Forms.Button
    Friend WithEvents btnSelectCover As System.Windows.Forms.Button
    Friend WithEvents btnRemoveRecommendations As System.Windows.Forms.Button
    Friend WithEvents btnSelectRecommendations As System.Windows.Forms.Button
    Friend WithEvents btnRemoveReferences As System.Windows.Forms.Button
    Friend WithEvents btnSelectReferences As System.Windows.Forms.Button
    Friend WithEvents lblReferencesDisplay As System.Windows.Forms.Label
    Friend WithEvents lblRecommendationsDisplay As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
