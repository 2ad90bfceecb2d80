' Declares the simplified-programming form's window, its dispose logic and the state each form
' instance keeps for programming over AVEbus. That state covers send and receive byte buffers,
' phase and retry counters, timeout and button flags, and lists of files, programs and errors.
' Dispose frees the component container only on explicit disposal, and the constructor builds the
' controls after every field initializer has run. All these fields are instance members, so two
' open forms share none of this state.
Imports VALLATO.frmProgSemplificata
Imports System.Threading.Thread
Imports System.ComponentModel
Imports LibScralb.ScralbFunctions
Imports LibScralb.OpenSuperv_II
Imports VALLATO.ConfigClass
Imports LibFileFirmwareMerger.FileFirmwareMerger

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProgSemplificata
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from finalization, where managed members may
            ' already be gone, so the container is touched only on an explicit Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is still disposed even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents lvwPrgSemplifReport As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlReportProgSemplif As System.Windows.Forms.Panel

    'Gestione utility
    Private myUtility As New SupportFunctionsClass

    Private progSemplifDBpnl As System.Data.DataTable
    Private progSemplifViewPan As System.Data.DataView
    'Resizing socket parameter
    Private minPosW As Point
    Private maxPosW As Point
    Private minDimW As Size
    Private maxDimW As Size

    Public MessageWaiting As Boolean
    'Parte aggiunta per la programmazione
    'Aggiunta variabile che serve a capire se arrivano un pachetto nuovo o uno concatenato
    Private nuoviFrame As Boolean = True
    Private aveBusProgramMessageReceivedByteBuf As Byte() 'Array di byte che contiene il messaggio arrivato da AVEbus
    Private aveBusProgramMessageReceivedAscii As String
    Private aveBusProgramMessageToSendByteBuf As Byte()
    Private aveBusGoProgramMessageToSendByteBuf As Byte()
    Private aveBusUIDMngmReadToSendByteBuf As Byte()
    Private uidReceivedByteFormat As Byte()
    Private uidReceivedStringFormat As String
    Private jumpFrame As Boolean
    Private jumpFrameFromPhase1_4 As Boolean
    Private jumpFrameFromPhase3 As Boolean
    Private jumpFrameFromPhase2_5 As Boolean
    Private keyPressed As Char
    Private MessageReceivedCheckErrValue As Integer
    Private faseDiProgrammazione As Integer = 0
    Private programmingStatus As Integer
    Private btnRightPressed As Boolean = False
    Private btnLeftPressed As Boolean = False
    Private btnEndPrgSemplifPressed As Boolean = False
    ''' <summary>
    ''' Chr(34) is the double-quote character, kept ready for building strings that must contain
    ''' quotes.
    ''' </summary>
    Private virgoletta As String = Chr(34)
    Private plantName As String = ""
    Private TimeOutAck As Boolean = False
    Private timeoutCounter As Integer = 0
    'Aggiunta variabile che alla fine del conteggio va in overflow. Overflow-> tempo scaduto
    Private ackTimeout As Boolean = False
    Private storedDataFromGoProgramReceivedIncorrect As Boolean
    Public uidConfActive As Boolean = False
    Public progrCompletatAttiva As Boolean = False
    Public deviceUidDiscoveryActive As Boolean = False
    Private uidConfRefused As Boolean = False
    Private autoRetry As Boolean = False
    ''' <summary>
    ''' The phase 3 and phase 2/5 retry counters are kept apart and both start at 0, while
    ''' autoRetryMaxAttemp holds the cap of 2.
    ''' </summary>
    Private autoRetryAttemptCounterPh3 As Integer = 0
    Private autoRetryAttemptCounterPh2_5 As Integer = 0
    Private autoRetryMaxAttemp As Integer = 2
    Private timerOverflow As Integer
    Private sleepTime As Integer = 100
    Private checkCounterAbil As Boolean = False

    Private singleProgFlag As Boolean = False
    Private actualMessageStruct As programStruct
    Private listDetailsIndex As Integer
    Private listDeviceDiscoveryIndex As Integer
    'Fine parte aggiunta per la programmazione
    Dim fileList As List(Of fileList) = New List(Of fileList)
    ''' <summary>
    ''' These lists are created at declaration, so each form starts with empty lists that are never
    ''' Nothing, even before the constructor body runs.
    ''' </summary>
    Dim programList As List(Of programStruct) = New List(Of programStruct)
    Dim AppoList As List(Of programStruct) = New List(Of programStruct)
    Dim errorList As List(Of errorStruct) = New List(Of errorStruct)
    Dim ofd As New OpenFileDialog

    ''' <summary>
    ''' Field initializers have already run here, so InitializeComponent can create the controls
    ''' against fully set fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
