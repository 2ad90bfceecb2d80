<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataAcccesConf
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataAcccesConf))
        Me.grpCardReaderConfiguration = New System.Windows.Forms.GroupBox()
        Me.lblDataAcceConf = New System.Windows.Forms.Label()
        Me.btnWriteCardReaderAccesData = New System.Windows.Forms.Button()
        Me.btnReadCardReaderAccesData = New System.Windows.Forms.Button()
        Me.grpThermoIotOptionsPageSetDateTime = New System.Windows.Forms.GroupBox()
        Me.btnCardReaderAccesDataPagePageExit = New System.Windows.Forms.Button()
        Me.btnReadCardReaderSetClientCode = New System.Windows.Forms.Button()
        Me.grpCardReaderAccesData = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkSetAccessDataMode = New System.Windows.Forms.CheckBox()
        Me.chkResetValuesEver = New System.Windows.Forms.CheckBox()
        Me.lblActualClientCode = New System.Windows.Forms.Label()
        Me.lblCurrentClientCode = New System.Windows.Forms.Label()
        Me.lblPlantCode = New System.Windows.Forms.Label()
        Me.lblSubPlantCode = New System.Windows.Forms.Label()
        Me.lblZone = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblPayAreaNumber = New System.Windows.Forms.Label()
        Me.lblCommonAreaNumber = New System.Windows.Forms.Label()
        Me.lblRoomNumber = New System.Windows.Forms.Label()
        Me.txbPlantCode = New System.Windows.Forms.TextBox()
        Me.txbSubPlantCode = New System.Windows.Forms.TextBox()
        Me.txbZonePlant = New System.Windows.Forms.TextBox()
        Me.txbRoomNumber = New System.Windows.Forms.TextBox()
        Me.txbCommonAreaNumber = New System.Windows.Forms.TextBox()
        Me.txbPayAreaNumber = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cbSaveInFlash = New System.Windows.Forms.CheckBox()
        Me.cbSuperclient = New System.Windows.Forms.CheckBox()
        Me.cbMaintenance = New System.Windows.Forms.CheckBox()
        Me.cbSecurity = New System.Windows.Forms.CheckBox()
        Me.cbMaid = New System.Windows.Forms.CheckBox()
        Me.cblocalControl = New System.Windows.Forms.CheckBox()
        Me.cbClient = New System.Windows.Forms.CheckBox()
        Me.cmbReaderSupervisionTime = New System.Windows.Forms.ComboBox()
        Me.rdbReaderSupervisionCommands = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbCardReaderAccesDataREL2Commad = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbCardReaderAccesDataREL1Commad = New System.Windows.Forms.ComboBox()
        Me.cmbCardReaderAccesDataDndMkrCommads = New System.Windows.Forms.ComboBox()
        Me.chkwriteCommandForAllFamily = New System.Windows.Forms.CheckBox()
        Me.rdbReaderCommands = New System.Windows.Forms.RadioButton()
        Me.rdbClientData = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txbNewClientCode = New System.Windows.Forms.TextBox()
        Me.cmbCardReaderAccesDataCheckInCommand = New System.Windows.Forms.ComboBox()
        Me.grpCardReaderConfigurationInfo = New System.Windows.Forms.GroupBox()
        Me.lblCardReaderAccesDataUidValue = New System.Windows.Forms.Label()
        Me.lblCardReaderAccesDataAveAddressValue = New System.Windows.Forms.Label()
        Me.lblCardReaderAccesDataPageUabcValue = New System.Windows.Forms.Label()
        Me.lblCardReaderAccesDataPagUidTitle = New System.Windows.Forms.Label()
        Me.lblCardReaderAccesDataPagsAveAddressTitle = New System.Windows.Forms.Label()
        Me.lblCardReaderAccesDataPagsUabcTitle = New System.Windows.Forms.Label()
        Me.grpCardReaderConfiguration.SuspendLayout()
        Me.grpCardReaderAccesData.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.grpCardReaderConfigurationInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpCardReaderConfiguration
        '
        Me.grpCardReaderConfiguration.BackColor = System.Drawing.Color.Transparent
        Me.grpCardReaderConfiguration.Controls.Add(Me.lblDataAcceConf)
        Me.grpCardReaderConfiguration.Controls.Add(Me.btnWriteCardReaderAccesData)
        Me.grpCardReaderConfiguration.Controls.Add(Me.btnReadCardReaderAccesData)
        Me.grpCardReaderConfiguration.Controls.Add(Me.grpThermoIotOptionsPageSetDateTime)
        Me.grpCardReaderConfiguration.Controls.Add(Me.btnCardReaderAccesDataPagePageExit)
        Me.grpCardReaderConfiguration.Controls.Add(Me.btnReadCardReaderSetClientCode)
        Me.grpCardReaderConfiguration.Controls.Add(Me.grpCardReaderAccesData)
        Me.grpCardReaderConfiguration.Controls.Add(Me.grpCardReaderConfigurationInfo)
        Me.grpCardReaderConfiguration.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCardReaderConfiguration.ForeColor = System.Drawing.Color.White
        Me.grpCardReaderConfiguration.Location = New System.Drawing.Point(6, 3)
        Me.grpCardReaderConfiguration.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCardReaderConfiguration.Name = "grpCardReaderConfiguration"
        Me.grpCardReaderConfiguration.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCardReaderConfiguration.Size = New System.Drawing.Size(919, 334)
        Me.grpCardReaderConfiguration.TabIndex = 40
        Me.grpCardReaderConfiguration.TabStop = False
        Me.grpCardReaderConfiguration.Text = "Configurazione Card Reader"
        '
        'lblDataAcceConf
        '
        Me.lblDataAcceConf.BackColor = System.Drawing.Color.Transparent
        Me.lblDataAcceConf.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataAcceConf.ForeColor = System.Drawing.Color.Red
        Me.lblDataAcceConf.Location = New System.Drawing.Point(795, 18)
        Me.lblDataAcceConf.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDataAcceConf.Name = "lblDataAcceConf"
        Me.lblDataAcceConf.Size = New System.Drawing.Size(120, 18)
        Me.lblDataAcceConf.TabIndex = 43
        Me.lblDataAcceConf.Text = "XXXXX"
        Me.lblDataAcceConf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDataAcceConf.Visible = False
        '
        'btnWriteCardReaderAccesData
        '
        Me.btnWriteCardReaderAccesData.BackColor = System.Drawing.Color.Black
        Me.btnWriteCardReaderAccesData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWriteCardReaderAccesData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWriteCardReaderAccesData.ForeColor = System.Drawing.Color.Gold
        Me.btnWriteCardReaderAccesData.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWriteCardReaderAccesData.Location = New System.Drawing.Point(803, 52)
        Me.btnWriteCardReaderAccesData.Margin = New System.Windows.Forms.Padding(4)
        Me.btnWriteCardReaderAccesData.Name = "btnWriteCardReaderAccesData"
        Me.btnWriteCardReaderAccesData.Size = New System.Drawing.Size(112, 64)
        Me.btnWriteCardReaderAccesData.TabIndex = 42
        Me.btnWriteCardReaderAccesData.Text = "Scrivi dati di accesso"
        Me.btnWriteCardReaderAccesData.UseVisualStyleBackColor = False
        '
        'btnReadCardReaderAccesData
        '
        Me.btnReadCardReaderAccesData.BackColor = System.Drawing.Color.Black
        Me.btnReadCardReaderAccesData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReadCardReaderAccesData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadCardReaderAccesData.ForeColor = System.Drawing.Color.Gold
        Me.btnReadCardReaderAccesData.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReadCardReaderAccesData.Location = New System.Drawing.Point(803, 124)
        Me.btnReadCardReaderAccesData.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReadCardReaderAccesData.Name = "btnReadCardReaderAccesData"
        Me.btnReadCardReaderAccesData.Size = New System.Drawing.Size(112, 64)
        Me.btnReadCardReaderAccesData.TabIndex = 41
        Me.btnReadCardReaderAccesData.Text = "Leggi dati  di acccesso"
        Me.btnReadCardReaderAccesData.UseVisualStyleBackColor = False
        '
        'grpThermoIotOptionsPageSetDateTime
        '
        Me.grpThermoIotOptionsPageSetDateTime.BackColor = System.Drawing.Color.Transparent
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
        '
        'btnCardReaderAccesDataPagePageExit
        '
        Me.btnCardReaderAccesDataPagePageExit.BackColor = System.Drawing.Color.Black
        Me.btnCardReaderAccesDataPagePageExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCardReaderAccesDataPagePageExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCardReaderAccesDataPagePageExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCardReaderAccesDataPagePageExit.Image = CType(resources.GetObject("btnCardReaderAccesDataPagePageExit.Image"), System.Drawing.Image)
        Me.btnCardReaderAccesDataPagePageExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCardReaderAccesDataPagePageExit.Location = New System.Drawing.Point(803, 259)
        Me.btnCardReaderAccesDataPagePageExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCardReaderAccesDataPagePageExit.Name = "btnCardReaderAccesDataPagePageExit"
        Me.btnCardReaderAccesDataPagePageExit.Size = New System.Drawing.Size(112, 64)
        Me.btnCardReaderAccesDataPagePageExit.TabIndex = 40
        Me.btnCardReaderAccesDataPagePageExit.Text = "Annulla (Esci)"
        Me.btnCardReaderAccesDataPagePageExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCardReaderAccesDataPagePageExit.UseVisualStyleBackColor = False
        '
        'btnReadCardReaderSetClientCode
        '
        Me.btnReadCardReaderSetClientCode.BackColor = System.Drawing.Color.Black
        Me.btnReadCardReaderSetClientCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReadCardReaderSetClientCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadCardReaderSetClientCode.ForeColor = System.Drawing.Color.White
        Me.btnReadCardReaderSetClientCode.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReadCardReaderSetClientCode.Location = New System.Drawing.Point(803, 191)
        Me.btnReadCardReaderSetClientCode.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReadCardReaderSetClientCode.Name = "btnReadCardReaderSetClientCode"
        Me.btnReadCardReaderSetClientCode.Size = New System.Drawing.Size(112, 64)
        Me.btnReadCardReaderSetClientCode.TabIndex = 38
        Me.btnReadCardReaderSetClientCode.Text = "Set client code"
        Me.btnReadCardReaderSetClientCode.UseVisualStyleBackColor = False
        '
        'grpCardReaderAccesData
        '
        Me.grpCardReaderAccesData.BackColor = System.Drawing.Color.Transparent
        Me.grpCardReaderAccesData.Controls.Add(Me.GroupBox1)
        Me.grpCardReaderAccesData.Controls.Add(Me.GroupBox2)
        Me.grpCardReaderAccesData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCardReaderAccesData.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.grpCardReaderAccesData.Location = New System.Drawing.Point(173, 18)
        Me.grpCardReaderAccesData.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCardReaderAccesData.Name = "grpCardReaderAccesData"
        Me.grpCardReaderAccesData.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCardReaderAccesData.Size = New System.Drawing.Size(622, 308)
        Me.grpCardReaderAccesData.TabIndex = 12
        Me.grpCardReaderAccesData.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkSetAccessDataMode)
        Me.GroupBox1.Controls.Add(Me.chkResetValuesEver)
        Me.GroupBox1.Controls.Add(Me.lblActualClientCode)
        Me.GroupBox1.Controls.Add(Me.lblCurrentClientCode)
        Me.GroupBox1.Controls.Add(Me.lblPlantCode)
        Me.GroupBox1.Controls.Add(Me.lblSubPlantCode)
        Me.GroupBox1.Controls.Add(Me.lblZone)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.lblPayAreaNumber)
        Me.GroupBox1.Controls.Add(Me.lblCommonAreaNumber)
        Me.GroupBox1.Controls.Add(Me.lblRoomNumber)
        Me.GroupBox1.Controls.Add(Me.txbPlantCode)
        Me.GroupBox1.Controls.Add(Me.txbSubPlantCode)
        Me.GroupBox1.Controls.Add(Me.txbZonePlant)
        Me.GroupBox1.Controls.Add(Me.txbRoomNumber)
        Me.GroupBox1.Controls.Add(Me.txbCommonAreaNumber)
        Me.GroupBox1.Controls.Add(Me.txbPayAreaNumber)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(608, 152)
        Me.GroupBox1.TabIndex = 209
        Me.GroupBox1.TabStop = False
        '
        'chkSetAccessDataMode
        '
        Me.chkSetAccessDataMode.AutoSize = True
        Me.chkSetAccessDataMode.Checked = True
        Me.chkSetAccessDataMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSetAccessDataMode.ForeColor = System.Drawing.Color.DarkOrange
        Me.chkSetAccessDataMode.Location = New System.Drawing.Point(390, 123)
        Me.chkSetAccessDataMode.Name = "chkSetAccessDataMode"
        Me.chkSetAccessDataMode.Size = New System.Drawing.Size(176, 19)
        Me.chkSetAccessDataMode.TabIndex = 205
        Me.chkSetAccessDataMode.Text = "Invia dati a tutta la famiglia"
        Me.chkSetAccessDataMode.UseVisualStyleBackColor = True
        '
        'chkResetValuesEver
        '
        Me.chkResetValuesEver.AutoSize = True
        Me.chkResetValuesEver.Checked = True
        Me.chkResetValuesEver.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkResetValuesEver.ForeColor = System.Drawing.Color.Transparent
        Me.chkResetValuesEver.Location = New System.Drawing.Point(10, 123)
        Me.chkResetValuesEver.Name = "chkResetValuesEver"
        Me.chkResetValuesEver.Size = New System.Drawing.Size(313, 19)
        Me.chkResetValuesEver.TabIndex = 204
        Me.chkResetValuesEver.Text = "Sovvrascrivi dati di accesso anche se già  presenti"
        Me.chkResetValuesEver.UseVisualStyleBackColor = True
        '
        'lblActualClientCode
        '
        Me.lblActualClientCode.AutoSize = True
        Me.lblActualClientCode.ForeColor = System.Drawing.Color.Gold
        Me.lblActualClientCode.Location = New System.Drawing.Point(576, 23)
        Me.lblActualClientCode.Name = "lblActualClientCode"
        Me.lblActualClientCode.Size = New System.Drawing.Size(14, 15)
        Me.lblActualClientCode.TabIndex = 203
        Me.lblActualClientCode.Text = "0"
        Me.lblActualClientCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentClientCode
        '
        Me.lblCurrentClientCode.AutoSize = True
        Me.lblCurrentClientCode.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentClientCode.ForeColor = System.Drawing.Color.Gold
        Me.lblCurrentClientCode.Location = New System.Drawing.Point(387, 23)
        Me.lblCurrentClientCode.Name = "lblCurrentClientCode"
        Me.lblCurrentClientCode.Size = New System.Drawing.Size(139, 15)
        Me.lblCurrentClientCode.TabIndex = 201
        Me.lblCurrentClientCode.Text = "CURRENT CLIENT CODE"
        Me.lblCurrentClientCode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPlantCode
        '
        Me.lblPlantCode.AutoSize = True
        Me.lblPlantCode.ForeColor = System.Drawing.Color.Gold
        Me.lblPlantCode.Location = New System.Drawing.Point(7, 23)
        Me.lblPlantCode.Name = "lblPlantCode"
        Me.lblPlantCode.Size = New System.Drawing.Size(83, 15)
        Me.lblPlantCode.TabIndex = 34
        Me.lblPlantCode.Text = "PLANT CODE:"
        Me.lblPlantCode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSubPlantCode
        '
        Me.lblSubPlantCode.AutoSize = True
        Me.lblSubPlantCode.ForeColor = System.Drawing.Color.Gold
        Me.lblSubPlantCode.Location = New System.Drawing.Point(7, 55)
        Me.lblSubPlantCode.Name = "lblSubPlantCode"
        Me.lblSubPlantCode.Size = New System.Drawing.Size(104, 15)
        Me.lblSubPlantCode.TabIndex = 36
        Me.lblSubPlantCode.Text = "SUBPLANT-CODE"
        Me.lblSubPlantCode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZone
        '
        Me.lblZone.AutoSize = True
        Me.lblZone.ForeColor = System.Drawing.Color.Gold
        Me.lblZone.Location = New System.Drawing.Point(7, 87)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(38, 15)
        Me.lblZone.TabIndex = 38
        Me.lblZone.Text = "ZONE"
        Me.lblZone.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(336, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 15)
        Me.Label6.TabIndex = 41
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPayAreaNumber
        '
        Me.lblPayAreaNumber.AutoSize = True
        Me.lblPayAreaNumber.ForeColor = System.Drawing.Color.Gold
        Me.lblPayAreaNumber.Location = New System.Drawing.Point(181, 90)
        Me.lblPayAreaNumber.Name = "lblPayAreaNumber"
        Me.lblPayAreaNumber.Size = New System.Drawing.Size(114, 15)
        Me.lblPayAreaNumber.TabIndex = 43
        Me.lblPayAreaNumber.Text = "PAY AREA NUMBER"
        Me.lblPayAreaNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCommonAreaNumber
        '
        Me.lblCommonAreaNumber.AutoSize = True
        Me.lblCommonAreaNumber.ForeColor = System.Drawing.Color.Gold
        Me.lblCommonAreaNumber.Location = New System.Drawing.Point(180, 55)
        Me.lblCommonAreaNumber.Name = "lblCommonAreaNumber"
        Me.lblCommonAreaNumber.Size = New System.Drawing.Size(147, 15)
        Me.lblCommonAreaNumber.TabIndex = 47
        Me.lblCommonAreaNumber.Text = "COMMON AREA NUMBER"
        Me.lblCommonAreaNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRoomNumber
        '
        Me.lblRoomNumber.AutoSize = True
        Me.lblRoomNumber.ForeColor = System.Drawing.Color.Gold
        Me.lblRoomNumber.Location = New System.Drawing.Point(180, 23)
        Me.lblRoomNumber.Name = "lblRoomNumber"
        Me.lblRoomNumber.Size = New System.Drawing.Size(95, 15)
        Me.lblRoomNumber.TabIndex = 57
        Me.lblRoomNumber.Text = "ROOM NUMBER"
        Me.lblRoomNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txbPlantCode
        '
        Me.txbPlantCode.BackColor = System.Drawing.SystemColors.InfoText
        Me.txbPlantCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txbPlantCode.Enabled = False
        Me.txbPlantCode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txbPlantCode.ForeColor = System.Drawing.Color.Gold
        Me.txbPlantCode.Location = New System.Drawing.Point(121, 19)
        Me.txbPlantCode.MaxLength = 4
        Me.txbPlantCode.Name = "txbPlantCode"
        Me.txbPlantCode.Size = New System.Drawing.Size(42, 22)
        Me.txbPlantCode.TabIndex = 84
        Me.txbPlantCode.Text = "----"
        Me.txbPlantCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbSubPlantCode
        '
        Me.txbSubPlantCode.BackColor = System.Drawing.SystemColors.InfoText
        Me.txbSubPlantCode.Enabled = False
        Me.txbSubPlantCode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txbSubPlantCode.ForeColor = System.Drawing.Color.Gold
        Me.txbSubPlantCode.Location = New System.Drawing.Point(121, 51)
        Me.txbSubPlantCode.MaxLength = 1
        Me.txbSubPlantCode.Name = "txbSubPlantCode"
        Me.txbSubPlantCode.Size = New System.Drawing.Size(42, 22)
        Me.txbSubPlantCode.TabIndex = 85
        Me.txbSubPlantCode.Text = "---"
        Me.txbSubPlantCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbZonePlant
        '
        Me.txbZonePlant.BackColor = System.Drawing.SystemColors.InfoText
        Me.txbZonePlant.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txbZonePlant.Enabled = False
        Me.txbZonePlant.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txbZonePlant.ForeColor = System.Drawing.Color.Gold
        Me.txbZonePlant.Location = New System.Drawing.Point(121, 83)
        Me.txbZonePlant.MaxLength = 2
        Me.txbZonePlant.Name = "txbZonePlant"
        Me.txbZonePlant.Size = New System.Drawing.Size(42, 22)
        Me.txbZonePlant.TabIndex = 86
        Me.txbZonePlant.Text = "--"
        Me.txbZonePlant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbRoomNumber
        '
        Me.txbRoomNumber.BackColor = System.Drawing.SystemColors.InfoText
        Me.txbRoomNumber.Enabled = False
        Me.txbRoomNumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txbRoomNumber.ForeColor = System.Drawing.Color.Gold
        Me.txbRoomNumber.Location = New System.Drawing.Point(338, 19)
        Me.txbRoomNumber.MaxLength = 3
        Me.txbRoomNumber.Name = "txbRoomNumber"
        Me.txbRoomNumber.Size = New System.Drawing.Size(42, 22)
        Me.txbRoomNumber.TabIndex = 87
        Me.txbRoomNumber.Text = "---"
        Me.txbRoomNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbCommonAreaNumber
        '
        Me.txbCommonAreaNumber.BackColor = System.Drawing.SystemColors.InfoText
        Me.txbCommonAreaNumber.Enabled = False
        Me.txbCommonAreaNumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txbCommonAreaNumber.ForeColor = System.Drawing.Color.Gold
        Me.txbCommonAreaNumber.Location = New System.Drawing.Point(338, 51)
        Me.txbCommonAreaNumber.MaxLength = 4
        Me.txbCommonAreaNumber.Name = "txbCommonAreaNumber"
        Me.txbCommonAreaNumber.Size = New System.Drawing.Size(42, 22)
        Me.txbCommonAreaNumber.TabIndex = 88
        Me.txbCommonAreaNumber.Text = "-"
        Me.txbCommonAreaNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbPayAreaNumber
        '
        Me.txbPayAreaNumber.BackColor = System.Drawing.SystemColors.InfoText
        Me.txbPayAreaNumber.Enabled = False
        Me.txbPayAreaNumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txbPayAreaNumber.ForeColor = System.Drawing.Color.Gold
        Me.txbPayAreaNumber.Location = New System.Drawing.Point(338, 84)
        Me.txbPayAreaNumber.MaxLength = 1
        Me.txbPayAreaNumber.Name = "txbPayAreaNumber"
        Me.txbPayAreaNumber.Size = New System.Drawing.Size(42, 22)
        Me.txbPayAreaNumber.TabIndex = 89
        Me.txbPayAreaNumber.Text = "-"
        Me.txbPayAreaNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.rdbReaderSupervisionCommands)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.chkwriteCommandForAllFamily)
        Me.GroupBox2.Controls.Add(Me.rdbReaderCommands)
        Me.GroupBox2.Controls.Add(Me.rdbClientData)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(6, 154)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(608, 149)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.cbSaveInFlash)
        Me.Panel3.Controls.Add(Me.cbSuperclient)
        Me.Panel3.Controls.Add(Me.cbMaintenance)
        Me.Panel3.Controls.Add(Me.cbSecurity)
        Me.Panel3.Controls.Add(Me.cbMaid)
        Me.Panel3.Controls.Add(Me.cblocalControl)
        Me.Panel3.Controls.Add(Me.cbClient)
        Me.Panel3.Controls.Add(Me.cmbReaderSupervisionTime)
        Me.Panel3.ForeColor = System.Drawing.Color.DarkGray
        Me.Panel3.Location = New System.Drawing.Point(11, 44)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(584, 62)
        Me.Panel3.TabIndex = 214
        Me.Panel3.Visible = False
        '
        'cbSaveInFlash
        '
        Me.cbSaveInFlash.AutoSize = True
        Me.cbSaveInFlash.Checked = True
        Me.cbSaveInFlash.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSaveInFlash.ForeColor = System.Drawing.Color.HotPink
        Me.cbSaveInFlash.Location = New System.Drawing.Point(452, 38)
        Me.cbSaveInFlash.Name = "cbSaveInFlash"
        Me.cbSaveInFlash.Size = New System.Drawing.Size(103, 19)
        Me.cbSaveInFlash.TabIndex = 229
        Me.cbSaveInFlash.Text = "Salva in Flash"
        Me.cbSaveInFlash.UseVisualStyleBackColor = True
        '
        'cbSuperclient
        '
        Me.cbSuperclient.AutoSize = True
        Me.cbSuperclient.Checked = True
        Me.cbSuperclient.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSuperclient.ForeColor = System.Drawing.Color.White
        Me.cbSuperclient.Location = New System.Drawing.Point(109, 38)
        Me.cbSuperclient.Name = "cbSuperclient"
        Me.cbSuperclient.Size = New System.Drawing.Size(105, 19)
        Me.cbSuperclient.TabIndex = 228
        Me.cbSuperclient.Text = "SUPERCLIENT"
        Me.cbSuperclient.UseVisualStyleBackColor = True
        '
        'cbMaintenance
        '
        Me.cbMaintenance.AutoSize = True
        Me.cbMaintenance.Checked = True
        Me.cbMaintenance.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbMaintenance.ForeColor = System.Drawing.Color.White
        Me.cbMaintenance.Location = New System.Drawing.Point(109, 12)
        Me.cbMaintenance.Name = "cbMaintenance"
        Me.cbMaintenance.Size = New System.Drawing.Size(108, 19)
        Me.cbMaintenance.TabIndex = 227
        Me.cbMaintenance.Text = "MAINTENANCE"
        Me.cbMaintenance.UseVisualStyleBackColor = True
        '
        'cbSecurity
        '
        Me.cbSecurity.AutoSize = True
        Me.cbSecurity.Checked = True
        Me.cbSecurity.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSecurity.ForeColor = System.Drawing.Color.White
        Me.cbSecurity.Location = New System.Drawing.Point(12, 38)
        Me.cbSecurity.Name = "cbSecurity"
        Me.cbSecurity.Size = New System.Drawing.Size(82, 19)
        Me.cbSecurity.TabIndex = 226
        Me.cbSecurity.Text = "SECURITY"
        Me.cbSecurity.UseVisualStyleBackColor = True
        '
        'cbMaid
        '
        Me.cbMaid.AutoSize = True
        Me.cbMaid.Checked = True
        Me.cbMaid.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbMaid.ForeColor = System.Drawing.Color.White
        Me.cbMaid.Location = New System.Drawing.Point(228, 13)
        Me.cbMaid.Name = "cbMaid"
        Me.cbMaid.Size = New System.Drawing.Size(55, 19)
        Me.cbMaid.TabIndex = 225
        Me.cbMaid.Text = "MAID"
        Me.cbMaid.UseVisualStyleBackColor = True
        '
        'cblocalControl
        '
        Me.cblocalControl.AutoSize = True
        Me.cblocalControl.Checked = True
        Me.cblocalControl.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cblocalControl.ForeColor = System.Drawing.Color.White
        Me.cblocalControl.Location = New System.Drawing.Point(227, 38)
        Me.cblocalControl.Name = "cblocalControl"
        Me.cblocalControl.Size = New System.Drawing.Size(200, 19)
        Me.cblocalControl.TabIndex = 224
        Me.cblocalControl.Text = "CONTROLLO VALIDITA'LOCALE"
        Me.cblocalControl.UseVisualStyleBackColor = True
        '
        'cbClient
        '
        Me.cbClient.AutoSize = True
        Me.cbClient.Checked = True
        Me.cbClient.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbClient.ForeColor = System.Drawing.Color.White
        Me.cbClient.Location = New System.Drawing.Point(12, 11)
        Me.cbClient.Name = "cbClient"
        Me.cbClient.Size = New System.Drawing.Size(66, 19)
        Me.cbClient.TabIndex = 215
        Me.cbClient.Text = "CLIENT"
        Me.cbClient.UseVisualStyleBackColor = True
        '
        'cmbReaderSupervisionTime
        '
        Me.cmbReaderSupervisionTime.BackColor = System.Drawing.Color.Black
        Me.cmbReaderSupervisionTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReaderSupervisionTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbReaderSupervisionTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbReaderSupervisionTime.ForeColor = System.Drawing.Color.HotPink
        Me.cmbReaderSupervisionTime.FormattingEnabled = True
        Me.cmbReaderSupervisionTime.Location = New System.Drawing.Point(366, 10)
        Me.cmbReaderSupervisionTime.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbReaderSupervisionTime.Name = "cmbReaderSupervisionTime"
        Me.cmbReaderSupervisionTime.Size = New System.Drawing.Size(214, 23)
        Me.cmbReaderSupervisionTime.TabIndex = 222
        '
        'rdbReaderSupervisionCommands
        '
        Me.rdbReaderSupervisionCommands.AutoSize = True
        Me.rdbReaderSupervisionCommands.ForeColor = System.Drawing.Color.HotPink
        Me.rdbReaderSupervisionCommands.Location = New System.Drawing.Point(411, 19)
        Me.rdbReaderSupervisionCommands.Name = "rdbReaderSupervisionCommands"
        Me.rdbReaderSupervisionCommands.Size = New System.Drawing.Size(125, 19)
        Me.rdbReaderSupervisionCommands.TabIndex = 214
        Me.rdbReaderSupervisionCommands.Text = "Supervison cards"
        Me.rdbReaderSupervisionCommands.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.cmbCardReaderAccesDataREL2Commad)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.cmbCardReaderAccesDataREL1Commad)
        Me.Panel2.Controls.Add(Me.cmbCardReaderAccesDataDndMkrCommads)
        Me.Panel2.Location = New System.Drawing.Point(11, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(584, 62)
        Me.Panel2.TabIndex = 213
        Me.Panel2.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.Label11.Location = New System.Drawing.Point(489, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 15)
        Me.Label11.TabIndex = 207
        Me.Label11.Text = "RELAY 2"
        Me.Label11.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.Label9.Location = New System.Drawing.Point(342, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 15)
        Me.Label9.TabIndex = 206
        Me.Label9.Text = "RELAY 1"
        Me.Label9.Visible = False
        '
        'cmbCardReaderAccesDataREL2Commad
        '
        Me.cmbCardReaderAccesDataREL2Commad.BackColor = System.Drawing.Color.Black
        Me.cmbCardReaderAccesDataREL2Commad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardReaderAccesDataREL2Commad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardReaderAccesDataREL2Commad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardReaderAccesDataREL2Commad.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.cmbCardReaderAccesDataREL2Commad.FormattingEnabled = True
        Me.cmbCardReaderAccesDataREL2Commad.Location = New System.Drawing.Point(452, 25)
        Me.cmbCardReaderAccesDataREL2Commad.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardReaderAccesDataREL2Commad.Name = "cmbCardReaderAccesDataREL2Commad"
        Me.cmbCardReaderAccesDataREL2Commad.Size = New System.Drawing.Size(128, 23)
        Me.cmbCardReaderAccesDataREL2Commad.TabIndex = 203
        Me.cmbCardReaderAccesDataREL2Commad.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.Label4.Location = New System.Drawing.Point(75, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 15)
        Me.Label4.TabIndex = 204
        Me.Label4.Text = "DND / MKR COMMANDS"
        '
        'cmbCardReaderAccesDataREL1Commad
        '
        Me.cmbCardReaderAccesDataREL1Commad.BackColor = System.Drawing.Color.Black
        Me.cmbCardReaderAccesDataREL1Commad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardReaderAccesDataREL1Commad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardReaderAccesDataREL1Commad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardReaderAccesDataREL1Commad.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.cmbCardReaderAccesDataREL1Commad.FormattingEnabled = True
        Me.cmbCardReaderAccesDataREL1Commad.Location = New System.Drawing.Point(300, 25)
        Me.cmbCardReaderAccesDataREL1Commad.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardReaderAccesDataREL1Commad.Name = "cmbCardReaderAccesDataREL1Commad"
        Me.cmbCardReaderAccesDataREL1Commad.Size = New System.Drawing.Size(128, 23)
        Me.cmbCardReaderAccesDataREL1Commad.TabIndex = 202
        Me.cmbCardReaderAccesDataREL1Commad.Visible = False
        '
        'cmbCardReaderAccesDataDndMkrCommads
        '
        Me.cmbCardReaderAccesDataDndMkrCommads.BackColor = System.Drawing.Color.Black
        Me.cmbCardReaderAccesDataDndMkrCommads.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardReaderAccesDataDndMkrCommads.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardReaderAccesDataDndMkrCommads.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardReaderAccesDataDndMkrCommads.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.cmbCardReaderAccesDataDndMkrCommads.FormattingEnabled = True
        Me.cmbCardReaderAccesDataDndMkrCommads.Location = New System.Drawing.Point(7, 26)
        Me.cmbCardReaderAccesDataDndMkrCommads.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardReaderAccesDataDndMkrCommads.Name = "cmbCardReaderAccesDataDndMkrCommads"
        Me.cmbCardReaderAccesDataDndMkrCommads.Size = New System.Drawing.Size(274, 23)
        Me.cmbCardReaderAccesDataDndMkrCommads.TabIndex = 200
        '
        'chkwriteCommandForAllFamily
        '
        Me.chkwriteCommandForAllFamily.AutoSize = True
        Me.chkwriteCommandForAllFamily.Checked = True
        Me.chkwriteCommandForAllFamily.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkwriteCommandForAllFamily.ForeColor = System.Drawing.Color.White
        Me.chkwriteCommandForAllFamily.Location = New System.Drawing.Point(18, 114)
        Me.chkwriteCommandForAllFamily.Name = "chkwriteCommandForAllFamily"
        Me.chkwriteCommandForAllFamily.Size = New System.Drawing.Size(218, 19)
        Me.chkwriteCommandForAllFamily.TabIndex = 213
        Me.chkwriteCommandForAllFamily.Text = "Inoltra comando a tutta la famiglia"
        Me.chkwriteCommandForAllFamily.UseVisualStyleBackColor = True
        '
        'rdbReaderCommands
        '
        Me.rdbReaderCommands.AutoSize = True
        Me.rdbReaderCommands.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.rdbReaderCommands.Location = New System.Drawing.Point(226, 19)
        Me.rdbReaderCommands.Name = "rdbReaderCommands"
        Me.rdbReaderCommands.Size = New System.Drawing.Size(134, 19)
        Me.rdbReaderCommands.TabIndex = 211
        Me.rdbReaderCommands.Text = "Reader Commands"
        Me.rdbReaderCommands.UseVisualStyleBackColor = True
        '
        'rdbClientData
        '
        Me.rdbClientData.AutoSize = True
        Me.rdbClientData.Checked = True
        Me.rdbClientData.Location = New System.Drawing.Point(89, 19)
        Me.rdbClientData.Name = "rdbClientData"
        Me.rdbClientData.Size = New System.Drawing.Size(86, 19)
        Me.rdbClientData.TabIndex = 210
        Me.rdbClientData.TabStop = True
        Me.rdbClientData.Text = "Client Data"
        Me.rdbClientData.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txbNewClientCode)
        Me.Panel1.Controls.Add(Me.cmbCardReaderAccesDataCheckInCommand)
        Me.Panel1.Location = New System.Drawing.Point(11, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(584, 52)
        Me.Panel1.TabIndex = 212
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(383, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 15)
        Me.Label10.TabIndex = 205
        Me.Label10.Text = "NEW CLIENT CODE"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txbNewClientCode
        '
        Me.txbNewClientCode.BackColor = System.Drawing.SystemColors.InfoText
        Me.txbNewClientCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txbNewClientCode.Enabled = False
        Me.txbNewClientCode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txbNewClientCode.ForeColor = System.Drawing.Color.White
        Me.txbNewClientCode.Location = New System.Drawing.Point(536, 12)
        Me.txbNewClientCode.MaxLength = 4
        Me.txbNewClientCode.Name = "txbNewClientCode"
        Me.txbNewClientCode.Size = New System.Drawing.Size(42, 22)
        Me.txbNewClientCode.TabIndex = 206
        Me.txbNewClientCode.Text = "----"
        Me.txbNewClientCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbCardReaderAccesDataCheckInCommand
        '
        Me.cmbCardReaderAccesDataCheckInCommand.BackColor = System.Drawing.Color.Black
        Me.cmbCardReaderAccesDataCheckInCommand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardReaderAccesDataCheckInCommand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardReaderAccesDataCheckInCommand.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardReaderAccesDataCheckInCommand.ForeColor = System.Drawing.Color.White
        Me.cmbCardReaderAccesDataCheckInCommand.FormattingEnabled = True
        Me.cmbCardReaderAccesDataCheckInCommand.Location = New System.Drawing.Point(7, 10)
        Me.cmbCardReaderAccesDataCheckInCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardReaderAccesDataCheckInCommand.Name = "cmbCardReaderAccesDataCheckInCommand"
        Me.cmbCardReaderAccesDataCheckInCommand.Size = New System.Drawing.Size(304, 23)
        Me.cmbCardReaderAccesDataCheckInCommand.TabIndex = 200
        '
        'grpCardReaderConfigurationInfo
        '
        Me.grpCardReaderConfigurationInfo.BackColor = System.Drawing.Color.Transparent
        Me.grpCardReaderConfigurationInfo.Controls.Add(Me.lblCardReaderAccesDataUidValue)
        Me.grpCardReaderConfigurationInfo.Controls.Add(Me.lblCardReaderAccesDataAveAddressValue)
        Me.grpCardReaderConfigurationInfo.Controls.Add(Me.lblCardReaderAccesDataPageUabcValue)
        Me.grpCardReaderConfigurationInfo.Controls.Add(Me.lblCardReaderAccesDataPagUidTitle)
        Me.grpCardReaderConfigurationInfo.Controls.Add(Me.lblCardReaderAccesDataPagsAveAddressTitle)
        Me.grpCardReaderConfigurationInfo.Controls.Add(Me.lblCardReaderAccesDataPagsUabcTitle)
        Me.grpCardReaderConfigurationInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCardReaderConfigurationInfo.ForeColor = System.Drawing.Color.White
        Me.grpCardReaderConfigurationInfo.Location = New System.Drawing.Point(8, 18)
        Me.grpCardReaderConfigurationInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCardReaderConfigurationInfo.Name = "grpCardReaderConfigurationInfo"
        Me.grpCardReaderConfigurationInfo.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCardReaderConfigurationInfo.Size = New System.Drawing.Size(157, 146)
        Me.grpCardReaderConfigurationInfo.TabIndex = 37
        Me.grpCardReaderConfigurationInfo.TabStop = False
        Me.grpCardReaderConfigurationInfo.Text = "Informazioni dispositivo"
        '
        'lblCardReaderAccesDataUidValue
        '
        Me.lblCardReaderAccesDataUidValue.AutoSize = True
        Me.lblCardReaderAccesDataUidValue.Location = New System.Drawing.Point(8, 125)
        Me.lblCardReaderAccesDataUidValue.Name = "lblCardReaderAccesDataUidValue"
        Me.lblCardReaderAccesDataUidValue.Size = New System.Drawing.Size(26, 15)
        Me.lblCardReaderAccesDataUidValue.TabIndex = 5
        Me.lblCardReaderAccesDataUidValue.Text = "UID"
        '
        'lblCardReaderAccesDataAveAddressValue
        '
        Me.lblCardReaderAccesDataAveAddressValue.AutoSize = True
        Me.lblCardReaderAccesDataAveAddressValue.Location = New System.Drawing.Point(8, 80)
        Me.lblCardReaderAccesDataAveAddressValue.Name = "lblCardReaderAccesDataAveAddressValue"
        Me.lblCardReaderAccesDataAveAddressValue.Size = New System.Drawing.Size(99, 15)
        Me.lblCardReaderAccesDataAveAddressValue.TabIndex = 4
        Me.lblCardReaderAccesDataAveAddressValue.Text = "Indirizzo Avebus"
        '
        'lblCardReaderAccesDataPageUabcValue
        '
        Me.lblCardReaderAccesDataPageUabcValue.AutoSize = True
        Me.lblCardReaderAccesDataPageUabcValue.Location = New System.Drawing.Point(8, 35)
        Me.lblCardReaderAccesDataPageUabcValue.Name = "lblCardReaderAccesDataPageUabcValue"
        Me.lblCardReaderAccesDataPageUabcValue.Size = New System.Drawing.Size(39, 15)
        Me.lblCardReaderAccesDataPageUabcValue.TabIndex = 3
        Me.lblCardReaderAccesDataPageUabcValue.Text = "UABC"
        '
        'lblCardReaderAccesDataPagUidTitle
        '
        Me.lblCardReaderAccesDataPagUidTitle.AutoSize = True
        Me.lblCardReaderAccesDataPagUidTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblCardReaderAccesDataPagUidTitle.Location = New System.Drawing.Point(8, 109)
        Me.lblCardReaderAccesDataPagUidTitle.Name = "lblCardReaderAccesDataPagUidTitle"
        Me.lblCardReaderAccesDataPagUidTitle.Size = New System.Drawing.Size(29, 15)
        Me.lblCardReaderAccesDataPagUidTitle.TabIndex = 2
        Me.lblCardReaderAccesDataPagUidTitle.Text = "UID:"
        '
        'lblCardReaderAccesDataPagsAveAddressTitle
        '
        Me.lblCardReaderAccesDataPagsAveAddressTitle.AutoSize = True
        Me.lblCardReaderAccesDataPagsAveAddressTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblCardReaderAccesDataPagsAveAddressTitle.Location = New System.Drawing.Point(8, 63)
        Me.lblCardReaderAccesDataPagsAveAddressTitle.Name = "lblCardReaderAccesDataPagsAveAddressTitle"
        Me.lblCardReaderAccesDataPagsAveAddressTitle.Size = New System.Drawing.Size(102, 15)
        Me.lblCardReaderAccesDataPagsAveAddressTitle.TabIndex = 1
        Me.lblCardReaderAccesDataPagsAveAddressTitle.Text = "Indirizzo Avebus:"
        '
        'lblCardReaderAccesDataPagsUabcTitle
        '
        Me.lblCardReaderAccesDataPagsUabcTitle.AutoSize = True
        Me.lblCardReaderAccesDataPagsUabcTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblCardReaderAccesDataPagsUabcTitle.Location = New System.Drawing.Point(8, 19)
        Me.lblCardReaderAccesDataPagsUabcTitle.Name = "lblCardReaderAccesDataPagsUabcTitle"
        Me.lblCardReaderAccesDataPagsUabcTitle.Size = New System.Drawing.Size(42, 15)
        Me.lblCardReaderAccesDataPagsUabcTitle.TabIndex = 0
        Me.lblCardReaderAccesDataPagsUabcTitle.Text = "UABC:"
        '
        'frmDataAcccesConf
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(930, 340)
        Me.Controls.Add(Me.grpCardReaderConfiguration)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 73)
        Me.MaximumSize = New System.Drawing.Size(930, 340)
        Me.MinimumSize = New System.Drawing.Size(930, 340)
        Me.Name = "frmDataAcccesConf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Gestione parametri di acccesso"
        Me.grpCardReaderConfiguration.ResumeLayout(False)
        Me.grpCardReaderAccesData.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grpCardReaderConfigurationInfo.ResumeLayout(False)
        Me.grpCardReaderConfigurationInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpCardReaderConfiguration As System.Windows.Forms.GroupBox
    Friend WithEvents grpThermoIotOptionsPageSetDateTime As System.Windows.Forms.GroupBox
    Friend WithEvents btnCardReaderAccesDataPagePageExit As System.Windows.Forms.Button
    Friend WithEvents btnReadCardReaderSetClientCode As System.Windows.Forms.Button
    Friend WithEvents grpCardReaderConfigurationInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblCardReaderAccesDataUidValue As System.Windows.Forms.Label
    Friend WithEvents lblCardReaderAccesDataAveAddressValue As System.Windows.Forms.Label
    Friend WithEvents lblCardReaderAccesDataPageUabcValue As System.Windows.Forms.Label
    Friend WithEvents lblCardReaderAccesDataPagUidTitle As System.Windows.Forms.Label
    Friend WithEvents lblCardReaderAccesDataPagsAveAddressTitle As System.Windows.Forms.Label
    Friend WithEvents lblCardReaderAccesDataPagsUabcTitle As System.Windows.Forms.Label
    Friend WithEvents btnReadCardReaderAccesData As System.Windows.Forms.Button
    Friend WithEvents btnWriteCardReaderAccesData As System.Windows.Forms.Button
    Friend WithEvents lblDataAcceConf As System.Windows.Forms.Label
    Friend WithEvents grpCardReaderAccesData As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPlantCode As System.Windows.Forms.Label
    Friend WithEvents lblSubPlantCode As System.Windows.Forms.Label
    Friend WithEvents lblZone As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblPayAreaNumber As System.Windows.Forms.Label
    Friend WithEvents lblCommonAreaNumber As System.Windows.Forms.Label
    Friend WithEvents lblRoomNumber As System.Windows.Forms.Label
    Friend WithEvents txbPlantCode As System.Windows.Forms.TextBox
    Friend WithEvents txbSubPlantCode As System.Windows.Forms.TextBox
    Friend WithEvents txbZonePlant As System.Windows.Forms.TextBox
    Friend WithEvents txbRoomNumber As System.Windows.Forms.TextBox
    Friend WithEvents txbCommonAreaNumber As System.Windows.Forms.TextBox
    Friend WithEvents txbPayAreaNumber As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbCardReaderAccesDataCheckInCommand As System.Windows.Forms.ComboBox
    Friend WithEvents lblCurrentClientCode As System.Windows.Forms.Label
    Friend WithEvents lblActualClientCode As System.Windows.Forms.Label
    Friend WithEvents chkResetValuesEver As System.Windows.Forms.CheckBox
    Friend WithEvents rdbReaderCommands As System.Windows.Forms.RadioButton
    Friend WithEvents rdbClientData As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txbNewClientCode As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbCardReaderAccesDataREL2Commad As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbCardReaderAccesDataREL1Commad As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCardReaderAccesDataDndMkrCommads As System.Windows.Forms.ComboBox
    Friend WithEvents chkSetAccessDataMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkwriteCommandForAllFamily As System.Windows.Forms.CheckBox
    Friend WithEvents rdbReaderSupervisionCommands As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmbReaderSupervisionTime As System.Windows.Forms.ComboBox
    Friend WithEvents cbSaveInFlash As System.Windows.Forms.CheckBox
    Friend WithEvents cbSuperclient As System.Windows.Forms.CheckBox
    Friend WithEvents cbMaintenance As System.Windows.Forms.CheckBox
    Friend WithEvents cbSecurity As System.Windows.Forms.CheckBox
    Friend WithEvents cbMaid As System.Windows.Forms.CheckBox
    Friend WithEvents cblocalControl As System.Windows.Forms.CheckBox
    Friend WithEvents cbClient As System.Windows.Forms.CheckBox
End Class
