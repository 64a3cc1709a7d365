' Declares part of the program's main Windows Forms window, marked as designer-managed. It holds
' public state that other code can read and set: account and entry limits, the active ledger
' account number, a readiness flag, grid column indexes and a file-open flag. It also holds
' private layout and file fields. Controls for grid columns, toolbar buttons, labels, totals text
' boxes and menu items are declared WithEvents so that procedures can attach to their events with
' Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public Integer fields start at 0 until code assigns them, so a check against this limit sees
    ''' 0 before any setup runs.
    ''' </summary>
    Public AccountMax As Integer
    Public EntryMax As Integer

    ' Indicates the current active ledger account from which the objects on the screen are captured.
    Public ActiveLedgerAccountNumber As Integer      ' this is a global variable that should be set explicitly whenever the Active window changes. 

    ''' <summary>
    ''' Being a Boolean field, it starts as False when the form instance is created.
    ''' </summary>
    Public ReadyToCalculate As Boolean    'flag that can be used - reset to false when data reset or loaded, set true when no inconsistencies detected 


#Region "DataTables and DataViews"

    'in frmMain


#Region "Key Indexes: Columns in Data Grids / Tables"

    ''' <summary>
    ''' Both index fields default to 0, which is a valid index for the first grid column. Until they
    ''' are assigned, code using them reads the first column rather than failing.
    ''' </summary>
    Public DataGridDebitColIndex As Integer
    Public DataGridCreditColIndex As Integer

#End Region '=================================================================================================================================================


    '----------------------------------------------------------------------------------
    'old parameters ( replaced by collections of account structures)
    '----------------------------------------------------------------------------------
    Public MaxTAccounts As Integer


#End Region '====================================================================================================================================================================



#Region "FORM: HOW THE FORM IS DRAWN"

    '====================================================================================================================================================
    '                           Procedure - Preferences
    '====================================================================================================================================================

    Private AcctEquationViewLeftPos As Integer

#End Region '=========================================================================================================================================================


    '====================================================================================================================================================
    '  FILE HANDLING
    '====================================================================================================================================================

#Region "Declarations and Menu"

    'public variable
    Public FileIsOpen As Boolean

    ''' <summary>
    ''' Stays Nothing until a path is assigned, so string operations on it before then need a
    ''' Nothing check.
    ''' </summary>
    Private OpenFilePath As String

#End Region '=========================================================================================================================================================

    ''' <summary>
    ''' Defaults to False when the form is created and keeps whatever value is later assigned for
    ''' the lifetime of this form instance.
    ''' </summary>
    Private ShowStartupOptions As Boolean       'It needs to be global so the value is not reset.

    'Field required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access exposes these column objects to other code in the same assembly. WithEvents
    ''' lets their events be handled with Handles clauses on this form.
    ''' </summary>
    Friend WithEvents EntryNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditCol As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Menu item for clearing T-account entries only, declared WithEvents so its Click can be bound
    ''' through a Handles clause.
    ''' </summary>
    Friend WithEvents mnuClearTAccountEntriesOnly As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The ToolStrip buttons and separators below form the toolbar. The separators only divide the
    ''' buttons into visual groups and raise no events of interest.
    ''' </summary>
    Friend WithEvents ToolStripButtonFileNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonFileOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonFileClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonFileSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonLedgerAccounts As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonJournalEntries As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonAnalyticalView As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonShowAccountingEquation As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonFilterCondense As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonRefreshTaccounts As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonBookkeepingPostedEntries As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text boxes for total debits, total credits and their difference, with the labels around them
    ''' as captions.
    ''' </summary>
    Friend WithEvents TextBoxDifferenceTLDRCR As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTotalCredits As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTotalDebits As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' The member name is kept exactly as declared, because any Handles clause that refers to it
    ''' must use the same spelling.
    ''' </summary>
    Friend WithEvents mnuHelpRegistrion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnusep2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' License menu items, each of which can have its own handler attached.
    ''' </summary>
    Friend WithEvents mnuLicense As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLicenseCreate As System.Windows.Forms.ToolStripMenuItem

End Class
