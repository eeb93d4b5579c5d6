' Holds the state that this form's partial-class methods share between events, plus construction
' and disposal. selectedDataBaseID is the lead row id that loading, saving and deleting act on;
' after inserting a new lead, SaveLead replaces it with the table's highest id. ValidateDetailsTab
' shows the details tab while blnShowLeadDetails or blnDetailsFormUnLocked is set, and uses
' blnDetailsTabIsHidden to avoid inserting or removing the page twice.
Partial Public Class frmLead_Manager
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public strWindowTitle As String = ""


   Public strView As String = ""
    Public blnSort As Boolean = False
    Public blnNewCalendarEntry = False
    Public selectedDataBaseID As Integer = 0
    Public intselectedCalendarItem As Integer = -1
    Public blnCalenderEntryTypeIsReminder As Boolean = True 'set Delault calendar entry as reminder.
    Public blnNewCalEntryFromLeadDetails As Boolean = False
    Public intReminderNotifyID As Integer = -1
    Public strReminderNotifyTitle As String = ""
    Public strReminderNotifyDetails As String = ""
    Public strLeadLink As String = ""
    Public blnReminderChanged As Boolean = False
    ''' <summary>
    ''' ValidateTabChange sets this and blnSortToDo back to True each time the calendar tab is
    ''' shown, before the entries are rebuilt.
    ''' </summary>
    Public blnSortEvent As Boolean = True 'when true List all Calendar Events
    Public blnSortToDo As Boolean = True 'when true Lsit all Calendar ToDos 
    Public blnAudibleReminders As Boolean = True


    Public blnMaintenance As Boolean = False

    Private blnShowLeadDetails As Boolean = False
    Private blnDetailsFormUnLocked As Boolean = False
    Private blnDetailsTabIsHidden As Boolean = False
    ''' <summary>
    ''' SaveLead uses this to choose between adding a new row and updating the row found by
    ''' selectedDataBaseID.
    ''' </summary>
    Private blnCreateNewLead As Boolean = False
    Private blnEditMode As Boolean = False
    ''' <summary>
    ''' ValidateTabChange stores the selected tab index here after every tab change.
    ''' </summary>
    Private intPreviousSelection As Integer = 0
    Private selectedRow As Integer = 0
    Private selectedRowLeadStatus As String = ""
    Private strDragStatus As String = ""
    Private intDragID As Integer = -1
    Private strNewStatus As String = ""
    Private strLeadsSort As String = "title"
    Private blnSortAscending = True
    Private blnSortTitleAscending As Boolean = True
    Private blnSortStatusAscending As Boolean = True
    Private blnSortDateEntered As Boolean = True
    Private blnSortDateModified As Boolean = True
    Private sortColumn As Integer = -1
    Private IntCounter As Integer = 0
    Private SelectedCalendarLead As String = ""
    Private blnShowPastCalendarEntries As Boolean = False
    Private EventSort As String = "EventDate"

    Private blnSortCalAscending As Boolean = True
    Private blnSortCalTitleAscending As Boolean = True
    Private blnSortCalDateAscending As Boolean = True
    Private blnSortCalReminderDateAscending As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
