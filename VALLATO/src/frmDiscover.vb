Option Strict On

Imports System.Threading
Imports System.Math
Imports System.Collections.Generic
Imports VALLATO.SupportClasses

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDiscover
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields attach their Handles procedures on assignment, so replacing one of these
    ''' controls moves the handlers to the new instance.
    ''' </summary>
    Friend WithEvents tipProgOffline As System.Windows.Forms.ToolTip
    Friend WithEvents mnuDialog As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstPlantDevices As System.Windows.Forms.ListView
    Friend WithEvents hdr0 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tsmRemove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents tsmStartSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrProg As System.Windows.Forms.Timer
    Friend WithEvents tsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmMoveUp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMoveDown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpScan As System.Windows.Forms.GroupBox
    Friend WithEvents rbComplete As System.Windows.Forms.RadioButton
    Friend WithEvents lblTypeE As System.Windows.Forms.Label
    Friend WithEvents lblTypeD As System.Windows.Forms.Label
    Friend WithEvents lblTypeC As System.Windows.Forms.Label
    Friend WithEvents lblTypeA As System.Windows.Forms.Label
    Friend WithEvents lblType8 As System.Windows.Forms.Label
    Friend WithEvents lblType7 As System.Windows.Forms.Label
    Friend WithEvents lblType6 As System.Windows.Forms.Label
    Friend WithEvents lblType5 As System.Windows.Forms.Label
    Friend WithEvents lblType4 As System.Windows.Forms.Label
    Friend WithEvents lblType3 As System.Windows.Forms.Label
    Friend WithEvents pnlPartial As System.Windows.Forms.Panel
    Friend WithEvents chkTipoE As System.Windows.Forms.CheckBox
    Friend WithEvents chkTipoD As System.Windows.Forms.CheckBox
    Friend WithEvents chkTipoC As System.Windows.Forms.CheckBox
    Friend WithEvents chkTipoA As System.Windows.Forms.CheckBox
    Friend WithEvents chkTipo8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTipo7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTipo6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTipo5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTipo4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTipo3 As System.Windows.Forms.CheckBox
    Friend WithEvents rbPartial As System.Windows.Forms.RadioButton
    Friend WithEvents tsmStartSearchUid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStopSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkTipoB As System.Windows.Forms.CheckBox
    Friend WithEvents lblTypeB As System.Windows.Forms.Label

    'Utility class
    Private utility As New SupportFunctionsClass

    ' Il numero dell'elemento correntemente selezionato nella annunciatrice
    Private rowIdx As Integer = -1
    Private invokedBy As String = ""

    ' per passare la descrizione di un campo
    Public sDescr(5) As String

    ' variabile per il timer della programmazione
    Private waitProg As Integer = 0
    ' buffer per la programmazione dell'eeprom
    Public sProg As String = ""
    ''' <summary>
    ''' Declared without a size, so it is Nothing until assigned and must be checked before
    ''' indexing.
    ''' </summary>
    Public sField() As String
    Public doSearchUidAbil As Boolean

    ' buffer per il timeout della programmazione
    Private timeoutProg As Integer

    ''' <summary>
    ''' Both start at -1 and keep that value until a search assigns them.
    ''' </summary>
    Private currDevice As Integer = -1 'identifica il tipo di scheda che si sta cercando (attuatore, rivelatore, sirena...)
    Private currFamily As Integer = -1 'identifica la sottofamiglia di rivelatori della famiglia selezionata

    Private Const MAX_WAIT As Integer = 20 'al funzionamento normale della lettura la condizione non deve essere mai raggiunta

    Private iDiscovered As Integer = 0 'indica il numero dei dispositivi trovati
    Private iDiscoveredUid As Integer = 0 'indica il numero dei dispositivi con UID trovati
    ''' <summary>
    ''' Dim at class level is Private, like the other fields.
    ''' </summary>
    Dim dev As String = "F" 'stringhe che indicano il tipo di ricerca selezionata completa o parziale
    Private bFull As Boolean 'indica se la ricerca è parziale

    Private searchStopFlag As Boolean = False

    ''' <summary>
    ''' Declared with upper bound 1000, so the array holds 1001 slots, indices 0 to 1000;
    ''' uidbufferForDuplicateCheckPos indexes into it.
    ''' </summary>
    Private uidBufferForDuplicateCheck(1000) As String
    Private uidbufferForDuplicateCheckPos As Integer

    Private familyWaitTimeMessage As Integer = 1500

    ''' <summary>
    ''' InitializeComponent must run first: the WithEvents controls are Nothing until it creates
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' Managed components are released only when called from Dispose(), not from the
            ' finalizer; components stays Nothing if the designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
