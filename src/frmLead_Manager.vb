Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is declared WithEvents, so any method with a Handles clause naming
    ''' the field is bound to whichever object the field currently holds; assigning a new control
    ''' moves those handlers to it and detaches them from the old one.
    ''' </summary>
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox raises SelectedIndexChanged when its selection is set from code as well as by the
    ''' user, so a handler for this list also runs during programmatic setup.
    ''' </summary>
    Friend WithEvents comboCalendarView As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ListView subitems are read by position, so each of the four column headers declared below
    ''' matches a subitem index by its place in the view's Columns collection, not by the order of
    ''' these fields.
    ''' </summary>
    Friend WithEvents lvEvents As System.Windows.Forms.ListView
    Friend WithEvents lvEventsColumnReminders As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvEventsColumnDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvEventsColumnNextReminder As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvEventsColumnEntryID As System.Windows.Forms.ColumnHeader
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Four header fields are declared for lvToDo, as for lvEvents, so index-based subitem code
    ''' written for one list fits the other only while both keep their columns in matching order.
    ''' </summary>
    Friend WithEvents lvToDo As System.Windows.Forms.ListView
    Friend WithEvents lvToDoColumnToDoItem As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvToDoColumnDateDueItem As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvToDoNextReminder As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvToDoColumnEntryID As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnDeleteCalendarEntry As System.Windows.Forms.Button
    Friend WithEvents btnEditCalendarEntry As System.Windows.Forms.Button
    Friend WithEvents btnNewCalendarEntry As System.Windows.Forms.Button
    Friend WithEvents btnBackToJobLeads As System.Windows.Forms.Button
    Friend WithEvents btnCalendarPrint As System.Windows.Forms.Button
    ''' <summary>
    ''' A TabPage's child controls exist whether or not the page is selected, so the text boxes and
    ''' labels on it can be read and written while another tab is showing.
    ''' </summary>
    Friend WithEvents tabDetails As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblResumeDisplay As System.Windows.Forms.Label
    Friend WithEvents lblCoverDisplay As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCover As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tbNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblLocked As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tbFExt As System.Windows.Forms.TextBox
    Friend WithEvents btnViewWebsite As System.Windows.Forms.Button
    Friend WithEvents lblFaxExt As System.Windows.Forms.Label
    Friend WithEvents tbFAX As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbPExt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbeMail As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbPerson As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbOrgWebsite As System.Windows.Forms.TextBox
    Friend WithEvents lblWebSite As System.Windows.Forms.Label
    Friend WithEvents tbCountry As System.Windows.Forms.TextBox
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents lblZip As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblAddress2 As System.Windows.Forms.Label
    Friend WithEvents lblAddress1 As System.Windows.Forms.Label
    Friend WithEvents tbZip As System.Windows.Forms.TextBox
    Friend WithEvents tbState As System.Windows.Forms.TextBox
    Friend WithEvents tbCity As System.Windows.Forms.TextBox
    Friend WithEvents tbAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents tbAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents tbOrg As System.Windows.Forms.TextBox
    Friend WithEvents lblOrganization As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnViewCalItem As System.Windows.Forms.Button
    ''' <summary>
    ''' This timer raises Tick on the UI thread, so its handler can touch controls directly, but
    ''' long work in it freezes the form until it returns.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A ToolStripMenuItem raises Click whether it is chosen with the mouse or through its shortcut
    ''' key, so one Handles clause on this field covers both routes.
    ''' </summary>
    Friend WithEvents mnuHelpPurchase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpInternetForum As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A separator only divides neighbouring menu items visually and raises no command of its own.
    ''' </summary>
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' This field starts as Date.MinValue until a reminder is assigned.
    ''' </summary>
    Public datReminderNotifyDate As Date

    ''' <summary>
    ''' Both arrays are Nothing until assigned, so reading an element or Length before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim LeadIDArray As Object()
    ''' <summary>
    ''' Both arrays are typed Object(), so their elements must be cast or late-bound before use as
    ''' text or numbers, and Dim at class level makes them visible only inside this class, across
    ''' all of its partial declarations.
    ''' </summary>
    Dim LeadTitleArray As Object()

End Class
