<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDALIdimmerConfiguration
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDALIdimmerConfiguration))
        Me.txtDaliDevParamsDaliType = New System.Windows.Forms.TextBox()
        Me.txtDaliDevParamsCurveType = New System.Windows.Forms.TextBox()
        Me.txtDaliDevParamsDimmerType = New System.Windows.Forms.TextBox()
        Me.txtDaliDevParamsFadeTime = New System.Windows.Forms.TextBox()
        Me.txtDaliDevParamsFadeRateLev = New System.Windows.Forms.TextBox()
        Me.txtDaliDevParamsFailLev = New System.Windows.Forms.TextBox()
        Me.txtDaliDevParamsMaxLev = New System.Windows.Forms.TextBox()
        Me.txtDaliDevParamsMinLevel = New System.Windows.Forms.TextBox()
        Me.txtDaliDevParamsOnLevel = New System.Windows.Forms.TextBox()
        Me.lblDimmerPage = New System.Windows.Forms.Label()
        Me.btnDALIDeviceParametersExit = New System.Windows.Forms.Button()
        Me.rdbDaliDevParams = New System.Windows.Forms.RadioButton()
        Me.rdbAveDevParams = New System.Windows.Forms.RadioButton()
        Me.txtDaliDevParamsAddr = New System.Windows.Forms.TextBox()
        Me.btnUpdateDimConf = New System.Windows.Forms.Button()
        Me.btnReloadDimConf = New System.Windows.Forms.Button()
        Me.lblDALIdimmerMessage = New System.Windows.Forms.Label()
        Me.btnDALIdimmerExit = New System.Windows.Forms.Button()
        Me.cmbDaliDevParamsAddrVal = New System.Windows.Forms.ComboBox()
        Me.cmbDaliDevParamsFadeRateLevVal = New System.Windows.Forms.ComboBox()
        Me.cmbDaliDevParamsFailLevVal = New System.Windows.Forms.ComboBox()
        Me.cmbDaliDevParamsMaxLevVal = New System.Windows.Forms.ComboBox()
        Me.cmbDaliDevParamsMinLevelVal = New System.Windows.Forms.ComboBox()
        Me.cmbDaliDevParamsFadeTimeVal = New System.Windows.Forms.ComboBox()
        Me.txtDaliDevParamsActualValue = New System.Windows.Forms.TextBox()
        Me.txtActualVal = New System.Windows.Forms.TextBox()
        Me.txtDaliTypeVaL = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPresence = New System.Windows.Forms.TextBox()
        Me.txtDaliDevParamsPres = New System.Windows.Forms.TextBox()
        Me.txtDimmerType = New System.Windows.Forms.TextBox()
        Me.cmbDaliDevParamsCurveTypeVal = New System.Windows.Forms.ComboBox()
        Me.cmbDaliDevParamsPoweOnLevel = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtDaliDevParamsDaliType
        '
        Me.txtDaliDevParamsDaliType.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsDaliType.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsDaliType.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsDaliType.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsDaliType.Location = New System.Drawing.Point(302, 84)
        Me.txtDaliDevParamsDaliType.MaxLength = 5
        Me.txtDaliDevParamsDaliType.Name = "txtDaliDevParamsDaliType"
        Me.txtDaliDevParamsDaliType.ReadOnly = True
        Me.txtDaliDevParamsDaliType.Size = New System.Drawing.Size(238, 38)
        Me.txtDaliDevParamsDaliType.TabIndex = 134
        Me.txtDaliDevParamsDaliType.Text = "Tipo Dali"
        Me.txtDaliDevParamsDaliType.Visible = False
        '
        'txtDaliDevParamsCurveType
        '
        Me.txtDaliDevParamsCurveType.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsCurveType.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsCurveType.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsCurveType.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsCurveType.Location = New System.Drawing.Point(862, 84)
        Me.txtDaliDevParamsCurveType.MaxLength = 5
        Me.txtDaliDevParamsCurveType.Name = "txtDaliDevParamsCurveType"
        Me.txtDaliDevParamsCurveType.ReadOnly = True
        Me.txtDaliDevParamsCurveType.Size = New System.Drawing.Size(150, 38)
        Me.txtDaliDevParamsCurveType.TabIndex = 135
        Me.txtDaliDevParamsCurveType.Text = "Tipo Curva"
        Me.txtDaliDevParamsCurveType.Visible = False
        '
        'txtDaliDevParamsDimmerType
        '
        Me.txtDaliDevParamsDimmerType.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsDimmerType.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsDimmerType.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsDimmerType.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsDimmerType.Location = New System.Drawing.Point(687, 84)
        Me.txtDaliDevParamsDimmerType.MaxLength = 5
        Me.txtDaliDevParamsDimmerType.Name = "txtDaliDevParamsDimmerType"
        Me.txtDaliDevParamsDimmerType.ReadOnly = True
        Me.txtDaliDevParamsDimmerType.Size = New System.Drawing.Size(175, 38)
        Me.txtDaliDevParamsDimmerType.TabIndex = 136
        Me.txtDaliDevParamsDimmerType.Text = "Tipo Dimmer"
        Me.txtDaliDevParamsDimmerType.Visible = False
        '
        'txtDaliDevParamsFadeTime
        '
        Me.txtDaliDevParamsFadeTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsFadeTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsFadeTime.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsFadeTime.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsFadeTime.Location = New System.Drawing.Point(863, 145)
        Me.txtDaliDevParamsFadeTime.MaxLength = 5
        Me.txtDaliDevParamsFadeTime.Name = "txtDaliDevParamsFadeTime"
        Me.txtDaliDevParamsFadeTime.ReadOnly = True
        Me.txtDaliDevParamsFadeTime.Size = New System.Drawing.Size(150, 38)
        Me.txtDaliDevParamsFadeTime.TabIndex = 149
        Me.txtDaliDevParamsFadeTime.Text = "Fade Time"
        Me.txtDaliDevParamsFadeTime.Visible = False
        '
        'txtDaliDevParamsFadeRateLev
        '
        Me.txtDaliDevParamsFadeRateLev.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsFadeRateLev.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsFadeRateLev.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsFadeRateLev.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsFadeRateLev.Location = New System.Drawing.Point(687, 145)
        Me.txtDaliDevParamsFadeRateLev.MaxLength = 5
        Me.txtDaliDevParamsFadeRateLev.Name = "txtDaliDevParamsFadeRateLev"
        Me.txtDaliDevParamsFadeRateLev.ReadOnly = True
        Me.txtDaliDevParamsFadeRateLev.Size = New System.Drawing.Size(176, 38)
        Me.txtDaliDevParamsFadeRateLev.TabIndex = 148
        Me.txtDaliDevParamsFadeRateLev.Text = "Fade Rate"
        Me.txtDaliDevParamsFadeRateLev.Visible = False
        '
        'txtDaliDevParamsFailLev
        '
        Me.txtDaliDevParamsFailLev.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsFailLev.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsFailLev.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsFailLev.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsFailLev.Location = New System.Drawing.Point(537, 145)
        Me.txtDaliDevParamsFailLev.MaxLength = 5
        Me.txtDaliDevParamsFailLev.Name = "txtDaliDevParamsFailLev"
        Me.txtDaliDevParamsFailLev.ReadOnly = True
        Me.txtDaliDevParamsFailLev.Size = New System.Drawing.Size(150, 38)
        Me.txtDaliDevParamsFailLev.TabIndex = 147
        Me.txtDaliDevParamsFailLev.Text = "Fail Level"
        Me.txtDaliDevParamsFailLev.Visible = False
        '
        'txtDaliDevParamsMaxLev
        '
        Me.txtDaliDevParamsMaxLev.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsMaxLev.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsMaxLev.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsMaxLev.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsMaxLev.Location = New System.Drawing.Point(302, 145)
        Me.txtDaliDevParamsMaxLev.MaxLength = 5
        Me.txtDaliDevParamsMaxLev.Name = "txtDaliDevParamsMaxLev"
        Me.txtDaliDevParamsMaxLev.ReadOnly = True
        Me.txtDaliDevParamsMaxLev.Size = New System.Drawing.Size(238, 38)
        Me.txtDaliDevParamsMaxLev.TabIndex = 146
        Me.txtDaliDevParamsMaxLev.Text = "Max Level"
        Me.txtDaliDevParamsMaxLev.Visible = False
        '
        'txtDaliDevParamsMinLevel
        '
        Me.txtDaliDevParamsMinLevel.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsMinLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsMinLevel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsMinLevel.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsMinLevel.Location = New System.Drawing.Point(152, 145)
        Me.txtDaliDevParamsMinLevel.MaxLength = 5
        Me.txtDaliDevParamsMinLevel.Name = "txtDaliDevParamsMinLevel"
        Me.txtDaliDevParamsMinLevel.ReadOnly = True
        Me.txtDaliDevParamsMinLevel.Size = New System.Drawing.Size(150, 38)
        Me.txtDaliDevParamsMinLevel.TabIndex = 145
        Me.txtDaliDevParamsMinLevel.Text = "Min Level"
        Me.txtDaliDevParamsMinLevel.Visible = False
        '
        'txtDaliDevParamsOnLevel
        '
        Me.txtDaliDevParamsOnLevel.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsOnLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsOnLevel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsOnLevel.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsOnLevel.Location = New System.Drawing.Point(3, 145)
        Me.txtDaliDevParamsOnLevel.MaxLength = 5
        Me.txtDaliDevParamsOnLevel.Name = "txtDaliDevParamsOnLevel"
        Me.txtDaliDevParamsOnLevel.ReadOnly = True
        Me.txtDaliDevParamsOnLevel.Size = New System.Drawing.Size(150, 38)
        Me.txtDaliDevParamsOnLevel.TabIndex = 144
        Me.txtDaliDevParamsOnLevel.Text = "PowerOn Lev"
        Me.txtDaliDevParamsOnLevel.Visible = False
        '
        'lblDimmerPage
        '
        Me.lblDimmerPage.BackColor = System.Drawing.Color.Blue
        Me.lblDimmerPage.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimmerPage.ForeColor = System.Drawing.Color.Yellow
        Me.lblDimmerPage.Location = New System.Drawing.Point(12, 347)
        Me.lblDimmerPage.Name = "lblDimmerPage"
        Me.lblDimmerPage.Size = New System.Drawing.Size(947, 35)
        Me.lblDimmerPage.TabIndex = 260
        Me.lblDimmerPage.Text = "Configurazione parametri dimmer"
        Me.lblDimmerPage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDALIDeviceParametersExit
        '
        Me.btnDALIDeviceParametersExit.BackColor = System.Drawing.Color.Black
        Me.btnDALIDeviceParametersExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDALIDeviceParametersExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnDALIDeviceParametersExit.FlatAppearance.BorderSize = 0
        Me.btnDALIDeviceParametersExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDALIDeviceParametersExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDALIDeviceParametersExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDALIDeviceParametersExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDALIDeviceParametersExit.Location = New System.Drawing.Point(957, 342)
        Me.btnDALIDeviceParametersExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDALIDeviceParametersExit.Name = "btnDALIDeviceParametersExit"
        Me.btnDALIDeviceParametersExit.Size = New System.Drawing.Size(48, 48)
        Me.btnDALIDeviceParametersExit.TabIndex = 259
        Me.btnDALIDeviceParametersExit.UseVisualStyleBackColor = False
        '
        'rdbDaliDevParams
        '
        Me.rdbDaliDevParams.AutoSize = True
        Me.rdbDaliDevParams.Checked = True
        Me.rdbDaliDevParams.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdbDaliDevParams.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.rdbDaliDevParams.Location = New System.Drawing.Point(280, 22)
        Me.rdbDaliDevParams.Name = "rdbDaliDevParams"
        Me.rdbDaliDevParams.Size = New System.Drawing.Size(17, 16)
        Me.rdbDaliDevParams.TabIndex = 261
        Me.rdbDaliDevParams.TabStop = True
        Me.rdbDaliDevParams.UseVisualStyleBackColor = True
        '
        'rdbAveDevParams
        '
        Me.rdbAveDevParams.AutoSize = True
        Me.rdbAveDevParams.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdbAveDevParams.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.rdbAveDevParams.Location = New System.Drawing.Point(513, 22)
        Me.rdbAveDevParams.Name = "rdbAveDevParams"
        Me.rdbAveDevParams.Size = New System.Drawing.Size(17, 16)
        Me.rdbAveDevParams.TabIndex = 262
        Me.rdbAveDevParams.UseVisualStyleBackColor = True
        '
        'txtDaliDevParamsAddr
        '
        Me.txtDaliDevParamsAddr.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsAddr.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsAddr.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsAddr.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsAddr.Location = New System.Drawing.Point(4, 84)
        Me.txtDaliDevParamsAddr.MaxLength = 5
        Me.txtDaliDevParamsAddr.Name = "txtDaliDevParamsAddr"
        Me.txtDaliDevParamsAddr.ReadOnly = True
        Me.txtDaliDevParamsAddr.Size = New System.Drawing.Size(149, 38)
        Me.txtDaliDevParamsAddr.TabIndex = 132
        Me.txtDaliDevParamsAddr.Text = "Indirizzo"
        '
        'btnUpdateDimConf
        '
        Me.btnUpdateDimConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnUpdateDimConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateDimConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateDimConf.ForeColor = System.Drawing.Color.Red
        Me.btnUpdateDimConf.Image = CType(resources.GetObject("btnUpdateDimConf.Image"), System.Drawing.Image)
        Me.btnUpdateDimConf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdateDimConf.Location = New System.Drawing.Point(495, 222)
        Me.btnUpdateDimConf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdateDimConf.Name = "btnUpdateDimConf"
        Me.btnUpdateDimConf.Size = New System.Drawing.Size(192, 91)
        Me.btnUpdateDimConf.TabIndex = 264
        Me.btnUpdateDimConf.Text = "Scrivi configurazione Dimmer"
        Me.btnUpdateDimConf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUpdateDimConf.UseVisualStyleBackColor = False
        '
        'btnReloadDimConf
        '
        Me.btnReloadDimConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnReloadDimConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReloadDimConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReloadDimConf.ForeColor = System.Drawing.Color.Lime
        Me.btnReloadDimConf.Image = CType(resources.GetObject("btnReloadDimConf.Image"), System.Drawing.Image)
        Me.btnReloadDimConf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReloadDimConf.Location = New System.Drawing.Point(280, 222)
        Me.btnReloadDimConf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReloadDimConf.Name = "btnReloadDimConf"
        Me.btnReloadDimConf.Size = New System.Drawing.Size(192, 91)
        Me.btnReloadDimConf.TabIndex = 263
        Me.btnReloadDimConf.Text = "Leggi configurazione Dimmer"
        Me.btnReloadDimConf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReloadDimConf.UseVisualStyleBackColor = False
        '
        'lblDALIdimmerMessage
        '
        Me.lblDALIdimmerMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblDALIdimmerMessage.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDALIdimmerMessage.ForeColor = System.Drawing.Color.Yellow
        Me.lblDALIdimmerMessage.Location = New System.Drawing.Point(13, 322)
        Me.lblDALIdimmerMessage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDALIdimmerMessage.Name = "lblDALIdimmerMessage"
        Me.lblDALIdimmerMessage.Size = New System.Drawing.Size(946, 18)
        Me.lblDALIdimmerMessage.TabIndex = 266
        Me.lblDALIdimmerMessage.Text = "XXXXX"
        Me.lblDALIdimmerMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDALIdimmerExit
        '
        Me.btnDALIdimmerExit.BackColor = System.Drawing.Color.Black
        Me.btnDALIdimmerExit.BackgroundImage = CType(resources.GetObject("btnDALIdimmerExit.BackgroundImage"), System.Drawing.Image)
        Me.btnDALIdimmerExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDALIdimmerExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnDALIdimmerExit.FlatAppearance.BorderSize = 0
        Me.btnDALIdimmerExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDALIdimmerExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDALIdimmerExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDALIdimmerExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDALIdimmerExit.Location = New System.Drawing.Point(966, 334)
        Me.btnDALIdimmerExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDALIdimmerExit.Name = "btnDALIdimmerExit"
        Me.btnDALIdimmerExit.Size = New System.Drawing.Size(48, 48)
        Me.btnDALIdimmerExit.TabIndex = 265
        Me.btnDALIdimmerExit.UseVisualStyleBackColor = False
        '
        'cmbDaliDevParamsAddrVal
        '
        Me.cmbDaliDevParamsAddrVal.BackColor = System.Drawing.Color.White
        Me.cmbDaliDevParamsAddrVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaliDevParamsAddrVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmbDaliDevParamsAddrVal.ForeColor = System.Drawing.Color.Black
        Me.cmbDaliDevParamsAddrVal.FormattingEnabled = True
        Me.cmbDaliDevParamsAddrVal.Location = New System.Drawing.Point(3, 114)
        Me.cmbDaliDevParamsAddrVal.Name = "cmbDaliDevParamsAddrVal"
        Me.cmbDaliDevParamsAddrVal.Size = New System.Drawing.Size(150, 38)
        Me.cmbDaliDevParamsAddrVal.TabIndex = 267
        '
        'cmbDaliDevParamsFadeRateLevVal
        '
        Me.cmbDaliDevParamsFadeRateLevVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.cmbDaliDevParamsFadeRateLevVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaliDevParamsFadeRateLevVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmbDaliDevParamsFadeRateLevVal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cmbDaliDevParamsFadeRateLevVal.FormattingEnabled = True
        Me.cmbDaliDevParamsFadeRateLevVal.Location = New System.Drawing.Point(686, 176)
        Me.cmbDaliDevParamsFadeRateLevVal.Name = "cmbDaliDevParamsFadeRateLevVal"
        Me.cmbDaliDevParamsFadeRateLevVal.Size = New System.Drawing.Size(176, 38)
        Me.cmbDaliDevParamsFadeRateLevVal.TabIndex = 276
        Me.cmbDaliDevParamsFadeRateLevVal.Visible = False
        '
        'cmbDaliDevParamsFailLevVal
        '
        Me.cmbDaliDevParamsFailLevVal.BackColor = System.Drawing.Color.Black
        Me.cmbDaliDevParamsFailLevVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaliDevParamsFailLevVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmbDaliDevParamsFailLevVal.ForeColor = System.Drawing.Color.White
        Me.cmbDaliDevParamsFailLevVal.FormattingEnabled = True
        Me.cmbDaliDevParamsFailLevVal.Location = New System.Drawing.Point(537, 176)
        Me.cmbDaliDevParamsFailLevVal.Name = "cmbDaliDevParamsFailLevVal"
        Me.cmbDaliDevParamsFailLevVal.Size = New System.Drawing.Size(150, 38)
        Me.cmbDaliDevParamsFailLevVal.TabIndex = 275
        Me.cmbDaliDevParamsFailLevVal.Visible = False
        '
        'cmbDaliDevParamsMaxLevVal
        '
        Me.cmbDaliDevParamsMaxLevVal.BackColor = System.Drawing.Color.White
        Me.cmbDaliDevParamsMaxLevVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaliDevParamsMaxLevVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmbDaliDevParamsMaxLevVal.ForeColor = System.Drawing.Color.Black
        Me.cmbDaliDevParamsMaxLevVal.FormattingEnabled = True
        Me.cmbDaliDevParamsMaxLevVal.Location = New System.Drawing.Point(302, 176)
        Me.cmbDaliDevParamsMaxLevVal.Name = "cmbDaliDevParamsMaxLevVal"
        Me.cmbDaliDevParamsMaxLevVal.Size = New System.Drawing.Size(238, 38)
        Me.cmbDaliDevParamsMaxLevVal.TabIndex = 274
        Me.cmbDaliDevParamsMaxLevVal.Visible = False
        '
        'cmbDaliDevParamsMinLevelVal
        '
        Me.cmbDaliDevParamsMinLevelVal.BackColor = System.Drawing.Color.White
        Me.cmbDaliDevParamsMinLevelVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaliDevParamsMinLevelVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmbDaliDevParamsMinLevelVal.ForeColor = System.Drawing.Color.Black
        Me.cmbDaliDevParamsMinLevelVal.FormattingEnabled = True
        Me.cmbDaliDevParamsMinLevelVal.Location = New System.Drawing.Point(152, 176)
        Me.cmbDaliDevParamsMinLevelVal.Name = "cmbDaliDevParamsMinLevelVal"
        Me.cmbDaliDevParamsMinLevelVal.Size = New System.Drawing.Size(150, 38)
        Me.cmbDaliDevParamsMinLevelVal.TabIndex = 273
        Me.cmbDaliDevParamsMinLevelVal.Visible = False
        '
        'cmbDaliDevParamsFadeTimeVal
        '
        Me.cmbDaliDevParamsFadeTimeVal.BackColor = System.Drawing.Color.White
        Me.cmbDaliDevParamsFadeTimeVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaliDevParamsFadeTimeVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmbDaliDevParamsFadeTimeVal.ForeColor = System.Drawing.Color.Black
        Me.cmbDaliDevParamsFadeTimeVal.FormattingEnabled = True
        Me.cmbDaliDevParamsFadeTimeVal.Location = New System.Drawing.Point(862, 176)
        Me.cmbDaliDevParamsFadeTimeVal.Name = "cmbDaliDevParamsFadeTimeVal"
        Me.cmbDaliDevParamsFadeTimeVal.Size = New System.Drawing.Size(152, 38)
        Me.cmbDaliDevParamsFadeTimeVal.TabIndex = 277
        Me.cmbDaliDevParamsFadeTimeVal.Visible = False
        '
        'txtDaliDevParamsActualValue
        '
        Me.txtDaliDevParamsActualValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsActualValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsActualValue.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsActualValue.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsActualValue.Location = New System.Drawing.Point(537, 84)
        Me.txtDaliDevParamsActualValue.MaxLength = 5
        Me.txtDaliDevParamsActualValue.Name = "txtDaliDevParamsActualValue"
        Me.txtDaliDevParamsActualValue.ReadOnly = True
        Me.txtDaliDevParamsActualValue.Size = New System.Drawing.Size(150, 38)
        Me.txtDaliDevParamsActualValue.TabIndex = 278
        Me.txtDaliDevParamsActualValue.Text = "Actual Value"
        Me.txtDaliDevParamsActualValue.Visible = False
        '
        'txtActualVal
        '
        Me.txtActualVal.BackColor = System.Drawing.Color.White
        Me.txtActualVal.ForeColor = System.Drawing.Color.DimGray
        Me.txtActualVal.Location = New System.Drawing.Point(537, 114)
        Me.txtActualVal.Name = "txtActualVal"
        Me.txtActualVal.ReadOnly = True
        Me.txtActualVal.Size = New System.Drawing.Size(150, 38)
        Me.txtActualVal.TabIndex = 279
        Me.txtActualVal.Visible = False
        '
        'txtDaliTypeVaL
        '
        Me.txtDaliTypeVaL.BackColor = System.Drawing.Color.White
        Me.txtDaliTypeVaL.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliTypeVaL.ForeColor = System.Drawing.Color.DimGray
        Me.txtDaliTypeVaL.Location = New System.Drawing.Point(302, 114)
        Me.txtDaliTypeVaL.Name = "txtDaliTypeVaL"
        Me.txtDaliTypeVaL.ReadOnly = True
        Me.txtDaliTypeVaL.Size = New System.Drawing.Size(238, 38)
        Me.txtDaliTypeVaL.TabIndex = 280
        Me.txtDaliTypeVaL.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(304, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(202, 34)
        Me.Label1.TabIndex = 281
        Me.Label1.Text = "Usa indirizzo DALI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(537, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(246, 34)
        Me.Label2.TabIndex = 282
        Me.Label2.Text = "Usa indirizzo AVEBUS"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPresence
        '
        Me.txtPresence.BackColor = System.Drawing.Color.White
        Me.txtPresence.ForeColor = System.Drawing.Color.Black
        Me.txtPresence.Location = New System.Drawing.Point(152, 114)
        Me.txtPresence.Name = "txtPresence"
        Me.txtPresence.ReadOnly = True
        Me.txtPresence.Size = New System.Drawing.Size(150, 38)
        Me.txtPresence.TabIndex = 283
        Me.txtPresence.Visible = False
        '
        'txtDaliDevParamsPres
        '
        Me.txtDaliDevParamsPres.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDaliDevParamsPres.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtDaliDevParamsPres.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDaliDevParamsPres.ForeColor = System.Drawing.Color.White
        Me.txtDaliDevParamsPres.Location = New System.Drawing.Point(152, 84)
        Me.txtDaliDevParamsPres.MaxLength = 5
        Me.txtDaliDevParamsPres.Name = "txtDaliDevParamsPres"
        Me.txtDaliDevParamsPres.ReadOnly = True
        Me.txtDaliDevParamsPres.Size = New System.Drawing.Size(150, 38)
        Me.txtDaliDevParamsPres.TabIndex = 284
        Me.txtDaliDevParamsPres.Text = "Presence"
        Me.txtDaliDevParamsPres.Visible = False
        '
        'txtDimmerType
        '
        Me.txtDimmerType.BackColor = System.Drawing.Color.White
        Me.txtDimmerType.ForeColor = System.Drawing.Color.DimGray
        Me.txtDimmerType.Location = New System.Drawing.Point(686, 114)
        Me.txtDimmerType.Name = "txtDimmerType"
        Me.txtDimmerType.ReadOnly = True
        Me.txtDimmerType.Size = New System.Drawing.Size(177, 38)
        Me.txtDimmerType.TabIndex = 285
        Me.txtDimmerType.Visible = False
        '
        'cmbDaliDevParamsCurveTypeVal
        '
        Me.cmbDaliDevParamsCurveTypeVal.BackColor = System.Drawing.Color.White
        Me.cmbDaliDevParamsCurveTypeVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaliDevParamsCurveTypeVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmbDaliDevParamsCurveTypeVal.ForeColor = System.Drawing.Color.Black
        Me.cmbDaliDevParamsCurveTypeVal.FormattingEnabled = True
        Me.cmbDaliDevParamsCurveTypeVal.Location = New System.Drawing.Point(862, 114)
        Me.cmbDaliDevParamsCurveTypeVal.Name = "cmbDaliDevParamsCurveTypeVal"
        Me.cmbDaliDevParamsCurveTypeVal.Size = New System.Drawing.Size(152, 38)
        Me.cmbDaliDevParamsCurveTypeVal.TabIndex = 290
        Me.cmbDaliDevParamsCurveTypeVal.Visible = False
        '
        'cmbDaliDevParamsPoweOnLevel
        '
        Me.cmbDaliDevParamsPoweOnLevel.BackColor = System.Drawing.Color.White
        Me.cmbDaliDevParamsPoweOnLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaliDevParamsPoweOnLevel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmbDaliDevParamsPoweOnLevel.ForeColor = System.Drawing.Color.Black
        Me.cmbDaliDevParamsPoweOnLevel.FormattingEnabled = True
        Me.cmbDaliDevParamsPoweOnLevel.Location = New System.Drawing.Point(3, 176)
        Me.cmbDaliDevParamsPoweOnLevel.Name = "cmbDaliDevParamsPoweOnLevel"
        Me.cmbDaliDevParamsPoweOnLevel.Size = New System.Drawing.Size(150, 38)
        Me.cmbDaliDevParamsPoweOnLevel.TabIndex = 291
        Me.cmbDaliDevParamsPoweOnLevel.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label3.Location = New System.Drawing.Point(4, 51)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(649, 18)
        Me.Label3.TabIndex = 267
        Me.Label3.Text = "LE INFORMAZIONI VERRANNO LETTE DALLA MEMORIA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label4.Location = New System.Drawing.Point(4, 71)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(649, 18)
        Me.Label4.TabIndex = 268
        Me.Label4.Text = "DEL DISPOSITIBO 53AB-LIGHT2. "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(4, 129)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(649, 18)
        Me.Label5.TabIndex = 269
        Me.Label5.Text = "PRIMA DI ESEGUIRE OPERAZIONI RIGURADANTI LA CONFIGURAZIONE PARAMETRI DIMMER"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(4, 111)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(649, 18)
        Me.Label6.TabIndex = 270
        Me.Label6.Text = "SI PRESUPPONE CHE SIA STATA GIA' ESEGUITA UNA SCANSIONE DELL'IMPIANTO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Linen
        Me.Label7.Location = New System.Drawing.Point(0, 19)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(649, 28)
        Me.Label7.TabIndex = 271
        Me.Label7.Text = "ATTENZIONE!"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(206, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(657, 247)
        Me.Panel1.TabIndex = 286
        Me.Panel1.Visible = False
        '
        'frmDALIdimmerConfiguration
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1016, 383)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmbDaliDevParamsPoweOnLevel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbDaliDevParamsFadeRateLevVal)
        Me.Controls.Add(Me.cmbDaliDevParamsFailLevVal)
        Me.Controls.Add(Me.cmbDaliDevParamsMaxLevVal)
        Me.Controls.Add(Me.cmbDaliDevParamsMinLevelVal)
        Me.Controls.Add(Me.lblDALIdimmerMessage)
        Me.Controls.Add(Me.btnDALIdimmerExit)
        Me.Controls.Add(Me.btnUpdateDimConf)
        Me.Controls.Add(Me.btnReloadDimConf)
        Me.Controls.Add(Me.rdbAveDevParams)
        Me.Controls.Add(Me.rdbDaliDevParams)
        Me.Controls.Add(Me.lblDimmerPage)
        Me.Controls.Add(Me.btnDALIDeviceParametersExit)
        Me.Controls.Add(Me.txtDaliDevParamsFadeRateLev)
        Me.Controls.Add(Me.txtDaliDevParamsFailLev)
        Me.Controls.Add(Me.txtDaliDevParamsMaxLev)
        Me.Controls.Add(Me.txtDaliDevParamsMinLevel)
        Me.Controls.Add(Me.txtPresence)
        Me.Controls.Add(Me.txtDaliDevParamsPres)
        Me.Controls.Add(Me.txtDaliTypeVaL)
        Me.Controls.Add(Me.txtActualVal)
        Me.Controls.Add(Me.txtDimmerType)
        Me.Controls.Add(Me.txtDaliDevParamsActualValue)
        Me.Controls.Add(Me.txtDaliDevParamsDimmerType)
        Me.Controls.Add(Me.txtDaliDevParamsDaliType)
        Me.Controls.Add(Me.txtDaliDevParamsOnLevel)
        Me.Controls.Add(Me.cmbDaliDevParamsAddrVal)
        Me.Controls.Add(Me.txtDaliDevParamsAddr)
        Me.Controls.Add(Me.txtDaliDevParamsFadeTime)
        Me.Controls.Add(Me.cmbDaliDevParamsFadeTimeVal)
        Me.Controls.Add(Me.cmbDaliDevParamsCurveTypeVal)
        Me.Controls.Add(Me.txtDaliDevParamsCurveType)
        Me.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1034, 430)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1034, 430)
        Me.Name = "frmDALIdimmerConfiguration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Device Parameters"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDaliDevParamsPresence As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliDevParamsDaliType As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliDevParamsCurveType As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliDevParamsDimmerType As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliDevParamsFadeTime As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliDevParamsFadeRateLev As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliDevParamsFailLev As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliDevParamsMaxLev As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliDevParamsMinLevel As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliDevParamsOnLevel As System.Windows.Forms.TextBox
    Friend WithEvents lblDimmerPage As System.Windows.Forms.Label
    Friend WithEvents btnDALIDeviceParametersExit As System.Windows.Forms.Button
    Friend WithEvents rdbDaliDevParams As System.Windows.Forms.RadioButton
    Friend WithEvents rdbAveDevParams As System.Windows.Forms.RadioButton
    Friend WithEvents txtDaliDevParamsAddr As System.Windows.Forms.TextBox
    Friend WithEvents btnUpdateDimConf As System.Windows.Forms.Button
    Friend WithEvents btnReloadDimConf As System.Windows.Forms.Button
    Friend WithEvents lblDALIdimmerMessage As System.Windows.Forms.Label
    Friend WithEvents btnDALIdimmerExit As System.Windows.Forms.Button
    Friend WithEvents cmbDaliDevParamsAddrVal As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDaliDevParamsFadeRateLevVal As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDaliDevParamsFailLevVal As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDaliDevParamsMaxLevVal As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDaliDevParamsMinLevelVal As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDaliDevParamsFadeTimeVal As System.Windows.Forms.ComboBox
    Friend WithEvents txtDaliDevParamsActualValue As System.Windows.Forms.TextBox
    Friend WithEvents txtActualVal As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliTypeVaL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPresence As System.Windows.Forms.TextBox
    Friend WithEvents txtDaliDevParamsPres As System.Windows.Forms.TextBox
    Friend WithEvents txtDimmerType As System.Windows.Forms.TextBox
    Friend WithEvents cmbDaliDevParamsCurveTypeVal As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDaliDevParamsPoweOnLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
