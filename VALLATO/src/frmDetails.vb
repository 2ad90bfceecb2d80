' Declares the designer-managed Windows Forms class that shows and edits the details of a device.
' It holds several hundred WinForms controls, a typed data set with one table adapter and three
' binding sources, and the plain fields that carry state from one event to the next. The controls
' are grouped under group boxes and panels whose names follow device codes. The state falls into a
' few kinds: arrays describing an LED grid and selector parameters, Integer selector settings for
' two thermostat families, DataTables for per-button and per-routine choices, and per-channel
' Integer holders for two device families. No field has an initializer, so each starts as Nothing,
' 0 or False until other code assigns it.
Imports System.IO ' Gestione della console per le stampe su file
Imports System.Drawing.Color
Imports System.Resources
Imports VALLATO.PasswordForm

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing until a container is created for it. Non-visual components added to this
    ''' container can then be disposed together by disposing the container once, which keeps them
    ''' apart from the visual control fields below.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' VB compiles each Friend WithEvents field into a property. Assigning a new instance detaches
    ''' any Handles-clause handlers from the old control and attaches them to the new one. Friend
    ''' access lets any code in the same assembly reach the control directly.
    ''' </summary>
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pboxImage As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblTipoDesc As System.Windows.Forms.Label
    Friend WithEvents lblUABC As System.Windows.Forms.Label
    Friend WithEvents lblTypeVal As System.Windows.Forms.Label
    Friend WithEvents lblCanali As System.Windows.Forms.Label
    Friend WithEvents lblParametri As System.Windows.Forms.Label
    Friend WithEvents lblFunzioni As System.Windows.Forms.Label
    ''' <summary>
    ''' One ToolTip component serves any number of controls. Each control's tip text is registered
    ''' on this single instance with SetToolTip; it is not stored on the control itself.
    ''' </summary>
    Friend WithEvents dettagliToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblDispositivo As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' ImageList images are looked up by integer index or by string key. Reordering or removing
    ''' images changes what an index-based lookup returns, and an index past Images.Count - 1 throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents imgLED As System.Windows.Forms.ImageList
    ''' <summary>
    ''' A GroupBox is only a container, but hiding or disabling it also hides or disables every
    ''' child control inside it, whatever the children's own Visible and Enabled values are.
    ''' </summary>
    Friend WithEvents grp53ABAN02 As System.Windows.Forms.GroupBox
    Friend WithEvents lbltM As System.Windows.Forms.Label
    Friend WithEvents lblvalM As System.Windows.Forms.Label
    ''' <summary>
    ''' TrackBar.Value is an Integer that must lie between Minimum and Maximum. Assigning a number
    ''' outside that range throws ArgumentOutOfRangeException, so a value taken from stored device
    ''' data has to fit the range before it is assigned here or to any other track bar on the form.
    ''' </summary>
    Friend WithEvents tbtM As System.Windows.Forms.TrackBar
    Friend WithEvents lbltL As System.Windows.Forms.Label
    Friend WithEvents lblvalL As System.Windows.Forms.Label
    Friend WithEvents tbtL As System.Windows.Forms.TrackBar
    Friend WithEvents lbltH0 As System.Windows.Forms.Label
    Friend WithEvents lblvalH0 As System.Windows.Forms.Label
    Friend WithEvents tbtH0 As System.Windows.Forms.TrackBar
    Friend WithEvents lbltH As System.Windows.Forms.Label
    Friend WithEvents lblvalH As System.Windows.Forms.Label
    Friend WithEvents tbtH As System.Windows.Forms.TrackBar
    Friend WithEvents lbltL0 As System.Windows.Forms.Label
    Friend WithEvents lblvalL0 As System.Windows.Forms.Label
    Friend WithEvents tbtL0 As System.Windows.Forms.TrackBar
    Friend WithEvents lblHyst As System.Windows.Forms.Label
    Friend WithEvents lblvalHyst As System.Windows.Forms.Label
    Friend WithEvents tbHyst As System.Windows.Forms.TrackBar
    Friend WithEvents lblSoglie As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting SelectedIndex to -1 clears the selection. Any other index outside 0 to Items.Count -
    ''' 1 throws ArgumentOutOfRangeException, so an index derived from stored data has to be checked
    ''' against the item count first.
    ''' </summary>
    Friend WithEvents cmbDevice As System.Windows.Forms.ComboBox
    Friend WithEvents lblDevice As System.Windows.Forms.Label
    Friend WithEvents cmbH As System.Windows.Forms.ComboBox
    Friend WithEvents lblCmdH As System.Windows.Forms.Label
    Friend WithEvents cmbL As System.Windows.Forms.ComboBox
    Friend WithEvents cmbM As System.Windows.Forms.ComboBox
    Friend WithEvents lblCmdM As System.Windows.Forms.Label
    Friend WithEvents lblCmdL As System.Windows.Forms.Label
    Friend WithEvents lblCmdAdd As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Checked from code raises CheckedChanged exactly as a user click does. A handler
    ''' cannot tell the two cases apart by itself and needs a flag set around programmatic updates
    ''' to do so.
    ''' </summary>
    Friend WithEvents chkBroad As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal bounded by Minimum and Maximum, and assigning outside those
    ''' bounds throws ArgumentOutOfRangeException. Using the value as an Integer needs an explicit
    ''' conversion when Option Strict is on. With Increment left at 1 and DecimalPlaces at 0, only
    ''' whole numbers can be entered.
    ''' </summary>
    Friend WithEvents numCmdAdd As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbModeM As System.Windows.Forms.ComboBox
    Friend WithEvents lblModeM As System.Windows.Forms.Label
    Friend WithEvents lblModalita As System.Windows.Forms.Label
    Friend WithEvents lblComandi As System.Windows.Forms.Label
    Friend WithEvents cmbModeL As System.Windows.Forms.ComboBox
    Friend WithEvents lblModeL As System.Windows.Forms.Label
    Friend WithEvents cmbModeH As System.Windows.Forms.ComboBox
    Friend WithEvents lblModeH As System.Windows.Forms.Label
    ''' <summary>
    ''' VB identifiers are case-insensitive, so this field can also be written chkH0. No other
    ''' member of the class may use that spelling.
    ''' </summary>
    Friend WithEvents chKH0 As System.Windows.Forms.CheckBox
    Friend WithEvents chkH As System.Windows.Forms.CheckBox
    Friend WithEvents chkM As System.Windows.Forms.CheckBox
    Friend WithEvents chkL As System.Windows.Forms.CheckBox
    Friend WithEvents chkL0 As System.Windows.Forms.CheckBox
    Friend WithEvents grp44XABTM03B As System.Windows.Forms.GroupBox
    Friend WithEvents numRidNot As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAntigelo As System.Windows.Forms.Label
    Friend WithEvents lblRidNot As System.Windows.Forms.Label
    Friend WithEvents numAntigelo As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblStagione As System.Windows.Forms.Label
    Friend WithEvents lblTastiera As System.Windows.Forms.Label
    Friend WithEvents pbStagione As System.Windows.Forms.PictureBox
    Friend WithEvents pbTastiera As System.Windows.Forms.PictureBox
    Friend WithEvents imgStagione As System.Windows.Forms.ImageList
    Friend WithEvents imgTastiera As System.Windows.Forms.ImageList
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblIsteresi As System.Windows.Forms.Label
    Friend WithEvents numIsteresi As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblOffset As System.Windows.Forms.Label
    Friend WithEvents numOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblDeltaVel As System.Windows.Forms.Label
    Friend WithEvents numDeltaVel As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' A PictureBox raises Click like other controls but cannot take keyboard focus. An image used
    ''' as a clickable switch therefore cannot be toggled from the keyboard alone.
    ''' </summary>
    Friend WithEvents pbFinestra As System.Windows.Forms.PictureBox
    Friend WithEvents lblFinestra As System.Windows.Forms.Label
    Friend WithEvents imgFinestra As System.Windows.Forms.ImageList
    Friend WithEvents cmbMaxVel As System.Windows.Forms.ComboBox
    Friend WithEvents lblMaxVel As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblMaxVarLocale As System.Windows.Forms.Label
    Friend WithEvents numMaxVarLocale As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbTipoTermo As System.Windows.Forms.ComboBox
    Friend WithEvents lblTipoTermo As System.Windows.Forms.Label
    Friend WithEvents pbUsaRidNot As System.Windows.Forms.PictureBox
    Friend WithEvents lblUsaRidNot As System.Windows.Forms.Label
    Friend WithEvents pbOnOff As System.Windows.Forms.PictureBox
    Friend WithEvents lblOnOff As System.Windows.Forms.Label
    Friend WithEvents imgOnOff As System.Windows.Forms.ImageList
    Friend WithEvents lblVecchioNuovo As System.Windows.Forms.Label
    Friend WithEvents pbVecchioNuovo As System.Windows.Forms.PictureBox
    Friend WithEvents lblLocaleRemoto As System.Windows.Forms.Label
    Friend WithEvents pbLocaleRemoto As System.Windows.Forms.PictureBox
    Friend WithEvents lblIRSplitEst As System.Windows.Forms.Label
    Friend WithEvents pbIRSplitEst As System.Windows.Forms.PictureBox
    Friend WithEvents lblIRSplitInv As System.Windows.Forms.Label
    Friend WithEvents pbIRSplitInv As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblConfGen As System.Windows.Forms.Label
    Friend WithEvents pnlABTC6 As System.Windows.Forms.Panel
    Friend WithEvents lblL9 As System.Windows.Forms.Label
    Friend WithEvents lblL8 As System.Windows.Forms.Label
    Friend WithEvents lblL7 As System.Windows.Forms.Label
    Friend WithEvents lblL6 As System.Windows.Forms.Label
    Friend WithEvents lblL5 As System.Windows.Forms.Label
    Friend WithEvents lblL4 As System.Windows.Forms.Label
    Friend WithEvents lblL3 As System.Windows.Forms.Label
    Friend WithEvents lblL2 As System.Windows.Forms.Label
    Friend WithEvents lblL1 As System.Windows.Forms.Label
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents pBoxL9 As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL8 As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL7 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlCenter As System.Windows.Forms.Panel
    Friend WithEvents pBoxL6 As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL5 As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL4 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents pBoxL3 As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL2 As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDefineKeys As System.Windows.Forms.Label
    Friend WithEvents grpABTC6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkConf4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkConf3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkConf2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkConf1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' RadioButtons with AutoCheck exclude each other only among siblings in the same container.
    ''' The container each radio button sits in therefore decides which choices are mutually
    ''' exclusive, and moving one into another group box changes that.
    ''' </summary>
    Friend WithEvents rbSensMax As System.Windows.Forms.RadioButton
    Friend WithEvents rbSensMed As System.Windows.Forms.RadioButton
    Friend WithEvents rbSensMin As System.Windows.Forms.RadioButton
    Friend WithEvents lblConf5 As System.Windows.Forms.Label
    Friend WithEvents lblMatrix1 As System.Windows.Forms.Label
    Friend WithEvents lblMatrix2 As System.Windows.Forms.Label
    Friend WithEvents lblColumns As System.Windows.Forms.Label
    Friend WithEvents lblChannels As System.Windows.Forms.Label
    Friend WithEvents lblConf4 As System.Windows.Forms.Label
    Friend WithEvents lblConf3 As System.Windows.Forms.Label
    Friend WithEvents lblConf2 As System.Windows.Forms.Label
    Friend WithEvents lblConf1 As System.Windows.Forms.Label
    Friend WithEvents grpABECO As System.Windows.Forms.GroupBox
    Friend WithEvents grpPwrAttuatori As System.Windows.Forms.GroupBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents numPot6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPot5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPot4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPot3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPot2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPot1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpAddAttuatori As System.Windows.Forms.GroupBox
    Friend WithEvents numAdd8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdd7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdd6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdd5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdd4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdd3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdd2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdd1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' This field has the same name as its type, so inside this class the bare name AveBusDataSet
    ''' refers to the field. The type must therefore stay written in full as VALLATO.AveBusDataSet.
    ''' </summary>
    Friend WithEvents AveBusDataSet As VALLATO.AveBusDataSet
    ''' <summary>
    ''' A typed TableAdapter fills a table of the typed data set through its Fill method and carries
    ''' its own Connection. That connection's settings decide which database supplies the rows the
    ''' form reads through this adapter.
    ''' </summary>
    Friend WithEvents cmdABAN02adapter As VALLATO.AveBusDataSetTableAdapters.cmdABAN02TableAdapter
    ''' <summary>
    ''' Each BindingSource keeps its own current position. Controls bound through the H, L and M
    ''' sources can therefore show different rows even when the three sources point at the same
    ''' table.
    ''' </summary>
    Friend WithEvents cmdABAN02bindingH As System.Windows.Forms.BindingSource
    Friend WithEvents cmdABAN02bindingL As System.Windows.Forms.BindingSource
    Friend WithEvents cmdABAN02bindingM As System.Windows.Forms.BindingSource
    Friend WithEvents grpPowerup As System.Windows.Forms.GroupBox
    Friend WithEvents rbFIX As System.Windows.Forms.RadioButton
    Friend WithEvents rbLAST As System.Windows.Forms.RadioButton
    Friend WithEvents rbMAX As System.Windows.Forms.RadioButton
    Friend WithEvents rbOFF As System.Windows.Forms.RadioButton
    Friend WithEvents lblMinReg As System.Windows.Forms.Label
    Friend WithEvents lblMinRegV As System.Windows.Forms.Label
    Friend WithEvents tbMinReg As System.Windows.Forms.TrackBar
    Friend WithEvents lblRestart As System.Windows.Forms.Label
    Friend WithEvents lblRestartV As System.Windows.Forms.Label
    Friend WithEvents tbRestart As System.Windows.Forms.TrackBar
    Friend WithEvents grpRestart As System.Windows.Forms.GroupBox
    Friend WithEvents rbONfix As System.Windows.Forms.RadioButton
    Friend WithEvents rbONlast As System.Windows.Forms.RadioButton
    Friend WithEvents lblStairslight As System.Windows.Forms.Label
    Friend WithEvents lblStairslightV As System.Windows.Forms.Label
    Friend WithEvents tbStairslight As System.Windows.Forms.TrackBar
    Friend WithEvents lblRamp As System.Windows.Forms.Label
    Friend WithEvents lblRampV As System.Windows.Forms.Label
    Friend WithEvents tbRamp As System.Windows.Forms.TrackBar
    Friend WithEvents grp53ABDIM As System.Windows.Forms.GroupBox
    Friend WithEvents cmbMasterSlave As System.Windows.Forms.ComboBox
    Friend WithEvents lblRegSpeed As System.Windows.Forms.Label
    Friend WithEvents lblRegSpeedV As System.Windows.Forms.Label
    Friend WithEvents tbRegSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents lblStairsCleaning As System.Windows.Forms.Label
    Friend WithEvents lblStairsCleaningV As System.Windows.Forms.Label
    Friend WithEvents tbStairsCleaning As System.Windows.Forms.TrackBar
    Friend WithEvents lblMasterSlave As System.Windows.Forms.Label
    Friend WithEvents lblGroupsFam As System.Windows.Forms.Label
    Friend WithEvents cmbGroupsFam As System.Windows.Forms.ComboBox
    Friend WithEvents grpFeedback As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Checking either radio button from code unchecks its AutoCheck siblings in the same
    ''' container. It also raises CheckedChanged on both the button just checked and the one just
    ''' cleared, so a handler can run twice for one change.
    ''' </summary>
    Friend WithEvents rbNoSendFB As System.Windows.Forms.RadioButton
    Friend WithEvents rbSendFB As System.Windows.Forms.RadioButton
    Friend WithEvents grp442ABT2xx As System.Windows.Forms.GroupBox
    Friend WithEvents grpColor As System.Windows.Forms.GroupBox
    Friend WithEvents rbColor48 As System.Windows.Forms.RadioButton
    Friend WithEvents rbColor32 As System.Windows.Forms.RadioButton
    Friend WithEvents rbColor16 As System.Windows.Forms.RadioButton
    Friend WithEvents rbColor00 As System.Windows.Forms.RadioButton
    Friend WithEvents grpBrightness As System.Windows.Forms.GroupBox
    Friend WithEvents rbBright2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbBright1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbBright0 As System.Windows.Forms.RadioButton
    Friend WithEvents grpABTC6_ABT6S As System.Windows.Forms.GroupBox
    Friend WithEvents lblUid As System.Windows.Forms.Label
    Friend WithEvents grp44XABXLX As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' MaxLength limits only what the user types. Assigning Text from code bypasses it, so text
    ''' placed here programmatically can be longer than the limit the user faces.
    ''' </summary>
    Friend WithEvents txbUid As System.Windows.Forms.TextBox
    Friend WithEvents txbNewUidForVirgin As System.Windows.Forms.TextBox
    Friend WithEvents lblNewUidForVirgin As System.Windows.Forms.Label
    Friend WithEvents lblSubIdx As System.Windows.Forms.Label
    ''' <summary>
    ''' Although its prefix suggests a text box, this is a NumericUpDown. Its Value is a Decimal
    ''' bounded by Minimum and Maximum, not free text.
    ''' </summary>
    Friend WithEvents txbSubIdx As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents grpShutter As System.Windows.Forms.GroupBox
    Friend WithEvents grpABIN06 As System.Windows.Forms.GroupBox
    Friend WithEvents grp44074w As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Despite the tb prefix this is a Label. The matching TrackBar is tbTolleranceTime on the next
    ''' line.
    ''' </summary>
    Friend WithEvents tbTolleranceTimeVal As System.Windows.Forms.Label
    Friend WithEvents tbTolleranceTime As System.Windows.Forms.TrackBar
    Friend WithEvents grp44074wTolleranceTime As System.Windows.Forms.GroupBox
    Friend WithEvents grp44074wSwitchOffPower As System.Windows.Forms.GroupBox
    Friend WithEvents lblSwitchOffPowerVal As System.Windows.Forms.Label
    Friend WithEvents tbSwitchOffPower As System.Windows.Forms.TrackBar
    Friend WithEvents grp4407wStatoLed As System.Windows.Forms.GroupBox
    Friend WithEvents rb4407wLumOn As System.Windows.Forms.RadioButton
    Friend WithEvents rb4407wLumOff As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The identifier contains a non-ASCII letter, which VB allows. The source file's encoding must
    ''' preserve it, or every reference to the field breaks.
    ''' </summary>
    Friend WithEvents grp4407wIntensitàLed As System.Windows.Forms.GroupBox
    Friend WithEvents rb4407wBrightMax As System.Windows.Forms.RadioButton
    Friend WithEvents rb4407wBrightMed As System.Windows.Forms.RadioButton
    Friend WithEvents rb4407wBrightMin As System.Windows.Forms.RadioButton
    Friend WithEvents grpShutterColoreLed As System.Windows.Forms.GroupBox
    Friend WithEvents shutterLumOn As System.Windows.Forms.RadioButton
    Friend WithEvents shutterLumOff As System.Windows.Forms.RadioButton
    Friend WithEvents grpShutterStatoLed As System.Windows.Forms.GroupBox
    Friend WithEvents shutterBrightMax As System.Windows.Forms.RadioButton
    Friend WithEvents shutterBrightMed As System.Windows.Forms.RadioButton
    Friend WithEvents shutterBrightMin As System.Windows.Forms.RadioButton
    Friend WithEvents grp44XABTSO As System.Windows.Forms.GroupBox
    Friend WithEvents lblSubIdxValueFromField As System.Windows.Forms.Label
    Friend WithEvents grp53Eco11W As System.Windows.Forms.GroupBox
    Friend WithEvents lblIotEcoSelfConsumptionPower As System.Windows.Forms.Label
    Friend WithEvents lblSelfConsumptionVal As System.Windows.Forms.Label
    Friend WithEvents tbIotEcoSelfConsumption As System.Windows.Forms.TrackBar
    Friend WithEvents lblIotEcoBoilerTempSetPointVal As System.Windows.Forms.Label
    Friend WithEvents lblIotEcoBoilerTempSetPoint As System.Windows.Forms.Label
    Friend WithEvents imgLED442TCW As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl442TCWSlectMessage As System.Windows.Forms.Label
    Friend WithEvents grp442TCWBtnSettings As System.Windows.Forms.GroupBox
    Friend WithEvents cmbBtn442TCWTypeVal As System.Windows.Forms.ComboBox
    Friend WithEvents lbl442TCWTypleVal As System.Windows.Forms.Label
    Friend WithEvents lbl442TCWType As System.Windows.Forms.Label
    Friend WithEvents cmbBtn442TCWType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParam6Ch1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Nine numbered labels are declared here, from L9 down to L1. Declaration order has no effect
    ''' on layout, which depends only on each control's parent, Location and Dock.
    ''' </summary>
    Friend WithEvents lblBoxL9_442TCW As System.Windows.Forms.Label
    Friend WithEvents lblBoxL8_442TCW As System.Windows.Forms.Label
    Friend WithEvents lblBoxL7_442TCW As System.Windows.Forms.Label
    Friend WithEvents lblBoxL6_442TCW As System.Windows.Forms.Label
    Friend WithEvents lblBoxL5_442TCW As System.Windows.Forms.Label
    Friend WithEvents lblBoxL4_442TCW As System.Windows.Forms.Label
    Friend WithEvents lblBoxL3_442TCW As System.Windows.Forms.Label
    Friend WithEvents lblBoxL2_442TCW As System.Windows.Forms.Label
    Friend WithEvents lblBoxL1_442TCW As System.Windows.Forms.Label
    Friend WithEvents pnl442TCWDisplayRightRow As System.Windows.Forms.Panel
    Friend WithEvents pBoxL9_442TCW As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL8_442TCW As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL7_442TCW As System.Windows.Forms.PictureBox
    Friend WithEvents pnl442TCWDisplayCenterRow As System.Windows.Forms.Panel
    Friend WithEvents pBoxL6_442TCW As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL5_442TCW As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL4_442TCW As System.Windows.Forms.PictureBox
    Friend WithEvents pnl442TCWDisplayLeftRow As System.Windows.Forms.Panel
    Friend WithEvents pBoxL3_442TCW As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL2_442TCW As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxL1_442TCW As System.Windows.Forms.PictureBox
    Friend WithEvents grp442TCW As System.Windows.Forms.GroupBox
    Friend WithEvents lblErrConfLine1442TCW As System.Windows.Forms.Label
    Friend WithEvents lblErrConfLine2442TCW As System.Windows.Forms.Label
    Friend WithEvents lblFwVal As System.Windows.Forms.Label
    Friend WithEvents lblFw As System.Windows.Forms.Label
    Friend WithEvents pnlABTMHSOparameters As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblIsteresi44XABTHSO As System.Windows.Forms.Label
    Friend WithEvents numOnOffIsteresi44XABTHSO As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblOnOffValvola44XABTHSO As System.Windows.Forms.Label
    Friend WithEvents numOnOffPValvola44XABTHSO As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblOnOffPompa44XABTHSO As System.Windows.Forms.Label
    Friend WithEvents numOnOffPompa44XABTHSO As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblOnOffDeum44XABTHSO As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblAbilOnOffInverno44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents pbAbilOnOffInverno44xABTMSO As System.Windows.Forms.PictureBox
    Friend WithEvents pbOnOffEstate44xABTMSO As System.Windows.Forms.PictureBox
    Friend WithEvents lblAbilOnOffEstate44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents pnlThermoParam1 As System.Windows.Forms.Panel
    Friend WithEvents lblRSplitInv44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents pbIRSplitInv44xABTMSO As System.Windows.Forms.PictureBox
    Friend WithEvents pbFinestraDaCablato44xABTMSO As System.Windows.Forms.PictureBox
    Friend WithEvents lblFinestraLocale44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents pbFinestraDaRemoto44xABTMSO As System.Windows.Forms.PictureBox
    Friend WithEvents lblFinestraRemota44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents pbStagione44xABTMSO As System.Windows.Forms.PictureBox
    Friend WithEvents pbIRSplitEst44xABTMSO As System.Windows.Forms.PictureBox
    Friend WithEvents lblRSplitEst44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents lblStagione44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents pnlThermoParam2 As System.Windows.Forms.Panel
    Friend WithEvents cmbAbilSonde44xABTMSO As System.Windows.Forms.ComboBox
    Friend WithEvents lblAbilSonde44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents cmbTipoTermo44xABTMSO As System.Windows.Forms.ComboBox
    Friend WithEvents lblTipoTermo44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents cmbMaxVel44xABTMSO As System.Windows.Forms.ComboBox
    Friend WithEvents lblMaxVel44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents label49 As System.Windows.Forms.Label
    Friend WithEvents lblDeltaVel44XABTMSO As System.Windows.Forms.Label
    Friend WithEvents numDeltaVel44XABTSO As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblIsteresi44XABTSO As System.Windows.Forms.Label
    Friend WithEvents numIsteresi44XABTSO As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents lblOffset44XABTSO As System.Windows.Forms.Label
    Friend WithEvents numOffset44XABTSO As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents lblAntigelo44XABTSO As System.Windows.Forms.Label
    Friend WithEvents numAntigelo44XABTSO As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents pbABTMHSOThermo As System.Windows.Forms.PictureBox
    Friend WithEvents pbABTMHSOUmidity As System.Windows.Forms.PictureBox
    Friend WithEvents lblIotEcoTAPosition As System.Windows.Forms.Label
    Friend WithEvents numOnOffDeum44XABTHSO As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbIotEcoTAPosition As System.Windows.Forms.ComboBox
    Friend WithEvents grp53ECOR16AW As System.Windows.Forms.GroupBox
    Friend WithEvents grp53ECOR16AWTolleranceTime As System.Windows.Forms.GroupBox
    Friend WithEvents lbl53ECOR16AWTolleranceTime As System.Windows.Forms.Label
    Friend WithEvents tb53ECOR16AWTolleranceTime As System.Windows.Forms.TrackBar
    Friend WithEvents grp53ECOR16AWSwitchOffPower As System.Windows.Forms.GroupBox
    Friend WithEvents lbl53ECOR16AWSwitchOffPower As System.Windows.Forms.Label
    Friend WithEvents tb53ECOR16AWSwitchOffPower As System.Windows.Forms.TrackBar
    Friend WithEvents grp53ECOR16AWReloadTime As System.Windows.Forms.GroupBox
    Friend WithEvents lbl53ECOR16AWReloadTime As System.Windows.Forms.Label
    Friend WithEvents tb53ECOR16AWReloadTime As System.Windows.Forms.TrackBar
    Friend WithEvents magicPannelABR8 As System.Windows.Forms.Panel
    Friend WithEvents lblShutterReturnTimeOnClosingVal As System.Windows.Forms.Label
    Friend WithEvents lblshutterStepInAccompainedModeVal As System.Windows.Forms.Label
    Friend WithEvents lblShutterStepOffTimeVal As System.Windows.Forms.Label
    Friend WithEvents lblShutterReturnTimeOnClosing As System.Windows.Forms.Label
    Friend WithEvents tbShutterReturnTimeOnClosing As System.Windows.Forms.TrackBar
    Friend WithEvents lblShutterStepInAccompainedMode As System.Windows.Forms.Label
    Friend WithEvents tbShutterStepInAccompainedMode As System.Windows.Forms.TrackBar
    Friend WithEvents lblShutterStepOffTime As System.Windows.Forms.Label
    Friend WithEvents tbShutterStepOffTime As System.Windows.Forms.TrackBar
    Friend WithEvents lblShutterStepOnTime As System.Windows.Forms.Label
    Friend WithEvents lblShutterStepOnTimeVal As System.Windows.Forms.Label
    Friend WithEvents tbShutterStepOnTime As System.Windows.Forms.TrackBar
    Friend WithEvents lblPresetPosition2 As System.Windows.Forms.Label
    Friend WithEvents lblPresetPosition2Val As System.Windows.Forms.Label
    Friend WithEvents tbPresetPosition2 As System.Windows.Forms.TrackBar
    Friend WithEvents lblPresetPosition1 As System.Windows.Forms.Label
    Friend WithEvents lblPresetPosition1Val As System.Windows.Forms.Label
    Friend WithEvents tbPresetPosition1 As System.Windows.Forms.TrackBar
    Friend WithEvents lblStartDelay As System.Windows.Forms.Label
    Friend WithEvents lblStartDelayVal As System.Windows.Forms.Label
    Friend WithEvents tbStartDelay As System.Windows.Forms.TrackBar
    Friend WithEvents lblCloseTime As System.Windows.Forms.Label
    Friend WithEvents lblCloseTimeVal As System.Windows.Forms.Label
    Friend WithEvents tbCloseTime As System.Windows.Forms.TrackBar
    Friend WithEvents lblOpenTime As System.Windows.Forms.Label
    Friend WithEvents lblOpenTimeVal As System.Windows.Forms.Label
    Friend WithEvents tbOpenTime As System.Windows.Forms.TrackBar
    Friend WithEvents tbIotEcoBoilerTempSetPoint As System.Windows.Forms.TrackBar
    Friend WithEvents lblAbilSonde As System.Windows.Forms.Label
    Friend WithEvents cmbAbilSonde As System.Windows.Forms.ComboBox
    Friend WithEvents lblRemoteCtrlWindow As System.Windows.Forms.Label
    Friend WithEvents pbRemoteCtrlWindow As System.Windows.Forms.PictureBox
    Friend WithEvents OnOffInverno As System.Windows.Forms.Label
    Friend WithEvents pbOnOffInverno As System.Windows.Forms.PictureBox
    Friend WithEvents lblOnOffEstate As System.Windows.Forms.Label
    Friend WithEvents pbOnOffEstate As System.Windows.Forms.PictureBox
    Friend WithEvents numIsteresiForThermoIot As System.Windows.Forms.NumericUpDown
    Friend WithEvents PnlReaderThermo As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Address As System.Windows.Forms.Label
    ''' <summary>
    ''' With DataSource set, the Items collection cannot be changed directly, and SelectedValue
    ''' comes from the property named by ValueMember. Without DataSource, SelectedItem returns the
    ''' stored object itself, not its display text.
    ''' </summary>
    Friend WithEvents cmbThermo1Add As System.Windows.Forms.ComboBox
    Friend WithEvents cmbThermo2RoomOccupaySP As System.Windows.Forms.ComboBox
    Friend WithEvents cmbThermo1RoomOccupaySP As System.Windows.Forms.ComboBox
    Friend WithEvents cmbThermo2RoomFreeSP As System.Windows.Forms.ComboBox
    Friend WithEvents cmbThermo1RoomFreeSP As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cmbRel2Time As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRel1Time As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRel2Type As System.Windows.Forms.ComboBox
    Friend WithEvents lblIn2 As System.Windows.Forms.Label
    Friend WithEvents lblIn1 As System.Windows.Forms.Label
    Friend WithEvents cmbRel1Type As System.Windows.Forms.ComboBox
    Friend WithEvents cmbThermo2Add As System.Windows.Forms.ComboBox
    Friend WithEvents chkAbilReaderThermo1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents chkAbilReaderThermo2 As System.Windows.Forms.CheckBox
    Friend WithEvents pnlLedtouch As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' With the default DropDown style the user can type text that matches no item, which leaves
    ''' SelectedIndex at -1. The DropDownList style restricts the choice to existing items.
    ''' </summary>
    Friend WithEvents cmbLedTouchOnOFF As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents grpDimmerIot As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDimmerIotLedLum As System.Windows.Forms.Label
    Friend WithEvents cmbDimmerIotLedLum As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDimmerIotControlPosition As System.Windows.Forms.Label
    Friend WithEvents cmbDimmerIotControlPosition As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbDimmerIotKeyDownRoutine As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDimmerIotKeyUpRoutine As System.Windows.Forms.ComboBox
    Friend WithEvents lblDimmerIotKeyUpRoutine As System.Windows.Forms.Label
    Friend WithEvents cmbDimmerIotKeyDown As System.Windows.Forms.ComboBox
    Friend WithEvents lblDimmerIotKeyDown As System.Windows.Forms.Label
    Friend WithEvents cmbDimmerIotKeyUp As System.Windows.Forms.ComboBox
    Friend WithEvents lblDimmerIotKeyUp As System.Windows.Forms.Label
    Friend WithEvents lblDimmerIotCommand As System.Windows.Forms.Label
    Friend WithEvents grp44XABR1S As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRearmTime44xABR1S As System.Windows.Forms.Label
    Friend WithEvents tbRearmTime44xABR1S As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTolleranceTime44xABR1S As System.Windows.Forms.Label
    Friend WithEvents tbTolleranceTime44xABR1S As System.Windows.Forms.TrackBar
    Friend WithEvents grp230v As System.Windows.Forms.GroupBox
    Friend WithEvents lblSwitchOffPower230v As System.Windows.Forms.Label
    Friend WithEvents tbSwitchOffPower230v As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents rb44Xabr1BrightOff As System.Windows.Forms.RadioButton
    Friend WithEvents rb44Xabr1BrightMax As System.Windows.Forms.RadioButton
    Friend WithEvents rb44Xabr1BrightMed As System.Windows.Forms.RadioButton
    Friend WithEvents rb44Xabr1BrightMin As System.Windows.Forms.RadioButton
    Friend WithEvents grp115V As System.Windows.Forms.GroupBox
    Friend WithEvents lblSwitchOffPower115v As System.Windows.Forms.Label
    Friend WithEvents tbSwitchOffPower115v As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' A Button's Click fires from a mouse click, from Space or Enter while it has focus, and from
    ''' PerformClick. Its handler therefore runs the same way whichever of these triggered it.
    ''' </summary>
    Friend WithEvents btnProgUID As System.Windows.Forms.Button
    Friend WithEvents grp53ABC3S As System.Windows.Forms.GroupBox
    Friend WithEvents lblEcoOverload As System.Windows.Forms.Label
    Friend WithEvents cmbEcoOverload As System.Windows.Forms.ComboBox
    Friend WithEvents lblEcoTaPosition As System.Windows.Forms.Label
    Friend WithEvents cmbEcoTaPosition As System.Windows.Forms.ComboBox
    Friend WithEvents lblAddressRemoteMisurator As System.Windows.Forms.Label
    Friend WithEvents lblEcoFreq As System.Windows.Forms.Label
    Friend WithEvents cmbAddressRemoteMisurator As System.Windows.Forms.ComboBox
    Friend WithEvents lblEcoVoltage As System.Windows.Forms.Label
    Friend WithEvents cmbEcoFreq As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEcoVoltage As System.Windows.Forms.ComboBox
    Friend WithEvents lblEcoAvebusautoLockVal As System.Windows.Forms.Label
    Friend WithEvents lblEcoAvebusautoLock As System.Windows.Forms.Label
    ''' <summary>
    ''' TrackBar.Scroll fires only when the user moves the slider. ValueChanged also fires when code
    ''' assigns Value, so which event a handler listens to decides whether programmatic loads reach
    ''' it.
    ''' </summary>
    Friend WithEvents tbEcoAvebusautoLock As System.Windows.Forms.TrackBar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents lblIsteresiRic As System.Windows.Forms.Label
    Friend WithEvents lbtEcoAvebusImmediateOpen As System.Windows.Forms.Label
    Friend WithEvents lblEcoAvebusImmediateOpenVal As System.Windows.Forms.Label
    Friend WithEvents tbEcoAvebusImmediateOpen As System.Windows.Forms.TrackBar
    Friend WithEvents lbEcoAvebusNetPower As System.Windows.Forms.Label
    Friend WithEvents lblEcoAvebusNetPowerVal As System.Windows.Forms.Label
    Friend WithEvents tbEcoAvebusNetPower As System.Windows.Forms.TrackBar
    Friend WithEvents grp53ABC3S_Trifase As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The tbTri...Val and tbTri...Txt fields, here and below, are Labels despite their prefix. The
    ''' actual TrackBars are the plain tbTri... fields such as tbTriAutoLockTri.
    ''' </summary>
    Friend WithEvents tbTriAutoLockTriVal As System.Windows.Forms.Label
    Friend WithEvents tbTriAutoLockTriTxt As System.Windows.Forms.Label
    Friend WithEvents tbTriAutoLockTri As System.Windows.Forms.TrackBar
    Friend WithEvents tbTriIsteresisTriVal As System.Windows.Forms.Label
    Friend WithEvents tbTriIsteresisTri As System.Windows.Forms.TrackBar
    Friend WithEvents tbTriIsteresisTriTxt As System.Windows.Forms.Label
    Friend WithEvents tbTriImmediateSwitchOffTriTxt As System.Windows.Forms.Label
    Friend WithEvents tbTriImmediateSwitchOffTriVal As System.Windows.Forms.Label
    Friend WithEvents tbTriImmediateSwitchOffTri As System.Windows.Forms.TrackBar
    Friend WithEvents lblTriPlantPowerTxt As System.Windows.Forms.Label
    Friend WithEvents lblTriPlantPowerVal As System.Windows.Forms.Label
    Friend WithEvents tbTriPlantPower As System.Windows.Forms.TrackBar
    Friend WithEvents tbTriImmediateSwitchOffMonoVal As System.Windows.Forms.Label
    Friend WithEvents tbTriIsteresisMono As System.Windows.Forms.TrackBar
    Friend WithEvents tbTriIsteresisMonoTxt As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents cmbTriAddTrifase As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents cmbTriAddrL2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents cmbTriAddrL1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmbTriAddrL3 As System.Windows.Forms.ComboBox
    Friend WithEvents tbTriImmediateSwitchOffMonoTxt As System.Windows.Forms.Label
    Friend WithEvents tbTriIsteresisMonoVal As System.Windows.Forms.Label
    Friend WithEvents tbTriImmediateSwitchOffMono As System.Windows.Forms.TrackBar
    Friend WithEvents tbTriAutoLockMonoVal As System.Windows.Forms.Label
    Friend WithEvents tbTriAutoLockMonoTxt As System.Windows.Forms.Label
    Friend WithEvents tbTriAutoLockMono As System.Windows.Forms.TrackBar
    Friend WithEvents tbTriPlantPowerProtL1Val As System.Windows.Forms.Label
    Friend WithEvents tbTriPlantPowerProtL1Txt As System.Windows.Forms.Label
    Friend WithEvents lblPresenceSensorConfiguration As System.Windows.Forms.Label
    Friend WithEvents cmbPresenceSensorConfiguration As System.Windows.Forms.ComboBox
    Friend WithEvents lblPresenceLevel As System.Windows.Forms.Label
    Friend WithEvents cmbPresenceLevel As System.Windows.Forms.ComboBox
    Friend WithEvents lblActuationTyp As System.Windows.Forms.Label
    Friend WithEvents btnKeyPlantAssignmentEntry As System.Windows.Forms.Button

    ' Array int che contiene il numero di led su ogni colonna
    Public iNumLED() As Integer
    ' Array bool che informa se il rispettivo led è abilitato
    Public bColEn() As Boolean

    ''' <summary>
    ''' Both fields default to 0 until assigned. Any array or loop sized from them is therefore
    ''' empty before they are set.
    ''' </summary>
    Private iChannels As Integer         ' Numero di canali (nella griglia), dal file di configurazione
    Private iColumns As Integer          ' Numero di colonne (nella griglia), dal file di configurazione

    ''' <summary>
    ''' This two-dimensional array is Nothing until allocated. ReDim Preserve can resize only its
    ''' last dimension, so growing the first dimension later means allocating a new array and
    ''' copying the values across.
    ''' </summary>
    Public params(,) As Integer     ' Parametri del selettore
    ''' <summary>
    ''' Every element of a freshly allocated Boolean array is False, so each flag starts False until
    ''' it is set individually.
    ''' </summary>
    Public bChk(,) As Boolean       ' Flag: strumento configurato o da configurare

    ' Selettori
    Private iStagione As Integer
    ''' <summary>
    ''' These selectors are Integers that start at 0 until assigned. Being Integers rather than
    ''' Booleans, they can hold codes beyond a two-way choice.
    ''' </summary>
    Private iTastiera As Integer
    Private iFinestra As Integer
    Private iOnOff As Integer
    Private iUsaRidNot As Integer
    Private iVecchioNuovo As Integer
    Private iLocaleRemoto As Integer
    Private iIRSplitEst As Integer
    Private iIRSplitInv As Integer
    ' Selettori per il 44XABTMSO
    Private iStagione44xABTMSO As Integer
    ''' <summary>
    ''' The 44xABTMSO selectors are fields separate from the similarly named ones above. Assigning
    ''' one set leaves the other unchanged, so each set has to be loaded and read on its own.
    ''' </summary>
    Private iTastiera44xABTMSO As Integer
    Private iFinestraDaCablato44xABTMSO As Integer
    Private iFinestraDaRemoto44xABTMSO As Integer
    Private iAbilOnOffEstate44xABTMSO As Integer
    Private iAbilSonde44xABTMSO As Integer
    Private iAbilOnOffInverno44xABTMSO As Integer
    Private iAbilUmidostatoABTMSO As Integer
    Private iLocaleRemoto44xABTMSO As Integer
    Private iIRSplitEst44xABTMSO As Integer
    Private iIRSplitInv44xABTMSO As Integer

    ' Array: funzioni abilitate
    Private selFunc() As Integer

    ' Array: suffisso delle soglie
    Private suffix() As String

    ' Array: full scale delle soglie
    Private fullScale() As Single

    ' Array: scala degli offset delle soglie
    Private scaleOffset() As Single

    ' Indirizzo e subindirizzo del singolo dispositivo selezionato
    Public selectedDev() As Integer
    ''' <summary>
    ''' Like selectedDev, this array has no bounds and is Nothing until assigned. The two are
    ''' separate arrays, so any code that pairs an address with its subaddress by position depends
    ''' on both having matching lengths.
    ''' </summary>
    Public selectedSub() As Integer

    ' Flag per impedire reazioni ai controlli
    Public bIsChanging As Boolean

    ''' <summary>
    ''' Declared with no As clause, so its type is Object and any use of it is resolved at run time.
    ''' </summary>
    Public setVirginUIDFromPanel
    ''' <summary>
    ''' These three Booleans start False and are Public, so code outside this form can set or read
    ''' them directly.
    ''' </summary>
    Public touchBtnConfigChangeMem As Boolean
    Public uidModMemoryFlag As Boolean
    Public newUidForVirginModFlag As Boolean
    ''' <summary>
    ''' Both arrays are Nothing until assigned. Holding controls in arrays lets code reach them by
    ''' index in a loop instead of by their numbered field names, provided the array order matches
    ''' the intended numbering.
    ''' </summary>
    Public pictureBoxBtn442TCArray() As PictureBox
    Public pictureBoxCommandType442TCArray() As Label

    ' Parametri relativi alla configurazione dello switch (442TCw)
    Private tb442TCWBtnUp As DataTable
    Private tb442TCWBtnCentre As DataTable
    Private tb442TCWBtnDown As DataTable
    Private tbReleVal442TCW As DataTable
    Private tbSceneVal442TCW As DataTable
    Private tbAddrVal442TCW As DataTable
    ' 53ECOR16AW
    Private tbIotEcoTAPosition As DataTable

    ''' <summary>
    ''' These four flags start False and are Private, so only this class can set them.
    ''' </summary>
    Private setOFFRightRowFromCentreRow442TCW2Modules As Boolean
    Private setOFFLeftRowFromCentreRow442TCW2Modules As Boolean
    Private setONRightRowFromCentreRow442TCW2Modules As Boolean
    Private setONLeftRowFromCentreRow442TCW2Modules As Boolean

    Private setOFFCenterRowFrom442TCW2Modules As Boolean

    ' 53ECOR16AW
    Public _53ECOR16AWSwitchOffPowerAppoValueCh1 As Integer
    Public _53ECOR16AWSwitchOffPowerAppoValueCh2 As Integer
    Public _53ECOR16AWSwitchOffPowerAppoValueCh3 As Integer
    Public _53ECOR16AWTolleranceTimeAppoValueCh1 As Integer
    Public _53ECOR16AWTolleranceTimeAppoValueCh2 As Integer
    Public _53ECOR16AWTolleranceTimeAppoValueCh3 As Integer
    Public _53ECOR16AWReloadTimeAppoValueCh1 As Integer
    Public _53ECOR16AWReloadTimeAppoValueCh2 As Integer
    Public _53ECOR16AWReloadTimeAppoValueCh3 As Integer

    ' 53ABC3S
    Public _53ABC3SSwitchOffPowerAppoValueCh1 As Integer
    ''' <summary>
    ''' These use the same three-by-three layout as the 53ECOR16AW fields above but are distinct
    ''' fields. Values stored for one device family never overwrite the other's.
    ''' </summary>
    Public _53ABC3SSwitchOffPowerAppoValueCh2 As Integer
    Public _53ABC3SSwitchOffPowerAppoValueCh3 As Integer
    Public _53ABC3STolleranceTimeAppoValueCh1 As Integer
    Public _53ABC3STolleranceTimeAppoValueCh2 As Integer
    Public _53ABC3STolleranceTimeAppoValueCh3 As Integer
    Public _53ABC3SReloadTimeAppoValueCh1 As Integer
    Public _53ABC3SReloadTimeAppoValueCh2 As Integer
    Public _53ABC3SReloadTimeAppoValueCh3 As Integer

    '442 Settings Default Values
    Private iAbilOnOffInverno As Integer
    ''' <summary>
    ''' These Private Integers are separate from the 44xABTMSO fields with similar names, so each
    ''' group is set independently. All of them start at 0.
    ''' </summary>
    Private iAbilOnOffEstate As Integer
    Private iFinestraDaRemoto As Integer
    Private iFinestraDaCablato As Integer

    'Settings
    Private tbDimmerIotKeyDownRoutineHex As DataTable
    ''' <summary>
    ''' Each routine table has a matching ...Hex table. The two are separate DataTable objects, so
    ''' adding or removing a row in one does not change the other, and code that relates them by row
    ''' position has to keep both in step.
    ''' </summary>
    Private tbDimmerIotKeyDownRoutine As DataTable
    Private tbDimmerIotKeyUpRoutineHex As DataTable
    Private tbDimmerIotKeyUpRoutine As DataTable

    ''' <summary>
    ''' Starts as Nothing. VB's = operator treats Nothing and "" as equal, but calling a member such
    ''' as Length on this field before it is assigned throws NullReferenceException.
    ''' </summary>
    Private uidDetailsAppo As String

    'Tag to enable the new devices UID programming (SW version control)
    Public programReqFlag As Boolean 'True RESPECT the new possibility of the preentie programming request.

    'Variables to enable the ABR1 DALI protocol
    Public ABR1SSwitchOffPowerCoef As Integer
    ''' <summary>
    ''' Both coefficients start at 0 until assigned. Any product computed with either of them is 0
    ''' until then.
    ''' </summary>
    Public ABM3SSwitchOffPowerCoef As Integer

    ' 442TCW Feature
    Public DEBUG_442TCW As Boolean
    Public uidGoprogramFunct As UidGoProgram
    Public display442TCW As display442TCWStruct
    Public btn442TCActuallySelected
End Class
