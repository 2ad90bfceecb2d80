' Holds the designer side of a Windows Forms window: its disposal, the control fields it wires
' with WithEvents, and the state its logic keeps while exchanging frames with a device through the
' LibScralb library. A retrieval procedure is modeled as a step counter. Its values run from idle,
' through waiting for programming data and device data, to eight waits for group data, each
' covering eight of 64 groups. Fixed-size byte arrays hold the outgoing request frames. Flags and
' counters track which response is awaited and how long the wait has lasted.
Imports GarnoBex.Library
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Threading
Imports LibScralb.ScalbLibrary
Imports LibScralb.ScalbLibrary.DALIDeviceReportedInfo
Imports LibScralb.ScalbLibrary.InterfaceType

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmABLIGHT
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is always disposed, even if releasing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so other managed objects
            ' are not touched; a form without components has a Nothing container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTextMsgbox As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblGrp As System.Windows.Forms.Label
    Friend WithEvents grpH As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnDimmerRGBWConf As System.Windows.Forms.Button
    Friend WithEvents btnGroupFadeRateConf As System.Windows.Forms.Button
    Friend WithEvents ABLIGHT_cmbDevicesList As System.Windows.Forms.ComboBox
    Friend WithEvents lstConf As System.Windows.Forms.ListBox
    Friend WithEvents btnDimmerConf As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PanelWait As System.Windows.Forms.Panel
    Friend WithEvents lblOp As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnPannelWait As System.Windows.Forms.Button
    Friend WithEvents lblOpWait As System.Windows.Forms.Label
    Friend WithEvents lblPrgsSatusPerc As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

#Region "Public variables"
    Private myUtility As New SupportFunctionsClass
    Dim bDelay As Boolean = False
    Dim bProgDataRcvd As Boolean = False
    Dim bConfDataRcvd As Boolean = False
    Dim bGroupDataRcvd As Boolean = False
    ''' <summary>
    ''' It has no initializer, so it starts False by the language default, like the flags above.
    ''' </summary>
    Dim bAddChangeAnswerRcvd As Boolean
    Dim AVEstart As Byte
    Dim AVEnumDev As Byte
    Dim grpNumb As Byte
    ''' <summary>
    ''' As a Byte it can only hold counts from 0 to 255.
    ''' </summary>
    Dim AVEnumDevFound As Byte = 0
    Dim AVEroutMode As Byte
    ''' <summary>
    ''' An upper bound of 63 gives 64 entries, indices 0 through 63, matching the 64 short addresses
    ''' DALI allows; the next array has the same size.
    ''' </summary>
    Dim AVEconfiguredDev As String() = New String(63) {}
    Dim AVEdetectedDev As String() = New String(63) {}
    Dim iRepeat As Integer = 0
    Dim sMsgFind As String() = New String(2) {}
    ''' <summary>
    ''' An upper bound of 16 gives 17 elements, indices 0 through 16.
    ''' </summary>
    Dim bGroups As String() = New String(16) {}
    ''' <summary>
    ''' An upper bound of 64 gives 65 elements, indices 0 through 64.
    ''' </summary>
    Dim vGroups As Integer() = New Integer(64) {}
    ''' <summary>
    ''' An upper bound of 8 gives nine entries; the answer array below has five.
    ''' </summary>
    Dim msgBlk As String() = New String(8) {}
    Dim addChangeAnswer As String() = New String(4) {}
    Dim answer As Integer = -1
    Public bOldABLIGHT As Boolean = False
    Dim label As String = ""
    Dim statusBtnClearCopy As Boolean
    Dim statusBtnGrpCopy As Boolean
    Dim statusBtnAddChangeCopy As Boolean
    Dim statusBtnScenesCopy As Boolean
    Dim statusBtnCommandCopy As Boolean
    ''' <summary>
    ''' Because it is Shared, one thread reference is common to every instance of this form.
    ''' </summary>
    Dim Shared timerThread As System.Threading.Thread
    Dim secondsPassed As UInteger = 0
    'Per barra di progressione
    Dim maxSecondTimer As UInteger = 500
    Dim percDiProgrammazione As UInteger = 0
    Dim externalStop As Boolean = False
    Dim btnStop As Boolean = False
#End Region

#Region "variables for LibScalb"
    ''' <summary>
    ''' Holds one of the step values declared below; its starting value 0 equals IDLE.
    ''' </summary>
    Dim ABLIGHT2_step_DALIDataRetrivalProcedure As UInteger = 0
    Dim IDLE As UInteger = 0 'DO NOTHING
    Dim ATTESA_DATI_DI_PROGRAMMAZIONE_ABIGHT2 As UInteger = 1
    Dim ATTESA_DATI_DISPOSITIVI As UInteger = 2
    ''' <summary>
    ''' Steps 3 to 10 each wait for one block of eight groups, so together the eight blocks span
    ''' groups 1 to 64.
    ''' </summary>
    Dim ATTESA_DATI_GRUPPI_1_8 As UInteger = 3
    Dim ATTESA_DATI_GRUPPI_9_16 As UInteger = 4
    Dim ATTESA_DATI_GRUPPI_17_24 As UInteger = 5
    Dim ATTESA_DATI_GRUPPI_25_32 As UInteger = 6
    Dim ATTESA_DATI_GRUPPI_33_40 As UInteger = 7
    Dim ATTESA_DATI_GRUPPI_41_48 As UInteger = 8
    Dim ATTESA_DATI_GRUPPI_49_56 As UInteger = 9
    Dim ATTESA_DATI_GRUPPI_57_64 As UInteger = 10

    ''' <summary>
    ''' The numbers are upper indices, so the frames are 9, 8, 9 and 10 bytes long in declaration
    ''' order.
    ''' </summary>
    Private ABLIGHT2_deviceProgramDataRequestFromABLIGHT2Frame(8) As Byte
    Private ABLIGHT2_DALIdataRequestFromABLIGHT2Frame(7) As Byte
    Private ABLIGHT2_DALIGroupsRequestFromABLIGHT2Frame(8) As Byte
    Private ABLIGHT2_DALIDeviceChangeAddressRequestFromABLIGHT2Frame(9) As Byte

    Private ABLIGHT2_deviceProgramDataFlagFirstEntry As Boolean = False
    Private ABLIGHT2_DALIDeviceDataResponseFlagFirstEntry As Boolean = False
    Private ABLIGHT2_DALIGroup_1_8DataResponseFlagFirstEntry As Boolean = False
    Private ABLIGHT2_DALIGroup_9_16DataResponseFlagWaiting As Boolean = False
    Private ABLIGHT2_DALIGroup_17_24_ataResponseFlagWaiting As Boolean = False
    Private ABLIGHT2_DALIGroup_25_32DataResponseFlagWaiting As Boolean = False
    Private ABLIGHT2_DALIGroup_33_40DataResponseFlagWaiting As Boolean = False
    Private ABLIGHT2_DALIGroup_41_48DataResponseFlagWaiting As Boolean = False
    Private ABLIGHT2_DALIGroup_49_56DataResponseFlagWaiting As Boolean = False
    Private ABLIGHT2_DALIGroup_57_64DataResponseFlagWaiting As Boolean = False
    'Device address change timeout
    Private DALIdimmerAdrChangeResponseFlagWaiting As Boolean = False
    ''' <summary>
    ''' Address-change waits use a separate counter and a larger limit, 300 against 40 here.
    ''' </summary>
    Private ABLIGHT2_timerOverflow As Integer = 40
    Private ABLIGHT2_timeoutCounter As UInteger = 0
    Private ABLIGHT2_timeoutCounterAdrChange As UInteger = 0
    Private timerOverflowAdrChange As UInteger = 300
    Private WaitScanFinishForStopRequestTime As UInteger = 0

    ''' <summary>
    ''' Declared without As, so it is typed Object and holds a boxed False.
    ''' </summary>
    Private procedureStarted = False

#End Region

End Class
