' Declares the fields of a Windows Forms form that lays out one identical set of controls for each
' of eight channels: high and low address spinners, a broadcast check box, a no-functions check
' box, a function combo, six parameter combos, a warning label and a description text box. Around
' them sit a tab control with eight pages, a data grid with text columns, action buttons, result
' and wait indicators, two timers, and typed-dataset adapters with binding sources. Every designer
' field is WithEvents, so handlers attach through Handles clauses and follow a field if it is
' reassigned. Five Collections and a block of plain flags, counters and saved integers hold the
' state the form's methods share.
Imports System.IO.Ports
Imports System.Threading
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports LibScralb
Imports LibScralb.clsHexFile

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Binding sources and table adapters come in pairs, one pair for qPannelli and one for
    ''' TipoDispositivi, both tied to the AveBus typed DataSet; a binding source over a table has
    ''' rows to show only after the matching adapter has filled that table.
    ''' </summary>
    Friend WithEvents QPannelliBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QPannelliTableAdapter As VALLATO.AveBusDataSetTableAdapters.qPannelliTableAdapter
    ''' <summary>
    ''' The typed DataSet holds its tables in memory, so edits made through bound controls stay
    ''' local until a table adapter's Update writes them back.
    ''' </summary>
    Friend WithEvents AveBus As VALLATO.AveBusDataSet
    Friend WithEvents TipoDispositiviBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TipoDispositiviTableAdapter As VALLATO.AveBusDataSetTableAdapters.TipoDispositiviTableAdapter
    Friend WithEvents grpProgrammazione As System.Windows.Forms.GroupBox
    Friend WithEvents btnCloseFrame As System.Windows.Forms.Button
    Friend WithEvents btnProgram As System.Windows.Forms.Button
    Friend WithEvents btnRead As System.Windows.Forms.Button
    ''' <summary>
    ''' Eight tab pages are declared, the same count as the channel suffixes Ch1 to Ch8 used by the
    ''' per-channel control fields that follow.
    ''' </summary>
    Friend WithEvents tabCtrl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Each channel has six parameter combos numbered by the Param digit and the ChN suffix; they
    ''' are declared in the order 2, 1, 3, 6, 4, 5 for every channel, so only the names carry the
    ''' numbering.
    ''' </summary>
    Friend WithEvents cmbParam2Ch1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam1Ch1 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents grpParametri1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbParam3Ch1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam6Ch1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam4Ch1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam5Ch1 As System.Windows.Forms.ComboBox
    Friend WithEvents grpFunzioni1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The channel suffix is written without "Ch" here (chkNoFunzioni1), while the function combo
    ''' uses it (cmbFunzioneCh1); code that builds control names from a channel number has to follow
    ''' both spellings.
    ''' </summary>
    Friend WithEvents chkNoFunzioni1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFunzioneCh1 As System.Windows.Forms.ComboBox
    Friend WithEvents grpAddress1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so storing it in an integer or byte field needs an
    ''' explicit conversion, and assigning a Value outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException instead of clamping.
    ''' </summary>
    Friend WithEvents AddHCh1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddLCh1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkBroadCh1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This group, with CheckBox1, CheckBox2, NumericUpDown1, NumericUpDown2, GroupBox2, GroupBox3
    ''' and Label5 to Label12, carries no channel suffix, so a lookup by ChN name never reaches
    ''' these controls.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Container groups are named grpAddressN and grpFunzioniN for channels 1 to 6 but GroupBox19
    ''' to GroupBox24 for channels 7 and 8, and parameter groups use grpParametri1 then GroupBoxN;
    ''' the controls inside keep uniform ChN names, so address channels through those rather than
    ''' through their containers.
    ''' </summary>
    Friend WithEvents grpAddress2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBroadCh2 As System.Windows.Forms.CheckBox
    Friend WithEvents AddLCh2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddHCh2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpFunzioni2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkNoFunzioni2 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFunzioneCh2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbParam2Ch2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam1Ch2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam3Ch2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam6Ch2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam4Ch2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam5Ch2 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents grpAddress3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBroadCh3 As System.Windows.Forms.CheckBox
    Friend WithEvents AddLCh3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddHCh3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpFunzioni3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkNoFunzioni3 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFunzioneCh3 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cmbParam2Ch3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam1Ch3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam3Ch3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam6Ch3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam4Ch3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam5Ch3 As System.Windows.Forms.ComboBox
    Friend WithEvents grpAddress4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBroadCh4 As System.Windows.Forms.CheckBox
    Friend WithEvents AddLCh4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddHCh4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpFunzioni4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkNoFunzioni4 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFunzioneCh4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cmbParam2Ch4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam1Ch4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam3Ch4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam6Ch4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam4Ch4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam5Ch4 As System.Windows.Forms.ComboBox
    Friend WithEvents grpAddress5 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBroadCh5 As System.Windows.Forms.CheckBox
    Friend WithEvents AddLCh5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddHCh5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpFunzioni5 As System.Windows.Forms.GroupBox
    Friend WithEvents chkNoFunzioni5 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFunzioneCh5 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmbParam2Ch5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam1Ch5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam3Ch5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam6Ch5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam4Ch5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam5Ch5 As System.Windows.Forms.ComboBox
    Friend WithEvents grpAddress6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBroadCh6 As System.Windows.Forms.CheckBox
    Friend WithEvents AddLCh6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddHCh6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpFunzioni6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkNoFunzioni6 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFunzioneCh6 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents cmbParam2Ch6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam1Ch6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam3Ch6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam6Ch6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam4Ch6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam5Ch6 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Channels 7 and 8 start here, the first channel whose containers use generic GroupBox names.
    ''' </summary>
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBroadCh7 As System.Windows.Forms.CheckBox
    Friend WithEvents AddLCh7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddHCh7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents chkNoFunzioni7 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFunzioneCh7 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents cmbParam2Ch7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam1Ch7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam3Ch7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam6Ch7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam4Ch7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam5Ch7 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBroadCh8 As System.Windows.Forms.CheckBox
    Friend WithEvents AddLCh8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AddHCh8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents chkNoFunzioni8 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbFunzioneCh8 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents cmbParam2Ch8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam1Ch8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam3Ch8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam6Ch8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam4Ch8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam5Ch8 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Result area: a picture box and a label that together show the outcome of a programming run.
    ''' </summary>
    Friend WithEvents grpEsitoPrg As System.Windows.Forms.GroupBox
    Friend WithEvents pBoxEsito As System.Windows.Forms.PictureBox
    Friend WithEvents lblEsitoPrg As System.Windows.Forms.Label
    ''' <summary>
    ''' A single ToolTip instance serves any number of controls, each given its own text through
    ''' SetToolTip.
    ''' </summary>
    Friend WithEvents moduliToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A grid text column declared apart from the block of grid columns further down.
    ''' </summary>
    Friend WithEvents Pannello As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pBoxWait As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so its
    ''' handler may touch controls directly, but a slow handler freezes the form and ticks are not
    ''' delivered while the UI thread is busy.
    ''' </summary>
    Friend WithEvents tmrCheck As System.Windows.Forms.Timer
    Friend WithEvents chkGlobalParam As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The grid's columns are the DataGridViewTextBoxColumn fields declared below.
    ''' </summary>
    Friend WithEvents dgwPanels As System.Windows.Forms.DataGridView
    Friend WithEvents btnProgOff As System.Windows.Forms.Button
    ''' <summary>
    ''' One warning label per channel, Ch1 to Ch8, matching the per-channel control sets above.
    ''' </summary>
    Friend WithEvents lblWarningCh1 As System.Windows.Forms.Label
    Friend WithEvents lblWarningCh2 As System.Windows.Forms.Label
    Friend WithEvents lblWarningCh3 As System.Windows.Forms.Label
    Friend WithEvents lblWarningCh4 As System.Windows.Forms.Label
    Friend WithEvents lblWarningCh5 As System.Windows.Forms.Label
    Friend WithEvents lblWarningCh6 As System.Windows.Forms.Label
    Friend WithEvents lblWarningCh7 As System.Windows.Forms.Label
    Friend WithEvents lblWarningCh8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text columns come in L1 to L5 sets for TipoDesc and Pannello; PannelloL5 is declared before
    ''' PannelloL4, so only the suffix gives the order.
    ''' </summary>
    Friend WithEvents TipoDescL1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDescL2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDescL3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDescL4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDescL5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LimiteIndirizzo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelloL1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelloL2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelloL3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelloL5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelloL4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceAVE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Immagine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoPannHex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodAVEBusHex As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Cells in these text columns hold Object values; reading NrFunzioni, NrParametri or NrCanali
    ''' as a number needs a conversion, and a cell bound to a null database field holds DBNull.Value
    ''' rather than Nothing.
    ''' </summary>
    Friend WithEvents NrFunzioni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NrParametri As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NrCanali As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodAVEBusDec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParVersion As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Second UI-thread timer, with the same Tick rules as tmrCheck.
    ''' </summary>
    Friend WithEvents tmrWarning As System.Windows.Forms.Timer
    ''' <summary>
    ''' From here on types are written by short name, so they rely on project-level imports; adding
    ''' an import that also defines Label, GroupBox, Button or TextBox would make these declarations
    ''' ambiguous.
    ''' </summary>
    Friend WithEvents lblBtnProgram As Label
    Friend WithEvents lblEsitoUidPrg As Label
    ''' <summary>
    ''' Description area: one group and one text box per channel, again suffixed 1 to 8, plus
    ''' buttons to add or skip descriptions.
    ''' </summary>
    Friend WithEvents grpDescr As GroupBox
    Friend WithEvents btnNoDescr As Button
    Friend WithEvents grpCH8 As GroupBox
    Friend WithEvents tBoxCh8 As TextBox
    Friend WithEvents grpCH4 As GroupBox
    Friend WithEvents tBoxCh4 As TextBox
    Friend WithEvents grpCH7 As GroupBox
    Friend WithEvents tBoxCh7 As TextBox
    Friend WithEvents grpCH3 As GroupBox
    Friend WithEvents tBoxCh3 As TextBox
    Friend WithEvents grpCH6 As GroupBox
    Friend WithEvents tBoxCh6 As TextBox
    Friend WithEvents grpCH2 As GroupBox
    Friend WithEvents tBoxCh2 As TextBox
    Friend WithEvents grpCH5 As GroupBox
    Friend WithEvents tBoxCh5 As TextBox
    Friend WithEvents grpCH1 As GroupBox
    Friend WithEvents tBoxCh1 As TextBox
    Friend WithEvents btnAddDescr As Button
    ''' <summary>
    ''' Group with a question label, success labels and two buttons that either go on to program a
    ''' sub-device or stop.
    ''' </summary>
    Friend WithEvents grpProgNext As GroupBox
    Friend WithEvents lblQuestionPrgNext As Label
    Friend WithEvents lblPrgSuccesful As Label
    Friend WithEvents btnAbortPrgSubDevice As Button
    Friend WithEvents btnPrgSubDevice As Button
    Friend WithEvents lblPrgSuccesful2 As Label
    Friend WithEvents Label55 As Label
    ''' <summary>
    ''' Buttons that each open another page or window.
    ''' </summary>
    Friend WithEvents btnRoutinePageEntry As Button
    Friend WithEvents settingsPageEntry As Button
    Friend WithEvents btn442TCShutterParam As Button
    Friend WithEvents btnFwUpgradePageEntry As Button
    Friend WithEvents btnThermoIotPageOptionsPageEntry As Button
    Friend WithEvents btnAvebusStatisticsPageEntry As Button
    Friend WithEvents btnDataAccesConfigEntry As Button

    ''' <summary>
    ''' All five names share the trailing As New clause, so each one is its own empty
    ''' Microsoft.VisualBasic.Collection until frmModules_Load fills it with the controls of channels 1
    ''' to 8. This Collection type indexes from 1, not 0, so a loop over its items must run from 1 to
    ''' Count.
    ''' </summary>
    Public addLColl, addHColl, chkBroadColl, chkNoFunColl, lblWarningColl As New Collection

    '
    'numCh:indica quanti moduli sono stati rilevati sul modulo master
    '
    Public numCh As Integer
    '
    'se false l'utente ha premuto CLOSE e non ha ancora premuto il pulsante PROGRAM
    '
    Public bProgRequested As Boolean
    ''' <summary>
    ''' The only Private flag among these state fields; a Boolean field starts as False until code
    ''' sets it.
    ''' </summary>
    Private bLoaded As Boolean
    ''' <summary>
    ''' An Integer field starts at 0, so 0 is the mode seen before anything assigns one.
    ''' </summary>
    Public loadMode As Integer

    ''' <summary>
    ''' Holds a reference to another form and stays Nothing until assigned; while set, it keeps that
    ''' form object reachable.
    ''' </summary>
    Public progSemplificata As frmProgSemplificata
    ''' <summary>
    ''' Starts at 0 like every Integer field here.
    ''' </summary>
    Public ABC3Ch2AppoVal As Integer

    ''' <summary>
    ''' Typed as UidGoProgram and Nothing until assigned, so calls through it need the assignment to
    ''' happen first.
    ''' </summary>
    Public goGrogramFromodulesInterface As UidGoProgram
    ''' <summary>
    ''' Starts as False until set.
    ''' </summary>
    Public programSubDevABT4R2 As Boolean
    ''' <summary>
    ''' Dim at class level declares a Private field; two separate fields let two message box forms
    ''' be held at the same time, each Nothing until assigned.
    ''' </summary>
    Dim customMessageBoxInstance As frmCustomMessageBox
    Dim customMessageBoxInstance2 As frmCustomMessageBox

    ''' <summary>
    ''' Seven saved values numbered 0 to 6, while the parameter combos are numbered 1 to 6, so the
    ''' numbering does not pair one to one with the cmbParam names; all start at 0, which cannot be
    ''' told apart from a stored value of 0.
    ''' </summary>
    Dim cmb0PrevValue As Integer
    Dim cmb1PrevValue As Integer
    Dim cmb2PrevValue As Integer
    Dim cmb3PrevValue As Integer
    Dim cmb4PrevValue As Integer
    Dim cmb5PrevValue As Integer
    Dim cmb6PrevValue As Integer
    ''' <summary>
    ''' Integer copy that starts at 0 until assigned.
    ''' </summary>
    Dim readerParam1Copy As Integer

End Class
