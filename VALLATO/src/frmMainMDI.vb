' Declares the shared state of the main MDI window: its menu items, device-type and message-error
' constants, serial receive fields, database tables and views, and a remembered position for each
' child window. The class is Partial, so the methods that use these members are in other parts of
' frmMainMDI. Most fields are Public, so any code holding a reference to this form can read or
' change them. Because every field is instance-level, except one Shared counter, each frmMainMDI
' object keeps its own copy of this state.
Imports System.Threading
Imports LibScralb.ScralbReader
Imports System.Xml.XPath

Imports WebSocketSharp
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports SharedClasses.Utility
Imports VALLATO.AveBusDataSetTableAdapters
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports VALLATO.ClsRoutine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as Nothing, like every reference field here, until it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers in any part of this partial class bind to these items
    ''' through Handles clauses. Assigning a new object to one of these fields moves those handlers
    ''' to the new item.
    ''' </summary>
    Friend WithEvents RapportiMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DispositiviProgrammatiMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessaggiIntercettatiMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RiassuntivoImpiantoMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FunzioniAvanzateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrameCircolantiMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompositoreFrameMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SequenziatoreFrameMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerificaAttuatoriMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Art53ABECOMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Art53ABAN02Mnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Art44xABIRMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Art53ABLIGHTMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GestioneGruppi53ABDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListaImpiantoMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammazioneSemplificataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AiutoMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpInLineaMnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu As System.Windows.Forms.MenuStrip
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents AveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessaggiIntercettati As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IotMeshConfiguratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsrCercaDispositivi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbxSearchDevice As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ConsoleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AveToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GestioneAlberghieraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GestioneCartaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CardWizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label

#Region "Uabc Codes"

    ''' <summary>
    ''' Integer device-type codes. Every value in this region is distinct, so a Select Case over
    ''' them has no overlapping branches. Several codes exceed 32767, so they do not fit a signed
    ''' 16-bit field.
    ''' </summary>
    Public Const UABC_ABAN02 As Integer = 28
    Public Const UABC_44xABTM03B As Integer = 33
    Public Const UABC_44xABRTM_PV As Integer = 34
    Public Const UABC_ABRTM_PV As Integer = 35


    Public Const UABC_53ABRTM_PV As Integer = 32
    Public Const UABC_442ABT4R2_4TX As Integer = 32786
    Public Const UABC_442ABT4R2_4TXV1 As Integer = 33810
    Public Const UABC_53ABDIM As Integer = 39
    Public Const UABC_53ABECO As Integer = 32780
    Public Const UABC_442ABTC6 As Integer = 32783
    Public Const UABC_44_ABT6S As Integer = 32787
    Public Const UABC_444ABT2XXV1 As Integer = 33812


    Public Const UABC_53ABRTM As Integer = 32782

    Public Const UABC_45_ABDI As Integer = 6
    Public Const UABC_44_ABDI As Integer = 18
    Public Const UABC_44_ABDI_V1 As Integer = 1042
    Public Const UABC_442ABTC_LE As Integer = 43
    Public Const UABC_44XAB_LE As Integer = 42
    Public Const UABC_44XAB_LI As Integer = 44
    Public Const UABC_44ABIN06 As Integer = 32789
    Public Const UABC_442ABT4R2_1SV1 As Integer = 1061
    Public Const UABC_442ABT4R2_2RV1 As Integer = 1060
    Public Const UABC_44074W As Integer = 46
    Public Const UABC_442002W As Integer = 47
    Public Const UABC_442053STW As Integer = 48


    Public Const UABC_442ABTC6V1 As Integer = 33807
    Public Const UABC_44_ABT6SV1 As Integer = 33811
    Public Const UABC_44_ABT21V1 As Integer = 33809
    Public Const UABC_44_ABT4V1 As Integer = 33808

    ''' <summary>
    ''' This sits among the device codes but is not one of them, and nothing shown here fixes its
    ''' unit.
    ''' </summary>
    Public Const MAX_PROG_WAIT As Integer = 5000

    'MIRR
    Public Const UABC_ABR8_LUCI As Integer = 40
    Public Const UABC_ABR8_TAP As Integer = 41
    Public Const UABC_442ABTC1V1 As Integer = 33803
    Public Const UABC_44xABTMSO As Integer = 49

    Public Const UABC_ABRTM_FC_V1 As Integer = 1055

    Public Const UABC_53ABDIM_V1 As Integer = 1063
    Public Const UABC_53ECO11W As Integer = 51

    Public Const UABC_442TCW3MODULI As Integer = 53
    Public Const UABC_442TCW2MODULI As Integer = 54
    Public Const UABC_ABRTM_PV_V2 As Integer = 2083
    Public Const UABC_53ABRTM_PV_V2 As Integer = 1056

    Public Const UABC_44xABTMSO_V2 As Integer = 50
    Public Const UABC_53ECOR16A_W As Integer = 57
    Public Const UABC_THERMO_IOT As Integer = 58
    Public Const UABC_44xABTM03C As Integer = 59
    Public Const UABC_THERMO_AVEBUS_IOT_LIKE As Integer = 61
    Public Const UABC_44XABR1S As Integer = 63
    Public Const UABC_53ABR1S As Integer = 62
    Public Const UABC_DIMMER_IOT As Integer = 60

    Public Const UABC_53ABM3S_MONO As Integer = 66
    Public Const UABC_53ABM3S_TRI As Integer = 67
    Public Const UABC_53ABC3S_MONO As Integer = 64
    Public Const UABC_53ABC3S_TRIFASE As Integer = 65
    Public Const UABC_53ABRTM_AFC As Integer = 69


    ''' <summary>
    ''' These two are declared without As Integer, unlike their neighbours, so their type follows
    ''' the project's Option settings instead of being stated.
    ''' </summary>
    Public Const UABC_44XABRT01V1 = 1041
    Public Const UABC_ABIN02V3 = 33801

    Public Const UABC_ABTAV2 As Integer = 1043
    'NewGen1.0.58
    Public Const UABC_44xABRTM_PV_V2 As Integer = 1058
    'NewGen1.0.65
    Public Const UABC_ABLIGHT2 As Integer = 68
#End Region
    'M2.6
    Public Const PARAMETERS_FRAME As String = "68"

    ''' <summary>
    ''' These are Public Integer indices that start at zero. Any part of the program can move them,
    ''' so the code that writes them and the code that reads them must agree on when each one
    ''' advances.
    ''' </summary>
    Public idxPtrIN As Integer
    Public idxPtrOUT As Integer
    Public idxPtrErrIN As Integer
    Public idxPtrErrOUT As Integer

    ''' <summary>
    ''' Both flags start False and stay False until some method sets them.
    ''' </summary>
    Public bSerialCrash As Boolean
    Public bPortOpened As Boolean
    Public sDBVersion As String
    'NewGen1.0.58
    Public sManagedDevices As String

    ''' <summary>
    ''' Dim at class level makes these four fields Private, so only code in the frmMainMDI parts can
    ''' change them, unlike the Public fields around them.
    ''' </summary>
    Dim drvPointer As Integer
    Dim crcPointer As Integer
    Dim calcCRC As Integer
    Dim rcvdCRC As Integer
    ''' <summary>
    ''' This is Nothing until a port stream is assigned, so code reading from it before a port is
    ''' opened has nothing to read.
    ''' </summary>
    Public openedPortStream As IO.Stream

    ''' <summary>
    ''' These are Private and zero until a mouse handler in this class stores a position.
    ''' </summary>
    Private MouseDownX As Integer 'M2.7
    Private MouseDownY As Integer 'M2.7

    Public myPwd As String
    ''' <summary>
    ''' These three flags are independent Booleans that start False, so more than one of them can be
    ''' True at the same time.
    ''' </summary>
    Public searchActiveFromAdvancedFunctions As Boolean
    Public searchActiveFromSingleDevice As Boolean
    Public flagSingleUidProgrForVerginDevices As Boolean
    'M2.5


    Public Const MSG_NO_ERR As Integer = 0
    ''' <summary>
    ''' Error codes run from 0 to 3 and then jump to 9. The values 4 to 8 have no name here, so a
    ''' result in that range matches none of these constants.
    ''' </summary>
    Public Const MSG_ERR_CRC As Integer = 1
    Public Const MSG_ERR_TYPE As Integer = 2
    Public Const MSG_ERR_LEN As Integer = 3
    Public Const MSG_ERR_OTHER As Integer = 9

    Public bSaveMsg As Boolean
    Public iLanguage As Integer 'M2.6.4
    Public bWaitRx As Boolean
    Public bEndTmrColl As Boolean
    ''' <summary>
    ''' These are three separate fields of the same type, so filling one does not change the other
    ''' two.
    ''' </summary>
    Public AveMsg As StructAveMsg
    Public AvePrgMsg As StructAveMsg 'IO r001
    Public AveAnswerPrgMsg As StructAveMsg 'IO r001

    Public mydbTipo As DataTable
    ''' <summary>
    ''' Dim makes these three views Private, while myView below is Public. Other forms can therefore
    ''' reach only myView.
    ''' </summary>
    Dim myViewM As DataView
    Dim myViewS As DataView 'M2.6.1
    Dim myViewD As DataView 'M2.7

    Public myView As DataView 'M2.7
    Public myPort As String
    Public portErr As Boolean 'M2.5
    Public bCollision As Boolean


    Public bNewRcvd As Boolean

    ''' <summary>
    ''' This is zero when the form is created and changes only when other code updates it.
    ''' </summary>
    Public childCount As Integer

    ''' <summary>
    ''' These child-form references are Nothing until they are assigned, so code using them must
    ''' check for that before calling members on them.
    ''' </summary>
    Public details As frmDetails
    Public advancedFunctions As frmAdvancedFunctions
    Public progGuidata As frmProgGuidata
    Public progSemplificata As frmProgSemplificata
    Public uidModifyOp As UidModify
    Public SerialString As String

#Region "Window Position Saving"

    ''' <summary>
    ''' Each Point defaults to (0, 0) until a location is stored in it, with one field kept for each
    ''' kind of child window.
    ''' </summary>
    Public serpos As Point
    Public modpos As Point
    Public detpos As Point
    Public prgpos As Point
    Public msgpos As Point
    Public cmdpos As Point
    Public advpos As Point
    Public abtpos As Point
    Public rptpos As Point
    Public logpos As Point
    Public anapos As Point
    Public ecopos As Point
    Public prgoffpos As Point
    Public outpos As Point
    Public rempos As Point
    Public litpos As Point
    Public seqpos As Point
    Public dispos As Point
    Public dimpos As Point
    Public passwordPos As Point
    Public iotNetPos As Point
    Public progGuidataPos As Point
    Public progSemplificataPos As Point
    Public routinePos As Point
    Public iotEconomizzerPos As Point
    Public iotTouchShutterPos As Point
    Public myMessageBoxPos As Point
    Public fwUpgradetPos As Point
    Public thermoIotOptionPagePos As Point
    Public fwUpgradeIotLikePos As Point
    Public readerOptionPagePos As Point
    Public avebusStatisticsPagePos As Point
    Public dataAccessConfPagePos As Point
    Public gestionecardPos As Point
    Public cardWizardPos As Point
    ''' <summary>
    ''' Unlike the Point fields above, this holds a Size and is Private to the frmMainMDI parts.
    ''' </summary>
    Private meDimension As Drawing.Size
#End Region

    ''' <summary>
    ''' myDBf and myDBp are Public, but myDBpnl is Private, so only this class can replace the panel
    ''' table.
    ''' </summary>
    Public myDBf As DataTable
    Public myDBp As DataTable
    Private myDBpnl As DataTable

    ''' <summary>
    ''' Eight general views are followed by a 6 by 8 grid of viewP fields, 48 in all. There is one
    ''' separate DataView field for each pair of digits in the name, and each is Nothing until
    ''' assigned.
    ''' </summary>
    Private myView1 As DataView
    Private myView2 As DataView
    Private myView3 As DataView
    Private myView4 As DataView
    Private myView5 As DataView
    Private myView6 As DataView
    Private myView7 As DataView
    Private myView8 As DataView

    Private viewP1_1 As DataView
    Private viewP2_1 As DataView
    Private viewP3_1 As DataView
    Private viewP4_1 As DataView
    Private viewP5_1 As DataView
    Private viewP6_1 As DataView

    Private viewP1_2 As DataView
    Private viewP2_2 As DataView
    Private viewP3_2 As DataView
    Private viewP4_2 As DataView
    Private viewP5_2 As DataView
    Private viewP6_2 As DataView

    Private viewP1_3 As DataView
    Private viewP2_3 As DataView
    Private viewP3_3 As DataView
    Private viewP4_3 As DataView
    Private viewP5_3 As DataView
    Private viewP6_3 As DataView

    Private viewP1_4 As DataView
    Private viewP2_4 As DataView
    Private viewP3_4 As DataView
    Private viewP4_4 As DataView
    Private viewP5_4 As DataView
    Private viewP6_4 As DataView

    Private viewP1_5 As DataView
    Private viewP2_5 As DataView
    Private viewP3_5 As DataView
    Private viewP4_5 As DataView
    Private viewP5_5 As DataView
    Private viewP6_5 As DataView

    Private viewP1_6 As DataView
    Private viewP2_6 As DataView
    Private viewP3_6 As DataView
    Private viewP4_6 As DataView
    Private viewP5_6 As DataView
    Private viewP6_6 As DataView

    Private viewP1_7 As DataView
    Private viewP2_7 As DataView
    Private viewP3_7 As DataView
    Private viewP4_7 As DataView
    Private viewP5_7 As DataView
    Private viewP6_7 As DataView

    Private viewP1_8 As DataView
    Private viewP2_8 As DataView
    Private viewP3_8 As DataView
    Private viewP4_8 As DataView
    Private viewP5_8 As DataView
    Private viewP6_8 As DataView

    Private myRow As DataRowView

    ''' <summary>
    ''' This is a two-dimensional String array declared with no bounds, so it is Nothing until it is
    ''' allocated or assigned. Indexing it before then throws NullReferenceException.
    ''' </summary>
    Public sLingua(,) As String

    Public iSaveType As Integer
    'NewGen

    Public LoggedAveUser As Boolean
    ''' <summary>
    ''' These two Booleans are separate fields and start False, so neither one being set says
    ''' anything about the other.
    ''' </summary>
    Public LoggedAlblUser As Boolean

    Public programmingOpenFromField As Boolean

    'NewGen1.0.60
    Public Const SW_HIDE As Integer = 0
    ''' <summary>
    ''' SW_HIDE and SW_SHOW equal the Win32 ShowWindow command values 0 and 1. They are meant to be
    ''' passed with a window handle such as hWndConsole below.
    ''' </summary>
    Public Const SW_SHOW As Integer = 1

    ''' <summary>
    ''' This starts as IntPtr.Zero, the null handle, until a handle is stored in it.
    ''' </summary>
    Public hWndConsole As IntPtr

    ''' <summary>
    ''' Delegato istanza che definisce il tipo di messaggio passato
    ''' </summary>
    Public myDelegate As Delegato
    ''' <summary>
    ''' Shared gives all frmMainMDI instances one counter between them instead of one per form. It
    ''' starts at zero.
    ''' </summary>
    Public Shared pendingBRALANOR232Calls As Integer
End Class
