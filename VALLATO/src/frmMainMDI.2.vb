' Holds the state shared by the main MDI window: byte buffers for received bus and TCP data,
' Visual Basic Collections, mode and status flags, device identifier strings, one instance of each
' secondary form, and lists of four-character hexadecimal device codes grouped by feature. All of
' these are instance fields, so they are built when frmMainMDI is constructed, before the
' constructor body calls InitializeComponent. Most are Public, so other forms can read and change
' them through the main form instance. The Dispose override releases the designer component
' container and then defers to the base form.
Imports System.IO
Imports System.IO.Ports
Imports VALLATO.DeclDB
Imports System.Data.SqlClient

Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

    Public rxMessage(50, 35) As Byte
    ''' <summary>
    ''' VB array bounds are inclusive, so this buffer and rxMessage each hold 51 rows by 36 bytes,
    ''' with indexes 0 to 50 and 0 to 35.
    ''' </summary>
    Public rxErrMessage(50, 35) As Byte

    Public myMsgBx1 As New msgBx

    ''' <summary>
    ''' These Collections start empty. A Visual Basic Collection is one-based and can store items
    ''' under string keys, unlike a zero-based List.
    ''' </summary>
    Public dimGroups As New Collection

    Public comboParams As New Collection
    Public comboFunzioni As New Collection

    Public dViewParams As New Collection
    Public dViewFunz As New Collection

    Public comboAddH As New Collection

    Public comboAddL As New Collection

    Public checkBroad As New Collection

    Public checkNoFunz As New Collection

    Public AB_ECOadd As New Collection
    Public AB_ECOpwr As New Collection

    Public busMode As Integer = 1 ' modalita di funzionamento: 1= Bus AveBus, 2=bus DALI

    Public bRefreshLabel3 As Boolean = True  ' abilita visualizzazione canali errati su form programmazione
    Public sLastMsg As String = ""
    Public bDriverStart As Boolean = False

    Dim IsFormBeingDragged As Boolean = False

    'abilitazione parziale di avebus
    Public TCPread(5000) As Byte
    ''' <summary>
    ''' TCPread above is declared with bound 5000, so it holds 5001 bytes, indexes 0 to 5000.
    ''' </summary>
    Public connectType As Byte = 0 'direct
    Public sPackGlobale As String = ""
    ''' <summary>
    ''' Declared without As, so this field is typed Object and holds a boxed Integer 0; arithmetic
    ''' on it is late-bound.
    ''' </summary>
    Public iTCPmsgCount = 0

    Private askForDummyProgram As Integer = 0

    Private bDiscoverPlant As Boolean = False

    'userIdDevice new management
    Public actualDeviceUid As String = "----"
    ''' <summary>
    ''' Each UID field starts at "----", which contains no hexadecimal digit and so matches no entry
    ''' of the code lists below.
    ''' </summary>
    Public newDeviceUid As String = "----"
    Public newUidForVirgin As String = "----"
    Public actUidInfoDeviceUidFromField As String = "----"
    Public actUidInfoCodAVEBusHexFromField As String = "----"
    ''' <summary>
    ''' Unlike the other UID fields, this one starts as a single dash.
    ''' </summary>
    Public actUidInfoSubIdxvalueFromField As String = "-"

    Public readerOldValuePar4 As Integer = 0
    Public readerOldValuePar5 As Integer = 0
    Public readerOldValuePar6 As Integer = 0

    Public readerdataFromField As Boolean = False

    Private sleepTime As Integer = 10 '10 value ok
    Private numMinimo As Integer = 0
    Private waitMs As Integer = 21
    Dim abirtAbil As Boolean = False
    Private openFromPanel As Boolean = False

    ''' <summary>
    ''' Bound 8 gives nine StructLogMsg elements, indexes 0 to 8, each holding the structure's
    ''' default value until assigned.
    ''' </summary>
    Public ProgLog(8) As StructLogMsg

#Region "forms"
    ''' <summary>
    ''' Each field keeps one form instance created as the main form is constructed, so building the
    ''' main form also constructs every one of these forms.
    ''' </summary>
    Public modules As New frmModules
    Public serial As New frmSerial
    Public messages As New frmMessages
    Public commands As New frmCommands
    Public economizer As New frmEconomizer
    Public discover As New frmDiscover
    Public about As New frmAbout
    Public myReport As New frmReport
    Public sequencer As New frmSequencer
    Public logmanage As New frmGestioneLog
    Public progOffline As New frmProgOffline
    Public remote As New frmRemote
    Public lights As New frmABLIGHT
    Public analog As New frmABAN02
    Public testOut As New frmTestOut
    Public scenesDALI As New frmDALIscenes
    Public password As New FrmPassword
    Public DALIdimmerRGBW As New frmDALIdimmerRGBW
    Public DALIfadeRate As New frmDALIfadeRate
    Public ABDIMgroups As New frmNewDimmer
    Public DeviceImageTable As New frmABT4R2
    Public iotNet As New frmIotDevManager
    Public routine As New frmRoutine
    Public Ab001rplLoads As New frmAB001RPL
    Public Ab001rplDebug As New frmAB001RPL_meas
#End Region
    Public myUtils As New SupportFunctionsClass
    Public iotEconomizer As New frm53ECO11W
    Public iotTouchShutter As New frm442TCW
    Public fwUpgrade As New frmFwUpgrade
    Public thermoIotOptionsPage As New frmThermoIotOptionsPage
    Public aveTools As New frmAveTools
    Public fwUpgradeIotLike As New frmFwUpgradeIotlikeVersion
    Public readerOptionsPage As New frmReaderOptionsPage
    Public avebusStatisticsPage As New frmAvebusStatisticsPage
    Public dataAccessConfPage As New frmDataAcccesConf
    Public gestioneCard As New frmGestioneCard
    Public cardWizard As New frmCardWizard
    Public scralbManager As New USBReaderInterface
    Public DALIDimmerConf As New frmDALIdimmerConfiguration
    Public bMsgStart As Boolean = False
    Public bLoadedDB As Boolean = False
    Public bNoUpdateButtonMsg As Boolean = False
    Public dontSubscribeUIDFlag As Boolean = False
    ''' <summary>
    ''' Typed Object, so it holds a boxed False rather than a Boolean, and comparisons on it are
    ''' late-bound.
    ''' </summary>
    Public bConsoleVisible As Object = False
    ''' <summary>
    ''' Holds 55 entries but only 53 distinct codes, because "0823" and "0042" each appear twice;
    ''' List(Of String) accepts repeats. String equality is case-sensitive, so "080b" would not
    ''' match "080B".
    ''' </summary>
    Public uidDeviceUabcCodes As List(Of String) = New List(Of String)(New String() _
                                   {"0045", _
                                    "0415", _
                                    "0823", _
                                    "0438", _
                                    "0042", _
                                    "0038", _
                                    "0037", _
                                    "0035", _
                                    "0036", _
                                    "080B", _
                                    "0033", _
                                    "8414", _
                                    "8015", _
                                    "8412", _
                                    "0424", _
                                    "0425", _
                                    "002E", _
                                    "002F", _
                                    "0030", _
                                    "840F", _
                                    "8413", _
                                    "8410", _
                                    "8411", _
                                    "0028", _
                                    "0029", _
                                    "840B", _
                                    "0031", _
                                    "041F", _
                                    "0423", _
                                    "0427", _
                                    "0800", _
                                    "0823", _
                                    "0420", _
                                    "0032", _
                                    "8408", _
                                    "0039", _
                                    "003A", _
                                    "003B", _
                                    "002A", _
                                    "002B", _
                                    "002C", _
                                    "003D", _
                                    "003E", _
                                    "003F", _
                                    "0040", _
                                    "0042", _
                                    "0043", _
                                    "0411", _
                                    "8409", _
                                    "0413", _
                                    "0041", _
                                    "0422", _
                                    "0044", _
                                    "0412", _
                                    "0414"})
    ''' <summary>
    ''' Both entries, "0028" and "0029", also appear in uidDeviceUabcCodes.
    ''' </summary>
    Public subIdxDeviceUabcCodes As List(Of String) = New List(Of String)(New String() _
                                  {"0028", _
                                   "0029"})
    ''' <summary>
    ''' Contains "003C", which is not in uidDeviceUabcCodes, so the code lists are not all subsets
    ''' of that list.
    ''' </summary>
    Public routineDeviceUabcCodes As List(Of String) = New List(Of String)(New String() _
                                 {"0035", _
                                  "0036", _
                                  "002E", _
                                  "002F", _
                                  "0030", _
                                  "0039", _
                                  "003C"})
    ''' <summary>
    ''' Shares "002E", "002F", "0030", "0035", "0036", "0039" and "003C" with routineDeviceUabcCodes
    ''' and adds "0033" and "003A".
    ''' </summary>
    Public iotDeviceUabcCodes As List(Of String) = New List(Of String)(New String() _
                               {"002E", _
                                "002F", _
                                "0030", _
                                "0033", _
                                "0035", _
                                "0036", _
                                "0039", _
                                "003A", _
                                "003C"})
    ''' <summary>
    ''' Includes "0026", which appears in no other list in this class; the other five codes are also
    ''' in uidDeviceUabcCodes.
    ''' </summary>
    Public fwUpgradableDeviceUabcCodesOldMode As List(Of String) = New List(Of String)(New String() _
                                                {"0026", _
                                                 "002A", _
                                                 "002B", _
                                                 "002C", _
                                                 "003B", _
                                                 "0044"})

    ''' <summary>
    ''' No code in this list appears in fwUpgradableDeviceUabcCodesOldMode or
    ''' fwUpgradableDeviceUabcCodesIotLike, so a code falls in at most one of the three firmware
    ''' lists.
    ''' </summary>
    Public fwUpgradableDeviceUabcCodesPEL As List(Of String) = New List(Of String)(New String() _
                                           {"0045", _
                                            "003F", _
                                            "003E", _
                                            "0042", _
                                            "0043", _
                                            "0040", _
                                            "0041"})

    ''' <summary>
    ''' Equals fwUpgradableDeviceUabcCodesOldMode without "0026" and "003B".
    ''' </summary>
    Public avebusStatisticsDeviceUabcCodes As List(Of String) = New List(Of String)(New String() _
                                         {"002A", _
                                          "002B", _
                                          "002C", _
                                          "0044"})
    ''' <summary>
    ''' A single-entry list, so a membership test against it is the same as comparing with "003D".
    ''' </summary>
    Public fwUpgradableDeviceUabcCodesIotLike As List(Of String) = New List(Of String)(New String() _
                                                 {"003D"})

    ''' <summary>
    ''' The field initializers above have already run by the time InitializeComponent builds the
    ''' designer controls, so those controls can rely on these fields existing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Metodo Dispose sovrascrive il metodo per la pulitura dell'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, as during finalization, the component container is skipped,
        ' because the managed objects it holds may already have been collected.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whatever the value of disposing, so the base form always releases its own window
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
