' Partial Windows Forms class that holds the state of a thermostat options page: one DataTable per
' setting, three fixed-size byte buffers for the command, data-request and date-time frames, two
' Boolean flags for an awaited acknowledgement or data response, and a pair of counters for timing
' out. The designer-generated part supplies the container disposal and the labels, combo boxes and
' panels that are exposed with events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmThermoIotOptionsPage
    Inherits System.Windows.Forms.Form

#Region " ====================== Declarations ====================== "

    ''' <summary>
    ''' Every table is created empty by its field initializer, which VB runs inside New before
    ''' InitializeComponent, so none is ever Nothing.
    ''' </summary>
    Private tbThermoIotOptionsPageWinterSummerTime As New DataTable
    Private tbThermoIotOptionsPageDateTimeSettingMode As New DataTable
    Private tbThermoIotOptionsPageUTC As New DataTable

    Private tbThermoIotOptionsPageTempUnit As New DataTable
    Private tbThermoIotOptionsPageSensTempType As New DataTable
    Private tbThermoIotOptionsPageWintAwayTemp As New DataTable
    Private tbThermoIotOptionsPageSummerAwayTemp As New DataTable
    Private tbThermoIotOptionsPageTimeDisplayLedStandBy As New DataTable
    Private tbThermoIotOptionsPageTimerManualTempMode As New DataTable

    Private tbThermoIotOptionsPageLocalLanguage As New DataTable
    Private tbThermoIotOptionsPageSyncroEnable As New DataTable
    Private tbThermoIotOptionsPageRidLum As New DataTable
    Private tbThermoIotOptionsPageLedOff As New DataTable

    Private tbThermoIotOptionsPageSetDay As New DataTable
    Private tbThermoIotOptionsPageSetMonth As New DataTable
    Private tbThermoIotOptionsPageSetYear As New DataTable
    Private tbThermoIotOptionsPageSetHour As New DataTable
    Private tbThermoIotOptionsPageSetMinute As New DataTable
    Private tbThermoIotOptionsPageSetSecond As New DataTable

    '________________________________________________________________________________
    '								DECLARATIONS
    '________________________________________________________________________________
    Private tbThermoUmidityControAbil As New DataTable

    Private tbDeumidityActuatorAddress As New DataTable
    Private tbDeumidityActuatorType As New DataTable
    Private tbVentActuatorAddress As New DataTable
    Private tbVentActuatorDelay As New DataTable

    Private tbWinterTempInterval As New DataTable
    Private tbSummerTempInterval As New DataTable

    Private tbThermoHotelControAbil As New DataTable
    Private tbThermoHotelLocalVariation As New DataTable

    ''' <summary>
    ''' VB array bounds are upper indexes, so these buffers hold 23, 14 and 15 bytes (indexes 0 to
    ''' 22, 0 to 13 and 0 to 14).
    ''' </summary>
    Private thermoIotOptionsPageCommandFrame(22) As Byte  'command
    Private thermoIotOptionsPageDataRequestFrame(13) As Byte 'data request
    Private thermoIotOptionsPageDateTimeSet(14) As Byte      'date time setting

    ''' <summary>
    ''' Both flags start False.
    ''' </summary>
    Private thermoIotOptionsPageAckWaitingFlag As Boolean = False 'flag
    Private thermoIotOptionsPageDataResponseWaitingFlag As Boolean = False 'flag

    ''' <summary>
    ''' The limit starts at 40, and timeoutCounter starts at the Integer default of 0.
    ''' </summary>
    Private timerOverflow As Integer = 40
    Private timeoutCounter As Integer

#End Region

    ''' <summary>
    ''' All field initializers have already run when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' Managed components are released only on an explicit Dispose, not on finalization,
            ' and only when the designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of the class attach handlers to these controls with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents lblVentActuatorAddress As Label
    Friend WithEvents cmbVentActuatorAddress As ComboBox
    Friend WithEvents pnlTermoProfile As Panel
    Friend WithEvents lblSummerTempInterval As Label
    Friend WithEvents cmbSummerTempInterval As ComboBox
    Friend WithEvents lblWinterTempInterval As Label
    Friend WithEvents lblThermoProfile As Label
    Friend WithEvents cmbWinterTempInterval As ComboBox
    Friend WithEvents pnlTermoHotel As Panel
    Friend WithEvents lblThermoHotelLocalVariation As Label
    Friend WithEvents cmbThermoHotelLocalVariation As ComboBox
    Friend WithEvents lblThermoHotelControAbil As Label
    Friend WithEvents lblThermoHotelMode As Label
    Friend WithEvents cmbThermoHotelControAbil As ComboBox
End Class
