Partial Class frmThermoIotOptionsPage
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmThermoIotOptionsPage))
Me.grpThermoIotOptionsPage = New System.Windows.Forms.GroupBox()
Me.grpThermoIotOptionsPageMap2 = New System.Windows.Forms.GroupBox()
Me.pnlTermoProfile = New System.Windows.Forms.Panel()
Me.lblSummerTempInterval = New System.Windows.Forms.Label()
Me.cmbSummerTempInterval = New System.Windows.Forms.ComboBox()
Me.lblWinterTempInterval = New System.Windows.Forms.Label()
Me.lblThermoProfile = New System.Windows.Forms.Label()
Me.cmbWinterTempInterval = New System.Windows.Forms.ComboBox()
Me.lblVentActuatorDelay = New System.Windows.Forms.Label()
Me.cmbVentActuatorDelay = New System.Windows.Forms.ComboBox()
Me.lblVentActuatorAddress = New System.Windows.Forms.Label()
Me.cmbVentActuatorAddress = New System.Windows.Forms.ComboBox()
Me.btnThermoFirstPage = New System.Windows.Forms.Button()
Me.lblDeumidityActuatorType = New System.Windows.Forms.Label()
Me.cmbDeumidityActuatorType = New System.Windows.Forms.ComboBox()
Me.lblDeumidityActuatorAddress = New System.Windows.Forms.Label()
Me.cmbDeumidityActuatorAddress = New System.Windows.Forms.ComboBox()
Me.lblThermoUmidityControAbil = New System.Windows.Forms.Label()
Me.lblUmidity = New System.Windows.Forms.Label()
Me.cmbThermoUmidityControAbil = New System.Windows.Forms.ComboBox()
Me.grpThermoIotOptionsPageSetDateTime = New System.Windows.Forms.GroupBox()
Me.btnThermoIotOptionsPageSetDateTime = New System.Windows.Forms.Button()
Me.lblThermoIotOptionsPageDateTitle = New System.Windows.Forms.Label()
Me.lblThermoIotOptionsPageTimeTitle = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageSetMinute = New System.Windows.Forms.ComboBox()
Me.cmbThermoIotOptionsPageSetHour = New System.Windows.Forms.ComboBox()
Me.cmbThermoIotOptionsPageSetYear = New System.Windows.Forms.ComboBox()
Me.cmbThermoIotOptionsPageSetMonth = New System.Windows.Forms.ComboBox()
Me.cmbThermoIotOptionsPageSetDay = New System.Windows.Forms.ComboBox()
Me.lblThermoIotOptionsPageProgResult = New System.Windows.Forms.Label()
Me.btnThermoIotOptionsPagePageExit = New System.Windows.Forms.Button()
Me.btnThermoIotOptionsPageCommand = New System.Windows.Forms.Button()
Me.btnThermoIotOptionsPageInfoDataReq = New System.Windows.Forms.Button()
Me.grpThermoIotOptionsPageMap = New System.Windows.Forms.GroupBox()
Me.btnThermoSecondPage = New System.Windows.Forms.Button()
Me.Label7 = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageLedOff = New System.Windows.Forms.ComboBox()
Me.Label4 = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageRidLum = New System.Windows.Forms.ComboBox()
Me.Label12 = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageSyncroEnable = New System.Windows.Forms.ComboBox()
Me.Label13 = New System.Windows.Forms.Label()
Me.lblThermoIotOptionsPageOtherSettings = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageLocalLanguage = New System.Windows.Forms.ComboBox()
Me.Label9 = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageTimerManualTempMode = New System.Windows.Forms.ComboBox()
Me.Label10 = New System.Windows.Forms.Label()
Me.lblThermoIotOptionsPageTimerSettings = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy = New System.Windows.Forms.ComboBox()
Me.Label8 = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageSummerAwayTemp = New System.Windows.Forms.ComboBox()
Me.Label15 = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageWintAwayTemp = New System.Windows.Forms.ComboBox()
Me.Label5 = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageSensTempType = New System.Windows.Forms.ComboBox()
Me.Label6 = New System.Windows.Forms.Label()
Me.lblThermoIotOptionsPageTemperatureSettings = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageTempUnit = New System.Windows.Forms.ComboBox()
Me.Label3 = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageUTC = New System.Windows.Forms.ComboBox()
Me.Label2 = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageDateTimeSettingMode = New System.Windows.Forms.ComboBox()
Me.Label1 = New System.Windows.Forms.Label()
Me.lblThermoIotOptionsPageDateTimeSetting = New System.Windows.Forms.Label()
Me.cmbThermoIotOptionsPageWinterSummerTime = New System.Windows.Forms.ComboBox()
Me.grpThermoIotOptionsPageDevInfo = New System.Windows.Forms.GroupBox()
Me.lblThermoIotOptionsPageUidValue = New System.Windows.Forms.Label()
Me.lblThermoIotOptionsPageAveAddressValue = New System.Windows.Forms.Label()
Me.lblThemoIotOptionsPageUabcValue = New System.Windows.Forms.Label()
Me.lblThermoIotOptionsPageUidTitle = New System.Windows.Forms.Label()
Me.lblThermoIotOptionsPageAveAddressTitle = New System.Windows.Forms.Label()
Me.lblThermoIotOptionsPageUabcTitle = New System.Windows.Forms.Label()
Me.pnlTermoHotel = New System.Windows.Forms.Panel()
Me.lblThermoHotelLocalVariation = New System.Windows.Forms.Label()
Me.cmbThermoHotelLocalVariation = New System.Windows.Forms.ComboBox()
Me.lblThermoHotelControAbil = New System.Windows.Forms.Label()
Me.lblThermoHotelMode = New System.Windows.Forms.Label()
Me.cmbThermoHotelControAbil = New System.Windows.Forms.ComboBox()
Me.grpThermoIotOptionsPage.SuspendLayout()
Me.grpThermoIotOptionsPageMap2.SuspendLayout()
Me.pnlTermoProfile.SuspendLayout()
Me.grpThermoIotOptionsPageSetDateTime.SuspendLayout()
Me.grpThermoIotOptionsPageMap.SuspendLayout()
Me.grpThermoIotOptionsPageDevInfo.SuspendLayout()
Me.pnlTermoHotel.SuspendLayout()
Me.SuspendLayout()
'
'grpThermoIotOptionsPage
'
Me.grpThermoIotOptionsPage.BackColor = System.Drawing.Color.Transparent
Me.grpThermoIotOptionsPage.Controls.Add(Me.grpThermoIotOptionsPageMap2)
Me.grpThermoIotOptionsPage.Controls.Add(Me.grpThermoIotOptionsPageSetDateTime)
Me.grpThermoIotOptionsPage.Controls.Add(Me.lblThermoIotOptionsPageProgResult)
Me.grpThermoIotOptionsPage.Controls.Add(Me.btnThermoIotOptionsPagePageExit)
Me.grpThermoIotOptionsPage.Controls.Add(Me.btnThermoIotOptionsPageCommand)
Me.grpThermoIotOptionsPage.Controls.Add(Me.btnThermoIotOptionsPageInfoDataReq)
Me.grpThermoIotOptionsPage.Controls.Add(Me.grpThermoIotOptionsPageMap)
Me.grpThermoIotOptionsPage.Controls.Add(Me.grpThermoIotOptionsPageDevInfo)
Me.grpThermoIotOptionsPage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.grpThermoIotOptionsPage.ForeColor = System.Drawing.Color.White
Me.grpThermoIotOptionsPage.Location = New System.Drawing.Point(5, 3)
Me.grpThermoIotOptionsPage.Margin = New System.Windows.Forms.Padding(4)
Me.grpThermoIotOptionsPage.Name = "grpThermoIotOptionsPage"
Me.grpThermoIotOptionsPage.Padding = New System.Windows.Forms.Padding(4)
Me.grpThermoIotOptionsPage.Size = New System.Drawing.Size(919, 334)
Me.grpThermoIotOptionsPage.TabIndex = 38
Me.grpThermoIotOptionsPage.TabStop = False
Me.grpThermoIotOptionsPage.Text = "Programmazione opzioni termostato IoT"
'
'grpThermoIotOptionsPageMap2
'
Me.grpThermoIotOptionsPageMap2.BackColor = System.Drawing.Color.Transparent
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.pnlTermoHotel)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.pnlTermoProfile)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.lblVentActuatorDelay)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.cmbVentActuatorDelay)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.lblVentActuatorAddress)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.cmbVentActuatorAddress)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.btnThermoFirstPage)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.lblDeumidityActuatorType)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.cmbDeumidityActuatorType)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.lblDeumidityActuatorAddress)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.cmbDeumidityActuatorAddress)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.lblThermoUmidityControAbil)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.lblUmidity)
Me.grpThermoIotOptionsPageMap2.Controls.Add(Me.cmbThermoUmidityControAbil)
Me.grpThermoIotOptionsPageMap2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.grpThermoIotOptionsPageMap2.ForeColor = System.Drawing.Color.DeepSkyBlue
Me.grpThermoIotOptionsPageMap2.Location = New System.Drawing.Point(174, 23)
Me.grpThermoIotOptionsPageMap2.Margin = New System.Windows.Forms.Padding(4)
Me.grpThermoIotOptionsPageMap2.Name = "grpThermoIotOptionsPageMap2"
Me.grpThermoIotOptionsPageMap2.Padding = New System.Windows.Forms.Padding(4)
Me.grpThermoIotOptionsPageMap2.Size = New System.Drawing.Size(622, 308)
Me.grpThermoIotOptionsPageMap2.TabIndex = 64
Me.grpThermoIotOptionsPageMap2.TabStop = False
'
'pnlTermoProfile
'
Me.pnlTermoProfile.Controls.Add(Me.lblSummerTempInterval)
Me.pnlTermoProfile.Controls.Add(Me.cmbSummerTempInterval)
Me.pnlTermoProfile.Controls.Add(Me.lblWinterTempInterval)
Me.pnlTermoProfile.Controls.Add(Me.lblThermoProfile)
Me.pnlTermoProfile.Controls.Add(Me.cmbWinterTempInterval)
Me.pnlTermoProfile.Location = New System.Drawing.Point(325, 12)
Me.pnlTermoProfile.Name = "pnlTermoProfile"
Me.pnlTermoProfile.Size = New System.Drawing.Size(288, 96)
Me.pnlTermoProfile.TabIndex = 69
'
'lblSummerTempInterval
'
Me.lblSummerTempInterval.AutoSize = True
Me.lblSummerTempInterval.ForeColor = System.Drawing.Color.Transparent
Me.lblSummerTempInterval.Location = New System.Drawing.Point(3, 67)
Me.lblSummerTempInterval.Name = "lblSummerTempInterval"
Me.lblSummerTempInterval.Size = New System.Drawing.Size(169, 15)
Me.lblSummerTempInterval.TabIndex = 73
Me.lblSummerTempInterval.Text = "Temperature stagione estiva"
Me.lblSummerTempInterval.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbSummerTempInterval
'
Me.cmbSummerTempInterval.BackColor = System.Drawing.Color.Black
Me.cmbSummerTempInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbSummerTempInterval.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbSummerTempInterval.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbSummerTempInterval.ForeColor = System.Drawing.Color.White
Me.cmbSummerTempInterval.FormattingEnabled = True
Me.cmbSummerTempInterval.Location = New System.Drawing.Point(191, 67)
Me.cmbSummerTempInterval.Margin = New System.Windows.Forms.Padding(4)
Me.cmbSummerTempInterval.Name = "cmbSummerTempInterval"
Me.cmbSummerTempInterval.Size = New System.Drawing.Size(95, 23)
Me.cmbSummerTempInterval.TabIndex = 72
'
'lblWinterTempInterval
'
Me.lblWinterTempInterval.AutoSize = True
Me.lblWinterTempInterval.ForeColor = System.Drawing.Color.Transparent
Me.lblWinterTempInterval.Location = New System.Drawing.Point(3, 36)
Me.lblWinterTempInterval.Name = "lblWinterTempInterval"
Me.lblWinterTempInterval.Size = New System.Drawing.Size(187, 15)
Me.lblWinterTempInterval.TabIndex = 71
Me.lblWinterTempInterval.Text = "Temperature stagione invernale"
Me.lblWinterTempInterval.TextAlign = System.Drawing.ContentAlignment.TopCenter
'
'lblThermoProfile
'
Me.lblThermoProfile.AutoSize = True
Me.lblThermoProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblThermoProfile.ForeColor = System.Drawing.Color.Yellow
Me.lblThermoProfile.Location = New System.Drawing.Point(67, 7)
Me.lblThermoProfile.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.lblThermoProfile.Name = "lblThermoProfile"
Me.lblThermoProfile.Size = New System.Drawing.Size(132, 15)
Me.lblThermoProfile.TabIndex = 70
Me.lblThermoProfile.Text = "PROFILO TERMICO"
Me.lblThermoProfile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'cmbWinterTempInterval
'
Me.cmbWinterTempInterval.BackColor = System.Drawing.Color.Black
Me.cmbWinterTempInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbWinterTempInterval.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbWinterTempInterval.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbWinterTempInterval.ForeColor = System.Drawing.Color.White
Me.cmbWinterTempInterval.FormattingEnabled = True
Me.cmbWinterTempInterval.Location = New System.Drawing.Point(191, 36)
Me.cmbWinterTempInterval.Margin = New System.Windows.Forms.Padding(4)
Me.cmbWinterTempInterval.Name = "cmbWinterTempInterval"
Me.cmbWinterTempInterval.Size = New System.Drawing.Size(95, 23)
Me.cmbWinterTempInterval.TabIndex = 69
'
'lblVentActuatorDelay
'
Me.lblVentActuatorDelay.AutoSize = True
Me.lblVentActuatorDelay.ForeColor = System.Drawing.Color.Transparent
Me.lblVentActuatorDelay.Location = New System.Drawing.Point(5, 177)
Me.lblVentActuatorDelay.Name = "lblVentActuatorDelay"
Me.lblVentActuatorDelay.Size = New System.Drawing.Size(180, 15)
Me.lblVentActuatorDelay.TabIndex = 67
Me.lblVentActuatorDelay.Text = "Ritardo attuazione ventilazione"
Me.lblVentActuatorDelay.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbVentActuatorDelay
'
Me.cmbVentActuatorDelay.BackColor = System.Drawing.Color.Black
Me.cmbVentActuatorDelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbVentActuatorDelay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbVentActuatorDelay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbVentActuatorDelay.ForeColor = System.Drawing.Color.White
Me.cmbVentActuatorDelay.FormattingEnabled = True
Me.cmbVentActuatorDelay.Location = New System.Drawing.Point(229, 172)
Me.cmbVentActuatorDelay.Margin = New System.Windows.Forms.Padding(4)
Me.cmbVentActuatorDelay.Name = "cmbVentActuatorDelay"
Me.cmbVentActuatorDelay.Size = New System.Drawing.Size(88, 23)
Me.cmbVentActuatorDelay.TabIndex = 66
'
'lblVentActuatorAddress
'
Me.lblVentActuatorAddress.AutoSize = True
Me.lblVentActuatorAddress.ForeColor = System.Drawing.Color.Transparent
Me.lblVentActuatorAddress.Location = New System.Drawing.Point(5, 145)
Me.lblVentActuatorAddress.Name = "lblVentActuatorAddress"
Me.lblVentActuatorAddress.Size = New System.Drawing.Size(179, 15)
Me.lblVentActuatorAddress.TabIndex = 65
Me.lblVentActuatorAddress.Text = "Indirizzo attuatore ventilazione"
Me.lblVentActuatorAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbVentActuatorAddress
'
Me.cmbVentActuatorAddress.BackColor = System.Drawing.Color.Black
Me.cmbVentActuatorAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbVentActuatorAddress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbVentActuatorAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbVentActuatorAddress.ForeColor = System.Drawing.Color.White
Me.cmbVentActuatorAddress.FormattingEnabled = True
Me.cmbVentActuatorAddress.Location = New System.Drawing.Point(229, 140)
Me.cmbVentActuatorAddress.Margin = New System.Windows.Forms.Padding(4)
Me.cmbVentActuatorAddress.Name = "cmbVentActuatorAddress"
Me.cmbVentActuatorAddress.Size = New System.Drawing.Size(89, 23)
Me.cmbVentActuatorAddress.TabIndex = 64
'
'btnThermoFirstPage
'
Me.btnThermoFirstPage.ForeColor = System.Drawing.Color.Black
Me.btnThermoFirstPage.Location = New System.Drawing.Point(586, 279)
Me.btnThermoFirstPage.Name = "btnThermoFirstPage"
Me.btnThermoFirstPage.Size = New System.Drawing.Size(32, 23)
Me.btnThermoFirstPage.TabIndex = 63
Me.btnThermoFirstPage.Text = "<"
Me.btnThermoFirstPage.UseVisualStyleBackColor = True
'
'lblDeumidityActuatorType
'
Me.lblDeumidityActuatorType.AutoSize = True
Me.lblDeumidityActuatorType.ForeColor = System.Drawing.Color.Transparent
Me.lblDeumidityActuatorType.Location = New System.Drawing.Point(5, 113)
Me.lblDeumidityActuatorType.Name = "lblDeumidityActuatorType"
Me.lblDeumidityActuatorType.Size = New System.Drawing.Size(212, 15)
Me.lblDeumidityActuatorType.TabIndex = 38
Me.lblDeumidityActuatorType.Text = "Tipologia attuatore deumidificazione"
Me.lblDeumidityActuatorType.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbDeumidityActuatorType
'
Me.cmbDeumidityActuatorType.BackColor = System.Drawing.Color.Black
Me.cmbDeumidityActuatorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbDeumidityActuatorType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbDeumidityActuatorType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbDeumidityActuatorType.ForeColor = System.Drawing.Color.White
Me.cmbDeumidityActuatorType.FormattingEnabled = True
Me.cmbDeumidityActuatorType.Location = New System.Drawing.Point(229, 108)
Me.cmbDeumidityActuatorType.Margin = New System.Windows.Forms.Padding(4)
Me.cmbDeumidityActuatorType.Name = "cmbDeumidityActuatorType"
Me.cmbDeumidityActuatorType.Size = New System.Drawing.Size(89, 23)
Me.cmbDeumidityActuatorType.TabIndex = 37
'
'lblDeumidityActuatorAddress
'
Me.lblDeumidityActuatorAddress.AutoSize = True
Me.lblDeumidityActuatorAddress.ForeColor = System.Drawing.Color.Transparent
Me.lblDeumidityActuatorAddress.Location = New System.Drawing.Point(5, 80)
Me.lblDeumidityActuatorAddress.Name = "lblDeumidityActuatorAddress"
Me.lblDeumidityActuatorAddress.Size = New System.Drawing.Size(208, 15)
Me.lblDeumidityActuatorAddress.TabIndex = 36
Me.lblDeumidityActuatorAddress.Text = "Indirizzo attuatore deumidificazione"
Me.lblDeumidityActuatorAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbDeumidityActuatorAddress
'
Me.cmbDeumidityActuatorAddress.BackColor = System.Drawing.Color.Black
Me.cmbDeumidityActuatorAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbDeumidityActuatorAddress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbDeumidityActuatorAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbDeumidityActuatorAddress.ForeColor = System.Drawing.Color.White
Me.cmbDeumidityActuatorAddress.FormattingEnabled = True
Me.cmbDeumidityActuatorAddress.Location = New System.Drawing.Point(229, 76)
Me.cmbDeumidityActuatorAddress.Margin = New System.Windows.Forms.Padding(4)
Me.cmbDeumidityActuatorAddress.Name = "cmbDeumidityActuatorAddress"
Me.cmbDeumidityActuatorAddress.Size = New System.Drawing.Size(89, 23)
Me.cmbDeumidityActuatorAddress.TabIndex = 35
'
'lblThermoUmidityControAbil
'
Me.lblThermoUmidityControAbil.AutoSize = True
Me.lblThermoUmidityControAbil.ForeColor = System.Drawing.Color.Transparent
Me.lblThermoUmidityControAbil.Location = New System.Drawing.Point(5, 48)
Me.lblThermoUmidityControAbil.Name = "lblThermoUmidityControAbil"
Me.lblThermoUmidityControAbil.Size = New System.Drawing.Size(217, 15)
Me.lblThermoUmidityControAbil.TabIndex = 34
Me.lblThermoUmidityControAbil.Text = "Abilitazione controllo umidità (estate)"
Me.lblThermoUmidityControAbil.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'lblUmidity
'
Me.lblUmidity.AutoSize = True
Me.lblUmidity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblUmidity.ForeColor = System.Drawing.Color.Pink
Me.lblUmidity.Location = New System.Drawing.Point(124, 18)
Me.lblUmidity.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.lblUmidity.Name = "lblUmidity"
Me.lblUmidity.Size = New System.Drawing.Size(140, 15)
Me.lblUmidity.TabIndex = 33
Me.lblUmidity.Text = "GESTIONE UMIDITA'"
Me.lblUmidity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'cmbThermoUmidityControAbil
'
Me.cmbThermoUmidityControAbil.BackColor = System.Drawing.Color.Black
Me.cmbThermoUmidityControAbil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoUmidityControAbil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoUmidityControAbil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoUmidityControAbil.ForeColor = System.Drawing.Color.White
Me.cmbThermoUmidityControAbil.FormattingEnabled = True
Me.cmbThermoUmidityControAbil.Location = New System.Drawing.Point(229, 44)
Me.cmbThermoUmidityControAbil.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoUmidityControAbil.Name = "cmbThermoUmidityControAbil"
Me.cmbThermoUmidityControAbil.Size = New System.Drawing.Size(89, 23)
Me.cmbThermoUmidityControAbil.TabIndex = 3
'
'grpThermoIotOptionsPageSetDateTime
'
Me.grpThermoIotOptionsPageSetDateTime.BackColor = System.Drawing.Color.Transparent
Me.grpThermoIotOptionsPageSetDateTime.Controls.Add(Me.btnThermoIotOptionsPageSetDateTime)
Me.grpThermoIotOptionsPageSetDateTime.Controls.Add(Me.lblThermoIotOptionsPageDateTitle)
Me.grpThermoIotOptionsPageSetDateTime.Controls.Add(Me.lblThermoIotOptionsPageTimeTitle)
Me.grpThermoIotOptionsPageSetDateTime.Controls.Add(Me.cmbThermoIotOptionsPageSetMinute)
Me.grpThermoIotOptionsPageSetDateTime.Controls.Add(Me.cmbThermoIotOptionsPageSetHour)
Me.grpThermoIotOptionsPageSetDateTime.Controls.Add(Me.cmbThermoIotOptionsPageSetYear)
Me.grpThermoIotOptionsPageSetDateTime.Controls.Add(Me.cmbThermoIotOptionsPageSetMonth)
Me.grpThermoIotOptionsPageSetDateTime.Controls.Add(Me.cmbThermoIotOptionsPageSetDay)
Me.grpThermoIotOptionsPageSetDateTime.Enabled = False
Me.grpThermoIotOptionsPageSetDateTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.grpThermoIotOptionsPageSetDateTime.ForeColor = System.Drawing.Color.White
Me.grpThermoIotOptionsPageSetDateTime.Location = New System.Drawing.Point(8, 172)
Me.grpThermoIotOptionsPageSetDateTime.Margin = New System.Windows.Forms.Padding(4)
Me.grpThermoIotOptionsPageSetDateTime.Name = "grpThermoIotOptionsPageSetDateTime"
Me.grpThermoIotOptionsPageSetDateTime.Padding = New System.Windows.Forms.Padding(4)
Me.grpThermoIotOptionsPageSetDateTime.Size = New System.Drawing.Size(157, 154)
Me.grpThermoIotOptionsPageSetDateTime.TabIndex = 38
Me.grpThermoIotOptionsPageSetDateTime.TabStop = False
Me.grpThermoIotOptionsPageSetDateTime.Text = "Set Data/Ora"
'
'btnThermoIotOptionsPageSetDateTime
'
Me.btnThermoIotOptionsPageSetDateTime.ForeColor = System.Drawing.Color.Black
Me.btnThermoIotOptionsPageSetDateTime.Location = New System.Drawing.Point(50, 125)
Me.btnThermoIotOptionsPageSetDateTime.Name = "btnThermoIotOptionsPageSetDateTime"
Me.btnThermoIotOptionsPageSetDateTime.Size = New System.Drawing.Size(55, 23)
Me.btnThermoIotOptionsPageSetDateTime.TabIndex = 62
Me.btnThermoIotOptionsPageSetDateTime.Text = "Set"
Me.btnThermoIotOptionsPageSetDateTime.UseVisualStyleBackColor = True
'
'lblThermoIotOptionsPageDateTitle
'
Me.lblThermoIotOptionsPageDateTitle.AutoSize = True
Me.lblThermoIotOptionsPageDateTitle.ForeColor = System.Drawing.Color.DarkOrange
Me.lblThermoIotOptionsPageDateTitle.Location = New System.Drawing.Point(61, 18)
Me.lblThermoIotOptionsPageDateTitle.Name = "lblThermoIotOptionsPageDateTitle"
Me.lblThermoIotOptionsPageDateTitle.Size = New System.Drawing.Size(33, 15)
Me.lblThermoIotOptionsPageDateTitle.TabIndex = 61
Me.lblThermoIotOptionsPageDateTitle.Text = "Data"
'
'lblThermoIotOptionsPageTimeTitle
'
Me.lblThermoIotOptionsPageTimeTitle.AutoSize = True
Me.lblThermoIotOptionsPageTimeTitle.ForeColor = System.Drawing.Color.DarkOrange
Me.lblThermoIotOptionsPageTimeTitle.Location = New System.Drawing.Point(60, 70)
Me.lblThermoIotOptionsPageTimeTitle.Name = "lblThermoIotOptionsPageTimeTitle"
Me.lblThermoIotOptionsPageTimeTitle.Size = New System.Drawing.Size(28, 15)
Me.lblThermoIotOptionsPageTimeTitle.TabIndex = 60
Me.lblThermoIotOptionsPageTimeTitle.Text = "Ora"
'
'cmbThermoIotOptionsPageSetMinute
'
Me.cmbThermoIotOptionsPageSetMinute.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageSetMinute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageSetMinute.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageSetMinute.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageSetMinute.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageSetMinute.FormattingEnabled = True
Me.cmbThermoIotOptionsPageSetMinute.Location = New System.Drawing.Point(80, 90)
Me.cmbThermoIotOptionsPageSetMinute.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageSetMinute.Name = "cmbThermoIotOptionsPageSetMinute"
Me.cmbThermoIotOptionsPageSetMinute.Size = New System.Drawing.Size(44, 22)
Me.cmbThermoIotOptionsPageSetMinute.TabIndex = 58
'
'cmbThermoIotOptionsPageSetHour
'
Me.cmbThermoIotOptionsPageSetHour.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageSetHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageSetHour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageSetHour.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageSetHour.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageSetHour.FormattingEnabled = True
Me.cmbThermoIotOptionsPageSetHour.Location = New System.Drawing.Point(28, 90)
Me.cmbThermoIotOptionsPageSetHour.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageSetHour.Name = "cmbThermoIotOptionsPageSetHour"
Me.cmbThermoIotOptionsPageSetHour.Size = New System.Drawing.Size(44, 22)
Me.cmbThermoIotOptionsPageSetHour.TabIndex = 57
'
'cmbThermoIotOptionsPageSetYear
'
Me.cmbThermoIotOptionsPageSetYear.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageSetYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageSetYear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageSetYear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageSetYear.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageSetYear.FormattingEnabled = True
Me.cmbThermoIotOptionsPageSetYear.Location = New System.Drawing.Point(105, 41)
Me.cmbThermoIotOptionsPageSetYear.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageSetYear.Name = "cmbThermoIotOptionsPageSetYear"
Me.cmbThermoIotOptionsPageSetYear.Size = New System.Drawing.Size(44, 22)
Me.cmbThermoIotOptionsPageSetYear.TabIndex = 56
'
'cmbThermoIotOptionsPageSetMonth
'
Me.cmbThermoIotOptionsPageSetMonth.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageSetMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageSetMonth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageSetMonth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageSetMonth.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageSetMonth.FormattingEnabled = True
Me.cmbThermoIotOptionsPageSetMonth.Location = New System.Drawing.Point(55, 41)
Me.cmbThermoIotOptionsPageSetMonth.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageSetMonth.Name = "cmbThermoIotOptionsPageSetMonth"
Me.cmbThermoIotOptionsPageSetMonth.Size = New System.Drawing.Size(44, 22)
Me.cmbThermoIotOptionsPageSetMonth.TabIndex = 55
'
'cmbThermoIotOptionsPageSetDay
'
Me.cmbThermoIotOptionsPageSetDay.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageSetDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageSetDay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageSetDay.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageSetDay.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageSetDay.FormattingEnabled = True
Me.cmbThermoIotOptionsPageSetDay.Location = New System.Drawing.Point(3, 41)
Me.cmbThermoIotOptionsPageSetDay.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageSetDay.Name = "cmbThermoIotOptionsPageSetDay"
Me.cmbThermoIotOptionsPageSetDay.Size = New System.Drawing.Size(44, 22)
Me.cmbThermoIotOptionsPageSetDay.TabIndex = 54
'
'lblThermoIotOptionsPageProgResult
'
Me.lblThermoIotOptionsPageProgResult.BackColor = System.Drawing.Color.Transparent
Me.lblThermoIotOptionsPageProgResult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblThermoIotOptionsPageProgResult.ForeColor = System.Drawing.Color.Red
Me.lblThermoIotOptionsPageProgResult.Location = New System.Drawing.Point(800, 18)
Me.lblThermoIotOptionsPageProgResult.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.lblThermoIotOptionsPageProgResult.Name = "lblThermoIotOptionsPageProgResult"
Me.lblThermoIotOptionsPageProgResult.Size = New System.Drawing.Size(120, 18)
Me.lblThermoIotOptionsPageProgResult.TabIndex = 41
Me.lblThermoIotOptionsPageProgResult.Text = "XXXXX"
Me.lblThermoIotOptionsPageProgResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
Me.lblThermoIotOptionsPageProgResult.Visible = False
'
'btnThermoIotOptionsPagePageExit
'
Me.btnThermoIotOptionsPagePageExit.BackColor = System.Drawing.Color.Black
Me.btnThermoIotOptionsPagePageExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.btnThermoIotOptionsPagePageExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnThermoIotOptionsPagePageExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
Me.btnThermoIotOptionsPagePageExit.Image = CType(resources.GetObject("btnThermoIotOptionsPagePageExit.Image"), System.Drawing.Image)
Me.btnThermoIotOptionsPagePageExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
Me.btnThermoIotOptionsPagePageExit.Location = New System.Drawing.Point(803, 252)
Me.btnThermoIotOptionsPagePageExit.Margin = New System.Windows.Forms.Padding(4)
Me.btnThermoIotOptionsPagePageExit.Name = "btnThermoIotOptionsPagePageExit"
Me.btnThermoIotOptionsPagePageExit.Size = New System.Drawing.Size(112, 64)
Me.btnThermoIotOptionsPagePageExit.TabIndex = 40
Me.btnThermoIotOptionsPagePageExit.Text = "Annulla (Esci)"
Me.btnThermoIotOptionsPagePageExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
Me.btnThermoIotOptionsPagePageExit.UseVisualStyleBackColor = False
'
'btnThermoIotOptionsPageCommand
'
Me.btnThermoIotOptionsPageCommand.BackColor = System.Drawing.Color.Black
Me.btnThermoIotOptionsPageCommand.DialogResult = System.Windows.Forms.DialogResult.OK
Me.btnThermoIotOptionsPageCommand.Enabled = False
Me.btnThermoIotOptionsPageCommand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.btnThermoIotOptionsPageCommand.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnThermoIotOptionsPageCommand.ForeColor = System.Drawing.Color.Fuchsia
Me.btnThermoIotOptionsPageCommand.Image = My.Resources.Resources.Program_3
Me.btnThermoIotOptionsPageCommand.ImageAlign = System.Drawing.ContentAlignment.TopCenter
Me.btnThermoIotOptionsPageCommand.Location = New System.Drawing.Point(803, 185)
Me.btnThermoIotOptionsPageCommand.Margin = New System.Windows.Forms.Padding(4)
Me.btnThermoIotOptionsPageCommand.Name = "btnThermoIotOptionsPageCommand"
Me.btnThermoIotOptionsPageCommand.Size = New System.Drawing.Size(112, 64)
Me.btnThermoIotOptionsPageCommand.TabIndex = 39
Me.btnThermoIotOptionsPageCommand.Text = "Imposta Opzioni"
Me.btnThermoIotOptionsPageCommand.TextAlign = System.Drawing.ContentAlignment.BottomCenter
Me.btnThermoIotOptionsPageCommand.UseVisualStyleBackColor = False
'
'btnThermoIotOptionsPageInfoDataReq
'
Me.btnThermoIotOptionsPageInfoDataReq.BackColor = System.Drawing.Color.Black
Me.btnThermoIotOptionsPageInfoDataReq.Enabled = False
Me.btnThermoIotOptionsPageInfoDataReq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.btnThermoIotOptionsPageInfoDataReq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.btnThermoIotOptionsPageInfoDataReq.ForeColor = System.Drawing.Color.Yellow
Me.btnThermoIotOptionsPageInfoDataReq.ImageAlign = System.Drawing.ContentAlignment.TopCenter
Me.btnThermoIotOptionsPageInfoDataReq.Location = New System.Drawing.Point(803, 114)
Me.btnThermoIotOptionsPageInfoDataReq.Margin = New System.Windows.Forms.Padding(4)
Me.btnThermoIotOptionsPageInfoDataReq.Name = "btnThermoIotOptionsPageInfoDataReq"
Me.btnThermoIotOptionsPageInfoDataReq.Size = New System.Drawing.Size(112, 64)
Me.btnThermoIotOptionsPageInfoDataReq.TabIndex = 38
Me.btnThermoIotOptionsPageInfoDataReq.Text = "Leggi dati da dispositivo"
Me.btnThermoIotOptionsPageInfoDataReq.UseVisualStyleBackColor = False
'
'grpThermoIotOptionsPageMap
'
Me.grpThermoIotOptionsPageMap.BackColor = System.Drawing.Color.Transparent
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.btnThermoSecondPage)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label7)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageLedOff)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label4)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageRidLum)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label12)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageSyncroEnable)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label13)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.lblThermoIotOptionsPageOtherSettings)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageLocalLanguage)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label9)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageTimerManualTempMode)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label10)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.lblThermoIotOptionsPageTimerSettings)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label8)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageSummerAwayTemp)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label15)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageWintAwayTemp)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label5)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageSensTempType)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label6)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.lblThermoIotOptionsPageTemperatureSettings)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageTempUnit)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label3)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageUTC)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label2)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageDateTimeSettingMode)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label1)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.lblThermoIotOptionsPageDateTimeSetting)
Me.grpThermoIotOptionsPageMap.Controls.Add(Me.cmbThermoIotOptionsPageWinterSummerTime)
Me.grpThermoIotOptionsPageMap.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.grpThermoIotOptionsPageMap.ForeColor = System.Drawing.Color.DeepSkyBlue
Me.grpThermoIotOptionsPageMap.Location = New System.Drawing.Point(173, 18)
Me.grpThermoIotOptionsPageMap.Margin = New System.Windows.Forms.Padding(4)
Me.grpThermoIotOptionsPageMap.Name = "grpThermoIotOptionsPageMap"
Me.grpThermoIotOptionsPageMap.Padding = New System.Windows.Forms.Padding(4)
Me.grpThermoIotOptionsPageMap.Size = New System.Drawing.Size(622, 308)
Me.grpThermoIotOptionsPageMap.TabIndex = 12
Me.grpThermoIotOptionsPageMap.TabStop = False
'
'btnThermoSecondPage
'
Me.btnThermoSecondPage.ForeColor = System.Drawing.Color.Black
Me.btnThermoSecondPage.Location = New System.Drawing.Point(586, 279)
Me.btnThermoSecondPage.Name = "btnThermoSecondPage"
Me.btnThermoSecondPage.Size = New System.Drawing.Size(32, 23)
Me.btnThermoSecondPage.TabIndex = 63
Me.btnThermoSecondPage.Text = ">"
Me.btnThermoSecondPage.UseVisualStyleBackColor = True
'
'Label7
'
Me.Label7.AutoSize = True
Me.Label7.ForeColor = System.Drawing.Color.Transparent
Me.Label7.Location = New System.Drawing.Point(5, 241)
Me.Label7.Name = "Label7"
Me.Label7.Size = New System.Drawing.Size(126, 15)
Me.Label7.TabIndex = 61
Me.Label7.Text = "Spegnimento Display"
Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbThermoIotOptionsPageLedOff
'
Me.cmbThermoIotOptionsPageLedOff.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageLedOff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageLedOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageLedOff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageLedOff.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageLedOff.FormattingEnabled = True
Me.cmbThermoIotOptionsPageLedOff.Location = New System.Drawing.Point(155, 241)
Me.cmbThermoIotOptionsPageLedOff.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageLedOff.Name = "cmbThermoIotOptionsPageLedOff"
Me.cmbThermoIotOptionsPageLedOff.Size = New System.Drawing.Size(124, 23)
Me.cmbThermoIotOptionsPageLedOff.TabIndex = 60
'
'Label4
'
Me.Label4.AutoSize = True
Me.Label4.ForeColor = System.Drawing.Color.Transparent
Me.Label4.Location = New System.Drawing.Point(5, 210)
Me.Label4.Name = "Label4"
Me.Label4.Size = New System.Drawing.Size(105, 15)
Me.Label4.TabIndex = 59
Me.Label4.Text = "Rid. Lumisità LED"
Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbThermoIotOptionsPageRidLum
'
Me.cmbThermoIotOptionsPageRidLum.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageRidLum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageRidLum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageRidLum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageRidLum.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageRidLum.FormattingEnabled = True
Me.cmbThermoIotOptionsPageRidLum.Location = New System.Drawing.Point(155, 210)
Me.cmbThermoIotOptionsPageRidLum.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageRidLum.Name = "cmbThermoIotOptionsPageRidLum"
Me.cmbThermoIotOptionsPageRidLum.Size = New System.Drawing.Size(124, 23)
Me.cmbThermoIotOptionsPageRidLum.TabIndex = 58
'
'Label12
'
Me.Label12.AutoSize = True
Me.Label12.ForeColor = System.Drawing.Color.Transparent
Me.Label12.Location = New System.Drawing.Point(7, 272)
Me.Label12.Name = "Label12"
Me.Label12.Size = New System.Drawing.Size(120, 15)
Me.Label12.TabIndex = 57
Me.Label12.Text = "Sincro App - Display"
Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
Me.Label12.Visible = False
'
'cmbThermoIotOptionsPageSyncroEnable
'
Me.cmbThermoIotOptionsPageSyncroEnable.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageSyncroEnable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageSyncroEnable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageSyncroEnable.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageSyncroEnable.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageSyncroEnable.FormattingEnabled = True
Me.cmbThermoIotOptionsPageSyncroEnable.Location = New System.Drawing.Point(155, 272)
Me.cmbThermoIotOptionsPageSyncroEnable.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageSyncroEnable.Name = "cmbThermoIotOptionsPageSyncroEnable"
Me.cmbThermoIotOptionsPageSyncroEnable.Size = New System.Drawing.Size(124, 23)
Me.cmbThermoIotOptionsPageSyncroEnable.TabIndex = 56
Me.cmbThermoIotOptionsPageSyncroEnable.Visible = False
'
'Label13
'
Me.Label13.AutoSize = True
Me.Label13.ForeColor = System.Drawing.Color.Transparent
Me.Label13.Location = New System.Drawing.Point(5, 179)
Me.Label13.Name = "Label13"
Me.Label13.Size = New System.Drawing.Size(45, 15)
Me.Label13.TabIndex = 55
Me.Label13.Text = "Lingua"
Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
'
'lblThermoIotOptionsPageOtherSettings
'
Me.lblThermoIotOptionsPageOtherSettings.AutoSize = True
Me.lblThermoIotOptionsPageOtherSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblThermoIotOptionsPageOtherSettings.ForeColor = System.Drawing.Color.Goldenrod
Me.lblThermoIotOptionsPageOtherSettings.Location = New System.Drawing.Point(124, 154)
Me.lblThermoIotOptionsPageOtherSettings.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.lblThermoIotOptionsPageOtherSettings.Name = "lblThermoIotOptionsPageOtherSettings"
Me.lblThermoIotOptionsPageOtherSettings.Size = New System.Drawing.Size(154, 15)
Me.lblThermoIotOptionsPageOtherSettings.TabIndex = 54
Me.lblThermoIotOptionsPageOtherSettings.Text = "ALTRE IMPOSTAZIONI:"
Me.lblThermoIotOptionsPageOtherSettings.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'cmbThermoIotOptionsPageLocalLanguage
'
Me.cmbThermoIotOptionsPageLocalLanguage.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageLocalLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageLocalLanguage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageLocalLanguage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageLocalLanguage.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageLocalLanguage.FormattingEnabled = True
Me.cmbThermoIotOptionsPageLocalLanguage.Location = New System.Drawing.Point(155, 179)
Me.cmbThermoIotOptionsPageLocalLanguage.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageLocalLanguage.Name = "cmbThermoIotOptionsPageLocalLanguage"
Me.cmbThermoIotOptionsPageLocalLanguage.Size = New System.Drawing.Size(124, 23)
Me.cmbThermoIotOptionsPageLocalLanguage.TabIndex = 53
'
'Label9
'
Me.Label9.AutoSize = True
Me.Label9.ForeColor = System.Drawing.Color.Transparent
Me.Label9.Location = New System.Drawing.Point(305, 243)
Me.Label9.Name = "Label9"
Me.Label9.Size = New System.Drawing.Size(171, 15)
Me.Label9.TabIndex = 52
Me.Label9.Text = "Durata modalità manuale (m)"
Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
Me.Label9.Visible = False
'
'cmbThermoIotOptionsPageTimerManualTempMode
'
Me.cmbThermoIotOptionsPageTimerManualTempMode.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageTimerManualTempMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageTimerManualTempMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageTimerManualTempMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageTimerManualTempMode.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageTimerManualTempMode.FormattingEnabled = True
Me.cmbThermoIotOptionsPageTimerManualTempMode.Location = New System.Drawing.Point(497, 239)
Me.cmbThermoIotOptionsPageTimerManualTempMode.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageTimerManualTempMode.Name = "cmbThermoIotOptionsPageTimerManualTempMode"
Me.cmbThermoIotOptionsPageTimerManualTempMode.Size = New System.Drawing.Size(121, 23)
Me.cmbThermoIotOptionsPageTimerManualTempMode.TabIndex = 51
Me.cmbThermoIotOptionsPageTimerManualTempMode.Visible = False
'
'Label10
'
Me.Label10.AutoSize = True
Me.Label10.ForeColor = System.Drawing.Color.Transparent
Me.Label10.Location = New System.Drawing.Point(305, 212)
Me.Label10.Name = "Label10"
Me.Label10.Size = New System.Drawing.Size(187, 15)
Me.Label10.TabIndex = 50
Me.Label10.Text = "Ritardo riduzione luminosità (m)"
Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'lblThermoIotOptionsPageTimerSettings
'
Me.lblThermoIotOptionsPageTimerSettings.AutoSize = True
Me.lblThermoIotOptionsPageTimerSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblThermoIotOptionsPageTimerSettings.ForeColor = System.Drawing.Color.Fuchsia
Me.lblThermoIotOptionsPageTimerSettings.Location = New System.Drawing.Point(424, 183)
Me.lblThermoIotOptionsPageTimerSettings.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.lblThermoIotOptionsPageTimerSettings.Name = "lblThermoIotOptionsPageTimerSettings"
Me.lblThermoIotOptionsPageTimerSettings.Size = New System.Drawing.Size(163, 15)
Me.lblThermoIotOptionsPageTimerSettings.TabIndex = 49
Me.lblThermoIotOptionsPageTimerSettings.Text = "IMPOSTAZIONI TIMERS:"
Me.lblThermoIotOptionsPageTimerSettings.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'cmbThermoIotOptionsPageTimeDisplayLedStandBy
'
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.FormattingEnabled = True
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.Location = New System.Drawing.Point(497, 208)
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.Name = "cmbThermoIotOptionsPageTimeDisplayLedStandBy"
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.Size = New System.Drawing.Size(121, 23)
Me.cmbThermoIotOptionsPageTimeDisplayLedStandBy.TabIndex = 48
'
'Label8
'
Me.Label8.AutoSize = True
Me.Label8.ForeColor = System.Drawing.Color.Transparent
Me.Label8.Location = New System.Drawing.Point(354, 142)
Me.Label8.Name = "Label8"
Me.Label8.Size = New System.Drawing.Size(120, 15)
Me.Label8.TabIndex = 47
Me.Label8.Text = "Set Away Estate(°C)"
Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbThermoIotOptionsPageSummerAwayTemp
'
Me.cmbThermoIotOptionsPageSummerAwayTemp.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageSummerAwayTemp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageSummerAwayTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageSummerAwayTemp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageSummerAwayTemp.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageSummerAwayTemp.FormattingEnabled = True
Me.cmbThermoIotOptionsPageSummerAwayTemp.Location = New System.Drawing.Point(493, 139)
Me.cmbThermoIotOptionsPageSummerAwayTemp.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageSummerAwayTemp.Name = "cmbThermoIotOptionsPageSummerAwayTemp"
Me.cmbThermoIotOptionsPageSummerAwayTemp.Size = New System.Drawing.Size(124, 23)
Me.cmbThermoIotOptionsPageSummerAwayTemp.TabIndex = 46
'
'Label15
'
Me.Label15.AutoSize = True
Me.Label15.ForeColor = System.Drawing.Color.Transparent
Me.Label15.Location = New System.Drawing.Point(354, 113)
Me.Label15.Name = "Label15"
Me.Label15.Size = New System.Drawing.Size(129, 15)
Me.Label15.TabIndex = 45
Me.Label15.Text = "Set Away Inverno (°C)"
Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
'
'cmbThermoIotOptionsPageWintAwayTemp
'
Me.cmbThermoIotOptionsPageWintAwayTemp.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageWintAwayTemp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageWintAwayTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageWintAwayTemp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageWintAwayTemp.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageWintAwayTemp.FormattingEnabled = True
Me.cmbThermoIotOptionsPageWintAwayTemp.Location = New System.Drawing.Point(493, 108)
Me.cmbThermoIotOptionsPageWintAwayTemp.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageWintAwayTemp.Name = "cmbThermoIotOptionsPageWintAwayTemp"
Me.cmbThermoIotOptionsPageWintAwayTemp.Size = New System.Drawing.Size(124, 23)
Me.cmbThermoIotOptionsPageWintAwayTemp.TabIndex = 44
'
'Label5
'
Me.Label5.AutoSize = True
Me.Label5.ForeColor = System.Drawing.Color.Transparent
Me.Label5.Location = New System.Drawing.Point(354, 80)
Me.Label5.Name = "Label5"
Me.Label5.Size = New System.Drawing.Size(81, 15)
Me.Label5.TabIndex = 43
Me.Label5.Text = "Tipo sensore"
Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
'
'cmbThermoIotOptionsPageSensTempType
'
Me.cmbThermoIotOptionsPageSensTempType.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageSensTempType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageSensTempType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageSensTempType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageSensTempType.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageSensTempType.FormattingEnabled = True
Me.cmbThermoIotOptionsPageSensTempType.Location = New System.Drawing.Point(493, 76)
Me.cmbThermoIotOptionsPageSensTempType.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageSensTempType.Name = "cmbThermoIotOptionsPageSensTempType"
Me.cmbThermoIotOptionsPageSensTempType.Size = New System.Drawing.Size(124, 23)
Me.cmbThermoIotOptionsPageSensTempType.TabIndex = 42
'
'Label6
'
Me.Label6.AutoSize = True
Me.Label6.ForeColor = System.Drawing.Color.Transparent
Me.Label6.Location = New System.Drawing.Point(354, 48)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(92, 15)
Me.Label6.TabIndex = 41
Me.Label6.Text = "Unità di misura"
Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
'
'lblThermoIotOptionsPageTemperatureSettings
'
Me.lblThermoIotOptionsPageTemperatureSettings.AutoSize = True
Me.lblThermoIotOptionsPageTemperatureSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblThermoIotOptionsPageTemperatureSettings.ForeColor = System.Drawing.Color.Lime
Me.lblThermoIotOptionsPageTemperatureSettings.Location = New System.Drawing.Point(391, 18)
Me.lblThermoIotOptionsPageTemperatureSettings.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.lblThermoIotOptionsPageTemperatureSettings.Name = "lblThermoIotOptionsPageTemperatureSettings"
Me.lblThermoIotOptionsPageTemperatureSettings.Size = New System.Drawing.Size(212, 15)
Me.lblThermoIotOptionsPageTemperatureSettings.TabIndex = 40
Me.lblThermoIotOptionsPageTemperatureSettings.Text = "IMPOSTAZIONI TEMPERATURA:"
Me.lblThermoIotOptionsPageTemperatureSettings.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'cmbThermoIotOptionsPageTempUnit
'
Me.cmbThermoIotOptionsPageTempUnit.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageTempUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageTempUnit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageTempUnit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageTempUnit.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageTempUnit.FormattingEnabled = True
Me.cmbThermoIotOptionsPageTempUnit.Location = New System.Drawing.Point(493, 44)
Me.cmbThermoIotOptionsPageTempUnit.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageTempUnit.Name = "cmbThermoIotOptionsPageTempUnit"
Me.cmbThermoIotOptionsPageTempUnit.Size = New System.Drawing.Size(124, 23)
Me.cmbThermoIotOptionsPageTempUnit.TabIndex = 39
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.ForeColor = System.Drawing.Color.Transparent
Me.Label3.Location = New System.Drawing.Point(5, 113)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(73, 15)
Me.Label3.TabIndex = 38
Me.Label3.Text = "Fuso Orario"
Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbThermoIotOptionsPageUTC
'
Me.cmbThermoIotOptionsPageUTC.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageUTC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageUTC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageUTC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageUTC.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageUTC.FormattingEnabled = True
Me.cmbThermoIotOptionsPageUTC.Location = New System.Drawing.Point(178, 108)
Me.cmbThermoIotOptionsPageUTC.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageUTC.Name = "cmbThermoIotOptionsPageUTC"
Me.cmbThermoIotOptionsPageUTC.Size = New System.Drawing.Size(140, 23)
Me.cmbThermoIotOptionsPageUTC.TabIndex = 37
'
'Label2
'
Me.Label2.AutoSize = True
Me.Label2.ForeColor = System.Drawing.Color.Transparent
Me.Label2.Location = New System.Drawing.Point(5, 80)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(144, 15)
Me.Label2.TabIndex = 36
Me.Label2.Text = "Modalità aggiornamento"
Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbThermoIotOptionsPageDateTimeSettingMode
'
Me.cmbThermoIotOptionsPageDateTimeSettingMode.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageDateTimeSettingMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageDateTimeSettingMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageDateTimeSettingMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageDateTimeSettingMode.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageDateTimeSettingMode.FormattingEnabled = True
Me.cmbThermoIotOptionsPageDateTimeSettingMode.Location = New System.Drawing.Point(178, 76)
Me.cmbThermoIotOptionsPageDateTimeSettingMode.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageDateTimeSettingMode.Name = "cmbThermoIotOptionsPageDateTimeSettingMode"
Me.cmbThermoIotOptionsPageDateTimeSettingMode.Size = New System.Drawing.Size(140, 23)
Me.cmbThermoIotOptionsPageDateTimeSettingMode.TabIndex = 35
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.ForeColor = System.Drawing.Color.Transparent
Me.Label1.Location = New System.Drawing.Point(5, 48)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(104, 15)
Me.Label1.TabIndex = 34
Me.Label1.Text = "Ora solare/legale"
Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'lblThermoIotOptionsPageDateTimeSetting
'
Me.lblThermoIotOptionsPageDateTimeSetting.AutoSize = True
Me.lblThermoIotOptionsPageDateTimeSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblThermoIotOptionsPageDateTimeSetting.ForeColor = System.Drawing.Color.DeepSkyBlue
Me.lblThermoIotOptionsPageDateTimeSetting.Location = New System.Drawing.Point(124, 18)
Me.lblThermoIotOptionsPageDateTimeSetting.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.lblThermoIotOptionsPageDateTimeSetting.Name = "lblThermoIotOptionsPageDateTimeSetting"
Me.lblThermoIotOptionsPageDateTimeSetting.Size = New System.Drawing.Size(177, 15)
Me.lblThermoIotOptionsPageDateTimeSetting.TabIndex = 33
Me.lblThermoIotOptionsPageDateTimeSetting.Text = "IMPOSTAZIONI DATA/ORA:"
Me.lblThermoIotOptionsPageDateTimeSetting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'cmbThermoIotOptionsPageWinterSummerTime
'
Me.cmbThermoIotOptionsPageWinterSummerTime.BackColor = System.Drawing.Color.Black
Me.cmbThermoIotOptionsPageWinterSummerTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoIotOptionsPageWinterSummerTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoIotOptionsPageWinterSummerTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoIotOptionsPageWinterSummerTime.ForeColor = System.Drawing.Color.White
Me.cmbThermoIotOptionsPageWinterSummerTime.FormattingEnabled = True
Me.cmbThermoIotOptionsPageWinterSummerTime.Location = New System.Drawing.Point(178, 44)
Me.cmbThermoIotOptionsPageWinterSummerTime.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoIotOptionsPageWinterSummerTime.Name = "cmbThermoIotOptionsPageWinterSummerTime"
Me.cmbThermoIotOptionsPageWinterSummerTime.Size = New System.Drawing.Size(140, 23)
Me.cmbThermoIotOptionsPageWinterSummerTime.TabIndex = 3
'
'grpThermoIotOptionsPageDevInfo
'
Me.grpThermoIotOptionsPageDevInfo.BackColor = System.Drawing.Color.Transparent
Me.grpThermoIotOptionsPageDevInfo.Controls.Add(Me.lblThermoIotOptionsPageUidValue)
Me.grpThermoIotOptionsPageDevInfo.Controls.Add(Me.lblThermoIotOptionsPageAveAddressValue)
Me.grpThermoIotOptionsPageDevInfo.Controls.Add(Me.lblThemoIotOptionsPageUabcValue)
Me.grpThermoIotOptionsPageDevInfo.Controls.Add(Me.lblThermoIotOptionsPageUidTitle)
Me.grpThermoIotOptionsPageDevInfo.Controls.Add(Me.lblThermoIotOptionsPageAveAddressTitle)
Me.grpThermoIotOptionsPageDevInfo.Controls.Add(Me.lblThermoIotOptionsPageUabcTitle)
Me.grpThermoIotOptionsPageDevInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.grpThermoIotOptionsPageDevInfo.ForeColor = System.Drawing.Color.White
Me.grpThermoIotOptionsPageDevInfo.Location = New System.Drawing.Point(8, 18)
Me.grpThermoIotOptionsPageDevInfo.Margin = New System.Windows.Forms.Padding(4)
Me.grpThermoIotOptionsPageDevInfo.Name = "grpThermoIotOptionsPageDevInfo"
Me.grpThermoIotOptionsPageDevInfo.Padding = New System.Windows.Forms.Padding(4)
Me.grpThermoIotOptionsPageDevInfo.Size = New System.Drawing.Size(157, 146)
Me.grpThermoIotOptionsPageDevInfo.TabIndex = 37
Me.grpThermoIotOptionsPageDevInfo.TabStop = False
Me.grpThermoIotOptionsPageDevInfo.Text = "Informazioni dispositivo"
'
'lblThermoIotOptionsPageUidValue
'
Me.lblThermoIotOptionsPageUidValue.AutoSize = True
Me.lblThermoIotOptionsPageUidValue.Location = New System.Drawing.Point(12, 125)
Me.lblThermoIotOptionsPageUidValue.Name = "lblThermoIotOptionsPageUidValue"
Me.lblThermoIotOptionsPageUidValue.Size = New System.Drawing.Size(26, 15)
Me.lblThermoIotOptionsPageUidValue.TabIndex = 5
Me.lblThermoIotOptionsPageUidValue.Text = "UID"
Me.lblThermoIotOptionsPageUidValue.Visible = False
'
'lblThermoIotOptionsPageAveAddressValue
'
Me.lblThermoIotOptionsPageAveAddressValue.AutoSize = True
Me.lblThermoIotOptionsPageAveAddressValue.Location = New System.Drawing.Point(9, 80)
Me.lblThermoIotOptionsPageAveAddressValue.Name = "lblThermoIotOptionsPageAveAddressValue"
Me.lblThermoIotOptionsPageAveAddressValue.Size = New System.Drawing.Size(99, 15)
Me.lblThermoIotOptionsPageAveAddressValue.TabIndex = 4
Me.lblThermoIotOptionsPageAveAddressValue.Text = "Indirizzo Avebus"
'
'lblThemoIotOptionsPageUabcValue
'
Me.lblThemoIotOptionsPageUabcValue.AutoSize = True
Me.lblThemoIotOptionsPageUabcValue.Location = New System.Drawing.Point(8, 35)
Me.lblThemoIotOptionsPageUabcValue.Name = "lblThemoIotOptionsPageUabcValue"
Me.lblThemoIotOptionsPageUabcValue.Size = New System.Drawing.Size(39, 15)
Me.lblThemoIotOptionsPageUabcValue.TabIndex = 3
Me.lblThemoIotOptionsPageUabcValue.Text = "UABC"
'
'lblThermoIotOptionsPageUidTitle
'
Me.lblThermoIotOptionsPageUidTitle.AutoSize = True
Me.lblThermoIotOptionsPageUidTitle.ForeColor = System.Drawing.Color.DarkOrange
Me.lblThermoIotOptionsPageUidTitle.Location = New System.Drawing.Point(12, 109)
Me.lblThermoIotOptionsPageUidTitle.Name = "lblThermoIotOptionsPageUidTitle"
Me.lblThermoIotOptionsPageUidTitle.Size = New System.Drawing.Size(29, 15)
Me.lblThermoIotOptionsPageUidTitle.TabIndex = 2
Me.lblThermoIotOptionsPageUidTitle.Text = "UID:"
Me.lblThermoIotOptionsPageUidTitle.Visible = False
'
'lblThermoIotOptionsPageAveAddressTitle
'
Me.lblThermoIotOptionsPageAveAddressTitle.AutoSize = True
Me.lblThermoIotOptionsPageAveAddressTitle.ForeColor = System.Drawing.Color.DarkOrange
Me.lblThermoIotOptionsPageAveAddressTitle.Location = New System.Drawing.Point(8, 63)
Me.lblThermoIotOptionsPageAveAddressTitle.Name = "lblThermoIotOptionsPageAveAddressTitle"
Me.lblThermoIotOptionsPageAveAddressTitle.Size = New System.Drawing.Size(102, 15)
Me.lblThermoIotOptionsPageAveAddressTitle.TabIndex = 1
Me.lblThermoIotOptionsPageAveAddressTitle.Text = "Indirizzo Avebus:"
'
'lblThermoIotOptionsPageUabcTitle
'
Me.lblThermoIotOptionsPageUabcTitle.AutoSize = True
Me.lblThermoIotOptionsPageUabcTitle.ForeColor = System.Drawing.Color.DarkOrange
Me.lblThermoIotOptionsPageUabcTitle.Location = New System.Drawing.Point(8, 19)
Me.lblThermoIotOptionsPageUabcTitle.Name = "lblThermoIotOptionsPageUabcTitle"
Me.lblThermoIotOptionsPageUabcTitle.Size = New System.Drawing.Size(42, 15)
Me.lblThermoIotOptionsPageUabcTitle.TabIndex = 0
Me.lblThermoIotOptionsPageUabcTitle.Text = "UABC:"
'
'pnlTermoHotel
'
Me.pnlTermoHotel.Controls.Add(Me.lblThermoHotelLocalVariation)
Me.pnlTermoHotel.Controls.Add(Me.cmbThermoHotelLocalVariation)
Me.pnlTermoHotel.Controls.Add(Me.lblThermoHotelControAbil)
Me.pnlTermoHotel.Controls.Add(Me.lblThermoHotelMode)
Me.pnlTermoHotel.Controls.Add(Me.cmbThermoHotelControAbil)
Me.pnlTermoHotel.Location = New System.Drawing.Point(326, 116)
Me.pnlTermoHotel.Name = "pnlTermoHotel"
Me.pnlTermoHotel.Size = New System.Drawing.Size(288, 96)
Me.pnlTermoHotel.TabIndex = 74
'
'lblThermoHotelLocalVariation
'
Me.lblThermoHotelLocalVariation.AutoSize = True
Me.lblThermoHotelLocalVariation.ForeColor = System.Drawing.Color.Transparent
Me.lblThermoHotelLocalVariation.Location = New System.Drawing.Point(3, 67)
Me.lblThermoHotelLocalVariation.Name = "lblThermoHotelLocalVariation"
Me.lblThermoHotelLocalVariation.Size = New System.Drawing.Size(163, 15)
Me.lblThermoHotelLocalVariation.TabIndex = 73
Me.lblThermoHotelLocalVariation.Text = "Variazione locale ammessa"
Me.lblThermoHotelLocalVariation.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'cmbThermoHotelLocalVariation
'
Me.cmbThermoHotelLocalVariation.BackColor = System.Drawing.Color.Black
Me.cmbThermoHotelLocalVariation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoHotelLocalVariation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoHotelLocalVariation.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoHotelLocalVariation.ForeColor = System.Drawing.Color.White
Me.cmbThermoHotelLocalVariation.FormattingEnabled = True
Me.cmbThermoHotelLocalVariation.Location = New System.Drawing.Point(191, 67)
Me.cmbThermoHotelLocalVariation.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoHotelLocalVariation.Name = "cmbThermoHotelLocalVariation"
Me.cmbThermoHotelLocalVariation.Size = New System.Drawing.Size(95, 23)
Me.cmbThermoHotelLocalVariation.TabIndex = 72
'
'lblThermoHotelControAbil
'
Me.lblThermoHotelControAbil.AutoSize = True
Me.lblThermoHotelControAbil.ForeColor = System.Drawing.Color.Transparent
Me.lblThermoHotelControAbil.Location = New System.Drawing.Point(3, 36)
Me.lblThermoHotelControAbil.Name = "lblThermoHotelControAbil"
Me.lblThermoHotelControAbil.Size = New System.Drawing.Size(155, 15)
Me.lblThermoHotelControAbil.TabIndex = 71
Me.lblThermoHotelControAbil.Text = "Abilitazione modalità hotel"
Me.lblThermoHotelControAbil.TextAlign = System.Drawing.ContentAlignment.TopCenter
'
'lblThermoHotelMode
'
Me.lblThermoHotelMode.AutoSize = True
Me.lblThermoHotelMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblThermoHotelMode.ForeColor = System.Drawing.Color.LightSeaGreen
Me.lblThermoHotelMode.Location = New System.Drawing.Point(67, 7)
Me.lblThermoHotelMode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
Me.lblThermoHotelMode.Name = "lblThermoHotelMode"
Me.lblThermoHotelMode.Size = New System.Drawing.Size(128, 15)
Me.lblThermoHotelMode.TabIndex = 70
Me.lblThermoHotelMode.Text = "MODALITA' HOTEL"
Me.lblThermoHotelMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'cmbThermoHotelControAbil
'
Me.cmbThermoHotelControAbil.BackColor = System.Drawing.Color.Black
Me.cmbThermoHotelControAbil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbThermoHotelControAbil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
Me.cmbThermoHotelControAbil.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbThermoHotelControAbil.ForeColor = System.Drawing.Color.White
Me.cmbThermoHotelControAbil.FormattingEnabled = True
Me.cmbThermoHotelControAbil.Location = New System.Drawing.Point(191, 36)
Me.cmbThermoHotelControAbil.Margin = New System.Windows.Forms.Padding(4)
Me.cmbThermoHotelControAbil.Name = "cmbThermoHotelControAbil"
Me.cmbThermoHotelControAbil.Size = New System.Drawing.Size(95, 23)
Me.cmbThermoHotelControAbil.TabIndex = 69
'
'frmThermoIotOptionsPage
'
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
Me.ClientSize = New System.Drawing.Size(930, 340)
Me.Controls.Add(Me.grpThermoIotOptionsPage)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
Me.Location = New System.Drawing.Point(1, 73)
Me.MaximumSize = New System.Drawing.Size(930, 340)
Me.MinimumSize = New System.Drawing.Size(930, 340)
Me.Name = "frmThermoIotOptionsPage"
Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
Me.Text = "Opzioni termostato Iot"
Me.grpThermoIotOptionsPage.ResumeLayout(False)
Me.grpThermoIotOptionsPageMap2.ResumeLayout(False)
Me.grpThermoIotOptionsPageMap2.PerformLayout()
Me.pnlTermoProfile.ResumeLayout(False)
Me.pnlTermoProfile.PerformLayout()
Me.grpThermoIotOptionsPageSetDateTime.ResumeLayout(False)
Me.grpThermoIotOptionsPageSetDateTime.PerformLayout()
Me.grpThermoIotOptionsPageMap.ResumeLayout(False)
Me.grpThermoIotOptionsPageMap.PerformLayout()
Me.grpThermoIotOptionsPageDevInfo.ResumeLayout(False)
Me.grpThermoIotOptionsPageDevInfo.PerformLayout()
Me.pnlTermoHotel.ResumeLayout(False)
Me.pnlTermoHotel.PerformLayout()
Me.ResumeLayout(False)

End Sub
End Class
