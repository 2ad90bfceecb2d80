Partial Class frm53ECO11W
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm53ECO11W))
        Me.grp53ECO11Wx = New System.Windows.Forms.GroupBox()
        Me.lblEconomizerProgResult = New System.Windows.Forms.Label()
        Me.btn53ECO11WPageExit = New System.Windows.Forms.Button()
        Me.btn53ECO11WCommand = New System.Windows.Forms.Button()
        Me.btn53ECO11WInfoDataReq = New System.Windows.Forms.Button()
        Me.grpRoutineMap = New System.Windows.Forms.GroupBox()
        Me.lblAutoconssumo = New System.Windows.Forms.Label()
        Me.lblCarichiControllati = New System.Windows.Forms.Label()
        Me.rdbAutoconsumo = New System.Windows.Forms.RadioButton()
        Me.rdbCarichiControllati = New System.Windows.Forms.RadioButton()
        Me.pnlCarichiAutoconsumo = New System.Windows.Forms.Panel()
        Me.pnlAutoconsumoTrifase = New System.Windows.Forms.Panel()
        Me.cmb53ECO11WType1AutoconsumoTri = New System.Windows.Forms.ComboBox()
        Me.lblErrorIndirizziDoppiAutoconsumo = New System.Windows.Forms.Label()
        Me.lbl53ecoDevTypeTitle1Autoconsumo = New System.Windows.Forms.Label()
        Me.cmb53ECO11WType1Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.lbl53ecoDevPowTitle1BisAutoconsumo = New System.Windows.Forms.Label()
        Me.cmb53ECO11WPow1Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.lbl53ecoDevMinTimeTitle1Autoconsumo = New System.Windows.Forms.Label()
        Me.cmb53ECO11WMinTime1Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.lbl53ecoDevPowTitle1Autoconsumo = New System.Windows.Forms.Label()
        Me.lbl53ecoDevAdrTitle1Autoconsumo = New System.Windows.Forms.Label()
        Me.cmb53ECO11WAdr1Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.pnlCarichiControllati = New System.Windows.Forms.Panel()
        Me.pnl53ECO11WCarichiTrifase18 = New System.Windows.Forms.Panel()
        Me.cmb53ECO11WType8Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow8Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType7Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType6Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType5Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow5Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow6Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow7Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType4Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow4Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType3Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType2Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType1Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow1Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow2Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow3Tri = New System.Windows.Forms.ComboBox()
        Me.pnl53ECO11WCarichiTrifase912 = New System.Windows.Forms.Panel()
        Me.cmb53ECO11WType12Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow12Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType11Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType10Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType9Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow9Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow10Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow11Tri = New System.Windows.Forms.ComboBox()
        Me.lblErrorIndirizziDoppi = New System.Windows.Forms.Label()
        Me.lbl53ecoDevTypeTitle2 = New System.Windows.Forms.Label()
        Me.lbl53ecoDevTypeTitle1 = New System.Windows.Forms.Label()
        Me.cmb53ECO11WType6 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType5 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType4 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType3 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType2 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType1 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType12 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType11 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType10 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType9 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType8 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType7 = New System.Windows.Forms.ComboBox()
        Me.lbl53ecoDevPowTitle2Bis = New System.Windows.Forms.Label()
        Me.lbl53ecoDevPowTitle1Bis = New System.Windows.Forms.Label()
        Me.cmb53ECO11WPow8 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow7 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow9 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow10 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow11 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow12 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow2 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow1 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow3 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow4 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow5 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow6 = New System.Windows.Forms.ComboBox()
        Me.lbl53ecoDevPowTitle2 = New System.Windows.Forms.Label()
        Me.lbl53ecoDevAdrTitle2 = New System.Windows.Forms.Label()
        Me.cmb53ECO11WAdr8 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr7 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr9 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr10 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr11 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr12 = New System.Windows.Forms.ComboBox()
        Me.lbl53ecoDevPowTitle1 = New System.Windows.Forms.Label()
        Me.lbl53ecoDevAdrTitle1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmb53ECO11WAdr2 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmb53ECO11WAdr1 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr3 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr4 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr5 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr6 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pnl53ECO11WCarichiTrifase1315 = New System.Windows.Forms.Panel()
        Me.cmb53ECO11WAdr13 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmb53ECO11WType15Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType14Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType13Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow13Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow14Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow15Tri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr14 = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr15 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.grp53ECO11WDevInfo = New System.Windows.Forms.GroupBox()
        Me.lbl53ECO11WUidValue = New System.Windows.Forms.Label()
        Me.lbl53ECO11WAveAddressValue = New System.Windows.Forms.Label()
        Me.lbl53ECO11WUabcValue = New System.Windows.Forms.Label()
        Me.lbl53ECO11WUidTitle = New System.Windows.Forms.Label()
        Me.lbl53ECO11WAveAddressTitle = New System.Windows.Forms.Label()
        Me.lbl53ECO11WUabcTitle = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cmb53ECO11WAdr6Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr5Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr4Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WAdr3Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmb53ECO11WAdr2Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WMinTime6Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WMinTime5Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WMinTime4Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WMinTime3Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WMinTime2Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow6Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow5Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow4Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow3Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WPow2Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType2Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType3Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType4Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType5Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType6Autoconsumo = New System.Windows.Forms.ComboBox()
        Me.pnlAutoconsumoTrifase1 = New System.Windows.Forms.Panel()
        Me.cmb53ECO11WType5AutoconsumoTri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType6AutoconsumoTri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType4AutoconsumoTri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType2AutoconsumoTri = New System.Windows.Forms.ComboBox()
        Me.cmb53ECO11WType3AutoconsumoTri = New System.Windows.Forms.ComboBox()
        Me.PanelAntizio = New System.Windows.Forms.Panel()
        Me.grp53ECO11Wx.SuspendLayout()
        Me.grpRoutineMap.SuspendLayout()
        Me.pnlCarichiAutoconsumo.SuspendLayout()
        Me.pnlAutoconsumoTrifase.SuspendLayout()
        Me.pnlCarichiControllati.SuspendLayout()
        Me.pnl53ECO11WCarichiTrifase18.SuspendLayout()
        Me.pnl53ECO11WCarichiTrifase912.SuspendLayout()
        Me.pnl53ECO11WCarichiTrifase1315.SuspendLayout()
        Me.grp53ECO11WDevInfo.SuspendLayout()
        Me.pnlAutoconsumoTrifase1.SuspendLayout()
        Me.PanelAntizio.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp53ECO11Wx
        '
        Me.grp53ECO11Wx.BackColor = System.Drawing.Color.Transparent
        Me.grp53ECO11Wx.Controls.Add(Me.lblEconomizerProgResult)
        Me.grp53ECO11Wx.Controls.Add(Me.btn53ECO11WPageExit)
        Me.grp53ECO11Wx.Controls.Add(Me.btn53ECO11WCommand)
        Me.grp53ECO11Wx.Controls.Add(Me.btn53ECO11WInfoDataReq)
        Me.grp53ECO11Wx.Controls.Add(Me.grpRoutineMap)
        Me.grp53ECO11Wx.Controls.Add(Me.grp53ECO11WDevInfo)
        Me.grp53ECO11Wx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53ECO11Wx.ForeColor = System.Drawing.Color.Lime
        Me.grp53ECO11Wx.Location = New System.Drawing.Point(4, 3)
        Me.grp53ECO11Wx.Margin = New System.Windows.Forms.Padding(4)
        Me.grp53ECO11Wx.Name = "grp53ECO11Wx"
        Me.grp53ECO11Wx.Padding = New System.Windows.Forms.Padding(4)
        Me.grp53ECO11Wx.Size = New System.Drawing.Size(923, 343)
        Me.grp53ECO11Wx.TabIndex = 38
        Me.grp53ECO11Wx.TabStop = False
        Me.grp53ECO11Wx.Text = "53ECO11W"
        '
        'lblEconomizerProgResult
        '
        Me.lblEconomizerProgResult.BackColor = System.Drawing.Color.Transparent
        Me.lblEconomizerProgResult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEconomizerProgResult.ForeColor = System.Drawing.Color.Red
        Me.lblEconomizerProgResult.Location = New System.Drawing.Point(800, 18)
        Me.lblEconomizerProgResult.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEconomizerProgResult.Name = "lblEconomizerProgResult"
        Me.lblEconomizerProgResult.Size = New System.Drawing.Size(120, 18)
        Me.lblEconomizerProgResult.TabIndex = 41
        Me.lblEconomizerProgResult.Text = "XXXXX"
        Me.lblEconomizerProgResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn53ECO11WPageExit
        '
        Me.btn53ECO11WPageExit.BackColor = System.Drawing.Color.Black
        Me.btn53ECO11WPageExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn53ECO11WPageExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn53ECO11WPageExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn53ECO11WPageExit.Image = CType(resources.GetObject("btn53ECO11WPageExit.Image"), System.Drawing.Image)
        Me.btn53ECO11WPageExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn53ECO11WPageExit.Location = New System.Drawing.Point(803, 270)
        Me.btn53ECO11WPageExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btn53ECO11WPageExit.Name = "btn53ECO11WPageExit"
        Me.btn53ECO11WPageExit.Size = New System.Drawing.Size(112, 64)
        Me.btn53ECO11WPageExit.TabIndex = 40
        Me.btn53ECO11WPageExit.Text = "Annulla (Esci)"
        Me.btn53ECO11WPageExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn53ECO11WPageExit.UseVisualStyleBackColor = False
        '
        'btn53ECO11WCommand
        '
        Me.btn53ECO11WCommand.BackColor = System.Drawing.Color.Black
        Me.btn53ECO11WCommand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn53ECO11WCommand.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn53ECO11WCommand.ForeColor = System.Drawing.Color.LimeGreen
        Me.btn53ECO11WCommand.Image = My.Resources.Resources.Program
        Me.btn53ECO11WCommand.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn53ECO11WCommand.Location = New System.Drawing.Point(803, 203)
        Me.btn53ECO11WCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.btn53ECO11WCommand.Name = "btn53ECO11WCommand"
        Me.btn53ECO11WCommand.Size = New System.Drawing.Size(112, 64)
        Me.btn53ECO11WCommand.TabIndex = 39
        Me.btn53ECO11WCommand.Text = "Programma"
        Me.btn53ECO11WCommand.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn53ECO11WCommand.UseVisualStyleBackColor = False
        '
        'btn53ECO11WInfoDataReq
        '
        Me.btn53ECO11WInfoDataReq.BackColor = System.Drawing.Color.Black
        Me.btn53ECO11WInfoDataReq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn53ECO11WInfoDataReq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn53ECO11WInfoDataReq.ForeColor = System.Drawing.Color.Yellow
        Me.btn53ECO11WInfoDataReq.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn53ECO11WInfoDataReq.Location = New System.Drawing.Point(803, 132)
        Me.btn53ECO11WInfoDataReq.Margin = New System.Windows.Forms.Padding(4)
        Me.btn53ECO11WInfoDataReq.Name = "btn53ECO11WInfoDataReq"
        Me.btn53ECO11WInfoDataReq.Size = New System.Drawing.Size(112, 64)
        Me.btn53ECO11WInfoDataReq.TabIndex = 38
        Me.btn53ECO11WInfoDataReq.Text = "Leggi configurazione da dispositivo"
        Me.btn53ECO11WInfoDataReq.UseVisualStyleBackColor = False
        '
        'grpRoutineMap
        '
        Me.grpRoutineMap.BackColor = System.Drawing.Color.Transparent
        Me.grpRoutineMap.Controls.Add(Me.lblAutoconssumo)
        Me.grpRoutineMap.Controls.Add(Me.lblCarichiControllati)
        Me.grpRoutineMap.Controls.Add(Me.rdbAutoconsumo)
        Me.grpRoutineMap.Controls.Add(Me.rdbCarichiControllati)
        Me.grpRoutineMap.Controls.Add(Me.pnlCarichiAutoconsumo)
        Me.grpRoutineMap.Controls.Add(Me.pnlCarichiControllati)
        Me.grpRoutineMap.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRoutineMap.ForeColor = System.Drawing.Color.Lime
        Me.grpRoutineMap.Location = New System.Drawing.Point(137, 18)
        Me.grpRoutineMap.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRoutineMap.Name = "grpRoutineMap"
        Me.grpRoutineMap.Padding = New System.Windows.Forms.Padding(4)
        Me.grpRoutineMap.Size = New System.Drawing.Size(658, 317)
        Me.grpRoutineMap.TabIndex = 12
        Me.grpRoutineMap.TabStop = False
        Me.grpRoutineMap.Text = "CONFIGURAZIONE CARICHI CONTROLLATI (ordine di distacco da 1 a 12)"
        '
        'lblAutoconssumo
        '
        Me.lblAutoconssumo.AutoSize = True
        Me.lblAutoconssumo.ForeColor = System.Drawing.Color.MediumTurquoise
        Me.lblAutoconssumo.Location = New System.Drawing.Point(399, 18)
        Me.lblAutoconssumo.Name = "lblAutoconssumo"
        Me.lblAutoconssumo.Size = New System.Drawing.Size(86, 15)
        Me.lblAutoconssumo.TabIndex = 150
        Me.lblAutoconssumo.Text = "Autoconsumo"
        '
        'lblCarichiControllati
        '
        Me.lblCarichiControllati.AutoSize = True
        Me.lblCarichiControllati.ForeColor = System.Drawing.Color.Lime
        Me.lblCarichiControllati.Location = New System.Drawing.Point(124, 18)
        Me.lblCarichiControllati.Name = "lblCarichiControllati"
        Me.lblCarichiControllati.Size = New System.Drawing.Size(108, 15)
        Me.lblCarichiControllati.TabIndex = 149
        Me.lblCarichiControllati.Text = "Carichi Controllati"
        '
        'rdbAutoconsumo
        '
        Me.rdbAutoconsumo.AutoSize = True
        Me.rdbAutoconsumo.ForeColor = System.Drawing.Color.MediumTurquoise
        Me.rdbAutoconsumo.Location = New System.Drawing.Point(379, 18)
        Me.rdbAutoconsumo.Name = "rdbAutoconsumo"
        Me.rdbAutoconsumo.Size = New System.Drawing.Size(14, 13)
        Me.rdbAutoconsumo.TabIndex = 148
        Me.rdbAutoconsumo.UseVisualStyleBackColor = True
        '
        'rdbCarichiControllati
        '
        Me.rdbCarichiControllati.AutoSize = True
        Me.rdbCarichiControllati.Checked = True
        Me.rdbCarichiControllati.Location = New System.Drawing.Point(104, 18)
        Me.rdbCarichiControllati.Name = "rdbCarichiControllati"
        Me.rdbCarichiControllati.Size = New System.Drawing.Size(14, 13)
        Me.rdbCarichiControllati.TabIndex = 147
        Me.rdbCarichiControllati.TabStop = True
        Me.rdbCarichiControllati.UseVisualStyleBackColor = True
        '
        'pnlCarichiAutoconsumo
        '
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.pnlAutoconsumoTrifase)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.lblErrorIndirizziDoppiAutoconsumo)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.lbl53ecoDevTypeTitle1Autoconsumo)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.cmb53ECO11WType1Autoconsumo)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.lbl53ecoDevPowTitle1BisAutoconsumo)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.cmb53ECO11WPow1Autoconsumo)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.lbl53ecoDevMinTimeTitle1Autoconsumo)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.cmb53ECO11WMinTime1Autoconsumo)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.lbl53ecoDevPowTitle1Autoconsumo)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.lbl53ecoDevAdrTitle1Autoconsumo)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.cmb53ECO11WAdr1Autoconsumo)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.Label33)
        Me.pnlCarichiAutoconsumo.Controls.Add(Me.PanelAntizio)
        Me.pnlCarichiAutoconsumo.Location = New System.Drawing.Point(6, 38)
        Me.pnlCarichiAutoconsumo.Name = "pnlCarichiAutoconsumo"
        Me.pnlCarichiAutoconsumo.Size = New System.Drawing.Size(655, 274)
        Me.pnlCarichiAutoconsumo.TabIndex = 146
        Me.pnlCarichiAutoconsumo.Visible = False
        '
        'pnlAutoconsumoTrifase
        '
        Me.pnlAutoconsumoTrifase.Controls.Add(Me.cmb53ECO11WType1AutoconsumoTri)
        Me.pnlAutoconsumoTrifase.Location = New System.Drawing.Point(350, 39)
        Me.pnlAutoconsumoTrifase.Name = "pnlAutoconsumoTrifase"
        Me.pnlAutoconsumoTrifase.Size = New System.Drawing.Size(122, 26)
        Me.pnlAutoconsumoTrifase.TabIndex = 147
        '
        'cmb53ECO11WType1AutoconsumoTri
        '
        Me.cmb53ECO11WType1AutoconsumoTri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType1AutoconsumoTri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType1AutoconsumoTri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType1AutoconsumoTri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType1AutoconsumoTri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType1AutoconsumoTri.FormattingEnabled = True
        Me.cmb53ECO11WType1AutoconsumoTri.Location = New System.Drawing.Point(4, 2)
        Me.cmb53ECO11WType1AutoconsumoTri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType1AutoconsumoTri.Name = "cmb53ECO11WType1AutoconsumoTri"
        Me.cmb53ECO11WType1AutoconsumoTri.Size = New System.Drawing.Size(94, 23)
        Me.cmb53ECO11WType1AutoconsumoTri.TabIndex = 142
        '
        'lblErrorIndirizziDoppiAutoconsumo
        '
        Me.lblErrorIndirizziDoppiAutoconsumo.AutoSize = True
        Me.lblErrorIndirizziDoppiAutoconsumo.ForeColor = System.Drawing.Color.Red
        Me.lblErrorIndirizziDoppiAutoconsumo.Location = New System.Drawing.Point(10, 255)
        Me.lblErrorIndirizziDoppiAutoconsumo.Name = "lblErrorIndirizziDoppiAutoconsumo"
        Me.lblErrorIndirizziDoppiAutoconsumo.Size = New System.Drawing.Size(30, 15)
        Me.lblErrorIndirizziDoppiAutoconsumo.TabIndex = 145
        Me.lblErrorIndirizziDoppiAutoconsumo.Text = "ERR"
        Me.lblErrorIndirizziDoppiAutoconsumo.Visible = False
        '
        'lbl53ecoDevTypeTitle1Autoconsumo
        '
        Me.lbl53ecoDevTypeTitle1Autoconsumo.AutoSize = True
        Me.lbl53ecoDevTypeTitle1Autoconsumo.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevTypeTitle1Autoconsumo.Location = New System.Drawing.Point(362, 12)
        Me.lbl53ecoDevTypeTitle1Autoconsumo.Name = "lbl53ecoDevTypeTitle1Autoconsumo"
        Me.lbl53ecoDevTypeTitle1Autoconsumo.Size = New System.Drawing.Size(31, 15)
        Me.lbl53ecoDevTypeTitle1Autoconsumo.TabIndex = 143
        Me.lbl53ecoDevTypeTitle1Autoconsumo.Text = "Tipo"
        '
        'cmb53ECO11WType1Autoconsumo
        '
        Me.cmb53ECO11WType1Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType1Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType1Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType1Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType1Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType1Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WType1Autoconsumo.Location = New System.Drawing.Point(350, 42)
        Me.cmb53ECO11WType1Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType1Autoconsumo.Name = "cmb53ECO11WType1Autoconsumo"
        Me.cmb53ECO11WType1Autoconsumo.Size = New System.Drawing.Size(65, 23)
        Me.cmb53ECO11WType1Autoconsumo.TabIndex = 137
        '
        'lbl53ecoDevPowTitle1BisAutoconsumo
        '
        Me.lbl53ecoDevPowTitle1BisAutoconsumo.AutoSize = True
        Me.lbl53ecoDevPowTitle1BisAutoconsumo.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevPowTitle1BisAutoconsumo.Location = New System.Drawing.Point(152, 23)
        Me.lbl53ecoDevPowTitle1BisAutoconsumo.Name = "lbl53ecoDevPowTitle1BisAutoconsumo"
        Me.lbl53ecoDevPowTitle1BisAutoconsumo.Size = New System.Drawing.Size(82, 15)
        Me.lbl53ecoDevPowTitle1BisAutoconsumo.TabIndex = 129
        Me.lbl53ecoDevPowTitle1BisAutoconsumo.Text = "nominale (W)"
        '
        'cmb53ECO11WPow1Autoconsumo
        '
        Me.cmb53ECO11WPow1Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow1Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow1Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow1Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow1Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow1Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WPow1Autoconsumo.Location = New System.Drawing.Point(158, 42)
        Me.cmb53ECO11WPow1Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow1Autoconsumo.Name = "cmb53ECO11WPow1Autoconsumo"
        Me.cmb53ECO11WPow1Autoconsumo.Size = New System.Drawing.Size(70, 23)
        Me.cmb53ECO11WPow1Autoconsumo.TabIndex = 117
        '
        'lbl53ecoDevMinTimeTitle1Autoconsumo
        '
        Me.lbl53ecoDevMinTimeTitle1Autoconsumo.AutoSize = True
        Me.lbl53ecoDevMinTimeTitle1Autoconsumo.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevMinTimeTitle1Autoconsumo.Location = New System.Drawing.Point(234, 12)
        Me.lbl53ecoDevMinTimeTitle1Autoconsumo.Name = "lbl53ecoDevMinTimeTitle1Autoconsumo"
        Me.lbl53ecoDevMinTimeTitle1Autoconsumo.Size = New System.Drawing.Size(110, 15)
        Me.lbl53ecoDevMinTimeTitle1Autoconsumo.TabIndex = 114
        Me.lbl53ecoDevMinTimeTitle1Autoconsumo.Text = "Tempo minimo ON"
        '
        'cmb53ECO11WMinTime1Autoconsumo
        '
        Me.cmb53ECO11WMinTime1Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WMinTime1Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WMinTime1Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WMinTime1Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WMinTime1Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WMinTime1Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WMinTime1Autoconsumo.Location = New System.Drawing.Point(238, 42)
        Me.cmb53ECO11WMinTime1Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WMinTime1Autoconsumo.Name = "cmb53ECO11WMinTime1Autoconsumo"
        Me.cmb53ECO11WMinTime1Autoconsumo.Size = New System.Drawing.Size(108, 23)
        Me.cmb53ECO11WMinTime1Autoconsumo.TabIndex = 109
        '
        'lbl53ecoDevPowTitle1Autoconsumo
        '
        Me.lbl53ecoDevPowTitle1Autoconsumo.AutoSize = True
        Me.lbl53ecoDevPowTitle1Autoconsumo.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevPowTitle1Autoconsumo.Location = New System.Drawing.Point(152, 4)
        Me.lbl53ecoDevPowTitle1Autoconsumo.Name = "lbl53ecoDevPowTitle1Autoconsumo"
        Me.lbl53ecoDevPowTitle1Autoconsumo.Size = New System.Drawing.Size(53, 15)
        Me.lbl53ecoDevPowTitle1Autoconsumo.TabIndex = 108
        Me.lbl53ecoDevPowTitle1Autoconsumo.Text = "Potenza"
        '
        'lbl53ecoDevAdrTitle1Autoconsumo
        '
        Me.lbl53ecoDevAdrTitle1Autoconsumo.AutoSize = True
        Me.lbl53ecoDevAdrTitle1Autoconsumo.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevAdrTitle1Autoconsumo.Location = New System.Drawing.Point(24, 12)
        Me.lbl53ecoDevAdrTitle1Autoconsumo.Name = "lbl53ecoDevAdrTitle1Autoconsumo"
        Me.lbl53ecoDevAdrTitle1Autoconsumo.Size = New System.Drawing.Size(99, 15)
        Me.lbl53ecoDevAdrTitle1Autoconsumo.TabIndex = 94
        Me.lbl53ecoDevAdrTitle1Autoconsumo.Text = "Indirizzo Avebus"
        '
        'cmb53ECO11WAdr1Autoconsumo
        '
        Me.cmb53ECO11WAdr1Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr1Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr1Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr1Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr1Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr1Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WAdr1Autoconsumo.Location = New System.Drawing.Point(23, 42)
        Me.cmb53ECO11WAdr1Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr1Autoconsumo.Name = "cmb53ECO11WAdr1Autoconsumo"
        Me.cmb53ECO11WAdr1Autoconsumo.Size = New System.Drawing.Size(127, 23)
        Me.cmb53ECO11WAdr1Autoconsumo.TabIndex = 89
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(4, 42)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(15, 15)
        Me.Label33.TabIndex = 95
        Me.Label33.Text = "1"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlCarichiControllati
        '
        Me.pnlCarichiControllati.Controls.Add(Me.pnl53ECO11WCarichiTrifase18)
        Me.pnlCarichiControllati.Controls.Add(Me.pnl53ECO11WCarichiTrifase912)
        Me.pnlCarichiControllati.Controls.Add(Me.lblErrorIndirizziDoppi)
        Me.pnlCarichiControllati.Controls.Add(Me.lbl53ecoDevTypeTitle2)
        Me.pnlCarichiControllati.Controls.Add(Me.lbl53ecoDevTypeTitle1)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType6)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType5)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType4)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType3)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType2)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType1)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType12)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType11)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType10)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType9)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType8)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WType7)
        Me.pnlCarichiControllati.Controls.Add(Me.lbl53ecoDevPowTitle2Bis)
        Me.pnlCarichiControllati.Controls.Add(Me.lbl53ecoDevPowTitle1Bis)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow8)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow7)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow9)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow10)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow11)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow12)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow2)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow1)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow3)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow4)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow5)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WPow6)
        Me.pnlCarichiControllati.Controls.Add(Me.lbl53ecoDevPowTitle2)
        Me.pnlCarichiControllati.Controls.Add(Me.lbl53ecoDevAdrTitle2)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr8)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr7)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr9)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr10)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr11)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr12)
        Me.pnlCarichiControllati.Controls.Add(Me.lbl53ecoDevPowTitle1)
        Me.pnlCarichiControllati.Controls.Add(Me.lbl53ecoDevAdrTitle1)
        Me.pnlCarichiControllati.Controls.Add(Me.Label13)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr2)
        Me.pnlCarichiControllati.Controls.Add(Me.Label14)
        Me.pnlCarichiControllati.Controls.Add(Me.Label2)
        Me.pnlCarichiControllati.Controls.Add(Me.Label3)
        Me.pnlCarichiControllati.Controls.Add(Me.Label4)
        Me.pnlCarichiControllati.Controls.Add(Me.Label7)
        Me.pnlCarichiControllati.Controls.Add(Me.Label8)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr1)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr3)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr4)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr5)
        Me.pnlCarichiControllati.Controls.Add(Me.cmb53ECO11WAdr6)
        Me.pnlCarichiControllati.Controls.Add(Me.Label6)
        Me.pnlCarichiControllati.Controls.Add(Me.Label9)
        Me.pnlCarichiControllati.Controls.Add(Me.Label10)
        Me.pnlCarichiControllati.Controls.Add(Me.Label11)
        Me.pnlCarichiControllati.Controls.Add(Me.Label12)
        Me.pnlCarichiControllati.Controls.Add(Me.pnl53ECO11WCarichiTrifase1315)
        Me.pnlCarichiControllati.Location = New System.Drawing.Point(7, 36)
        Me.pnlCarichiControllati.Name = "pnlCarichiControllati"
        Me.pnlCarichiControllati.Size = New System.Drawing.Size(645, 274)
        Me.pnlCarichiControllati.TabIndex = 89
        '
        'pnl53ECO11WCarichiTrifase18
        '
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WType8Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WPow8Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WType7Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WType6Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WType5Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WPow5Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WPow6Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WPow7Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WType4Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WPow4Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WType3Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WType2Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WType1Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WPow1Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WPow2Tri)
        Me.pnl53ECO11WCarichiTrifase18.Controls.Add(Me.cmb53ECO11WPow3Tri)
        Me.pnl53ECO11WCarichiTrifase18.Location = New System.Drawing.Point(150, 39)
        Me.pnl53ECO11WCarichiTrifase18.Name = "pnl53ECO11WCarichiTrifase18"
        Me.pnl53ECO11WCarichiTrifase18.Size = New System.Drawing.Size(176, 211)
        Me.pnl53ECO11WCarichiTrifase18.TabIndex = 174
        '
        'cmb53ECO11WType8Tri
        '
        Me.cmb53ECO11WType8Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType8Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType8Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType8Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType8Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType8Tri.FormattingEnabled = True
        Me.cmb53ECO11WType8Tri.Location = New System.Drawing.Point(87, 186)
        Me.cmb53ECO11WType8Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType8Tri.Name = "cmb53ECO11WType8Tri"
        Me.cmb53ECO11WType8Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType8Tri.TabIndex = 181
        '
        'cmb53ECO11WPow8Tri
        '
        Me.cmb53ECO11WPow8Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow8Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow8Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow8Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow8Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow8Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow8Tri.Location = New System.Drawing.Point(3, 186)
        Me.cmb53ECO11WPow8Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow8Tri.Name = "cmb53ECO11WPow8Tri"
        Me.cmb53ECO11WPow8Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow8Tri.TabIndex = 180
        '
        'cmb53ECO11WType7Tri
        '
        Me.cmb53ECO11WType7Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType7Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType7Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType7Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType7Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType7Tri.FormattingEnabled = True
        Me.cmb53ECO11WType7Tri.Location = New System.Drawing.Point(87, 161)
        Me.cmb53ECO11WType7Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType7Tri.Name = "cmb53ECO11WType7Tri"
        Me.cmb53ECO11WType7Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType7Tri.TabIndex = 179
        '
        'cmb53ECO11WType6Tri
        '
        Me.cmb53ECO11WType6Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType6Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType6Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType6Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType6Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType6Tri.FormattingEnabled = True
        Me.cmb53ECO11WType6Tri.Location = New System.Drawing.Point(87, 135)
        Me.cmb53ECO11WType6Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType6Tri.Name = "cmb53ECO11WType6Tri"
        Me.cmb53ECO11WType6Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType6Tri.TabIndex = 178
        '
        'cmb53ECO11WType5Tri
        '
        Me.cmb53ECO11WType5Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType5Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType5Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType5Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType5Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType5Tri.FormattingEnabled = True
        Me.cmb53ECO11WType5Tri.Location = New System.Drawing.Point(87, 108)
        Me.cmb53ECO11WType5Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType5Tri.Name = "cmb53ECO11WType5Tri"
        Me.cmb53ECO11WType5Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType5Tri.TabIndex = 177
        '
        'cmb53ECO11WPow5Tri
        '
        Me.cmb53ECO11WPow5Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow5Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow5Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow5Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow5Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow5Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow5Tri.Location = New System.Drawing.Point(3, 108)
        Me.cmb53ECO11WPow5Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow5Tri.Name = "cmb53ECO11WPow5Tri"
        Me.cmb53ECO11WPow5Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow5Tri.TabIndex = 174
        '
        'cmb53ECO11WPow6Tri
        '
        Me.cmb53ECO11WPow6Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow6Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow6Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow6Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow6Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow6Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow6Tri.Location = New System.Drawing.Point(3, 135)
        Me.cmb53ECO11WPow6Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow6Tri.Name = "cmb53ECO11WPow6Tri"
        Me.cmb53ECO11WPow6Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow6Tri.TabIndex = 175
        '
        'cmb53ECO11WPow7Tri
        '
        Me.cmb53ECO11WPow7Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow7Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow7Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow7Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow7Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow7Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow7Tri.Location = New System.Drawing.Point(3, 161)
        Me.cmb53ECO11WPow7Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow7Tri.Name = "cmb53ECO11WPow7Tri"
        Me.cmb53ECO11WPow7Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow7Tri.TabIndex = 176
        '
        'cmb53ECO11WType4Tri
        '
        Me.cmb53ECO11WType4Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType4Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType4Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType4Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType4Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType4Tri.FormattingEnabled = True
        Me.cmb53ECO11WType4Tri.Location = New System.Drawing.Point(87, 81)
        Me.cmb53ECO11WType4Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType4Tri.Name = "cmb53ECO11WType4Tri"
        Me.cmb53ECO11WType4Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType4Tri.TabIndex = 173
        '
        'cmb53ECO11WPow4Tri
        '
        Me.cmb53ECO11WPow4Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow4Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow4Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow4Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow4Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow4Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow4Tri.Location = New System.Drawing.Point(3, 81)
        Me.cmb53ECO11WPow4Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow4Tri.Name = "cmb53ECO11WPow4Tri"
        Me.cmb53ECO11WPow4Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow4Tri.TabIndex = 172
        '
        'cmb53ECO11WType3Tri
        '
        Me.cmb53ECO11WType3Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType3Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType3Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType3Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType3Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType3Tri.FormattingEnabled = True
        Me.cmb53ECO11WType3Tri.Location = New System.Drawing.Point(87, 56)
        Me.cmb53ECO11WType3Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType3Tri.Name = "cmb53ECO11WType3Tri"
        Me.cmb53ECO11WType3Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType3Tri.TabIndex = 171
        '
        'cmb53ECO11WType2Tri
        '
        Me.cmb53ECO11WType2Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType2Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType2Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType2Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType2Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType2Tri.FormattingEnabled = True
        Me.cmb53ECO11WType2Tri.Location = New System.Drawing.Point(87, 30)
        Me.cmb53ECO11WType2Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType2Tri.Name = "cmb53ECO11WType2Tri"
        Me.cmb53ECO11WType2Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType2Tri.TabIndex = 170
        '
        'cmb53ECO11WType1Tri
        '
        Me.cmb53ECO11WType1Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType1Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType1Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType1Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType1Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType1Tri.FormattingEnabled = True
        Me.cmb53ECO11WType1Tri.Location = New System.Drawing.Point(87, 3)
        Me.cmb53ECO11WType1Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType1Tri.Name = "cmb53ECO11WType1Tri"
        Me.cmb53ECO11WType1Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType1Tri.TabIndex = 169
        '
        'cmb53ECO11WPow1Tri
        '
        Me.cmb53ECO11WPow1Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow1Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow1Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow1Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow1Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow1Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow1Tri.Location = New System.Drawing.Point(3, 3)
        Me.cmb53ECO11WPow1Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow1Tri.Name = "cmb53ECO11WPow1Tri"
        Me.cmb53ECO11WPow1Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow1Tri.TabIndex = 166
        '
        'cmb53ECO11WPow2Tri
        '
        Me.cmb53ECO11WPow2Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow2Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow2Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow2Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow2Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow2Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow2Tri.Location = New System.Drawing.Point(3, 30)
        Me.cmb53ECO11WPow2Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow2Tri.Name = "cmb53ECO11WPow2Tri"
        Me.cmb53ECO11WPow2Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow2Tri.TabIndex = 167
        '
        'cmb53ECO11WPow3Tri
        '
        Me.cmb53ECO11WPow3Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow3Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow3Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow3Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow3Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow3Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow3Tri.Location = New System.Drawing.Point(3, 56)
        Me.cmb53ECO11WPow3Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow3Tri.Name = "cmb53ECO11WPow3Tri"
        Me.cmb53ECO11WPow3Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow3Tri.TabIndex = 168
        '
        'pnl53ECO11WCarichiTrifase912
        '
        Me.pnl53ECO11WCarichiTrifase912.Controls.Add(Me.cmb53ECO11WType12Tri)
        Me.pnl53ECO11WCarichiTrifase912.Controls.Add(Me.cmb53ECO11WPow12Tri)
        Me.pnl53ECO11WCarichiTrifase912.Controls.Add(Me.cmb53ECO11WType11Tri)
        Me.pnl53ECO11WCarichiTrifase912.Controls.Add(Me.cmb53ECO11WType10Tri)
        Me.pnl53ECO11WCarichiTrifase912.Controls.Add(Me.cmb53ECO11WType9Tri)
        Me.pnl53ECO11WCarichiTrifase912.Controls.Add(Me.cmb53ECO11WPow9Tri)
        Me.pnl53ECO11WCarichiTrifase912.Controls.Add(Me.cmb53ECO11WPow10Tri)
        Me.pnl53ECO11WCarichiTrifase912.Controls.Add(Me.cmb53ECO11WPow11Tri)
        Me.pnl53ECO11WCarichiTrifase912.Location = New System.Drawing.Point(474, 40)
        Me.pnl53ECO11WCarichiTrifase912.Name = "pnl53ECO11WCarichiTrifase912"
        Me.pnl53ECO11WCarichiTrifase912.Size = New System.Drawing.Size(169, 104)
        Me.pnl53ECO11WCarichiTrifase912.TabIndex = 163
        '
        'cmb53ECO11WType12Tri
        '
        Me.cmb53ECO11WType12Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType12Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType12Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType12Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType12Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType12Tri.FormattingEnabled = True
        Me.cmb53ECO11WType12Tri.Location = New System.Drawing.Point(83, 81)
        Me.cmb53ECO11WType12Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType12Tri.Name = "cmb53ECO11WType12Tri"
        Me.cmb53ECO11WType12Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType12Tri.TabIndex = 173
        '
        'cmb53ECO11WPow12Tri
        '
        Me.cmb53ECO11WPow12Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow12Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow12Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow12Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow12Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow12Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow12Tri.Location = New System.Drawing.Point(3, 81)
        Me.cmb53ECO11WPow12Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow12Tri.Name = "cmb53ECO11WPow12Tri"
        Me.cmb53ECO11WPow12Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow12Tri.TabIndex = 172
        '
        'cmb53ECO11WType11Tri
        '
        Me.cmb53ECO11WType11Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType11Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType11Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType11Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType11Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType11Tri.FormattingEnabled = True
        Me.cmb53ECO11WType11Tri.Location = New System.Drawing.Point(83, 56)
        Me.cmb53ECO11WType11Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType11Tri.Name = "cmb53ECO11WType11Tri"
        Me.cmb53ECO11WType11Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType11Tri.TabIndex = 171
        '
        'cmb53ECO11WType10Tri
        '
        Me.cmb53ECO11WType10Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType10Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType10Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType10Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType10Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType10Tri.FormattingEnabled = True
        Me.cmb53ECO11WType10Tri.Location = New System.Drawing.Point(83, 30)
        Me.cmb53ECO11WType10Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType10Tri.Name = "cmb53ECO11WType10Tri"
        Me.cmb53ECO11WType10Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType10Tri.TabIndex = 170
        '
        'cmb53ECO11WType9Tri
        '
        Me.cmb53ECO11WType9Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType9Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType9Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType9Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType9Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType9Tri.FormattingEnabled = True
        Me.cmb53ECO11WType9Tri.Location = New System.Drawing.Point(83, 3)
        Me.cmb53ECO11WType9Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType9Tri.Name = "cmb53ECO11WType9Tri"
        Me.cmb53ECO11WType9Tri.Size = New System.Drawing.Size(85, 23)
        Me.cmb53ECO11WType9Tri.TabIndex = 169
        '
        'cmb53ECO11WPow9Tri
        '
        Me.cmb53ECO11WPow9Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow9Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow9Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow9Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow9Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow9Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow9Tri.Location = New System.Drawing.Point(3, 3)
        Me.cmb53ECO11WPow9Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow9Tri.Name = "cmb53ECO11WPow9Tri"
        Me.cmb53ECO11WPow9Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow9Tri.TabIndex = 166
        '
        'cmb53ECO11WPow10Tri
        '
        Me.cmb53ECO11WPow10Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow10Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow10Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow10Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow10Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow10Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow10Tri.Location = New System.Drawing.Point(3, 30)
        Me.cmb53ECO11WPow10Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow10Tri.Name = "cmb53ECO11WPow10Tri"
        Me.cmb53ECO11WPow10Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow10Tri.TabIndex = 167
        '
        'cmb53ECO11WPow11Tri
        '
        Me.cmb53ECO11WPow11Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow11Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow11Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow11Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow11Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow11Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow11Tri.Location = New System.Drawing.Point(3, 56)
        Me.cmb53ECO11WPow11Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow11Tri.Name = "cmb53ECO11WPow11Tri"
        Me.cmb53ECO11WPow11Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow11Tri.TabIndex = 168
        '
        'lblErrorIndirizziDoppi
        '
        Me.lblErrorIndirizziDoppi.AutoSize = True
        Me.lblErrorIndirizziDoppi.ForeColor = System.Drawing.Color.Red
        Me.lblErrorIndirizziDoppi.Location = New System.Drawing.Point(10, 254)
        Me.lblErrorIndirizziDoppi.Name = "lblErrorIndirizziDoppi"
        Me.lblErrorIndirizziDoppi.Size = New System.Drawing.Size(30, 15)
        Me.lblErrorIndirizziDoppi.TabIndex = 145
        Me.lblErrorIndirizziDoppi.Text = "ERR"
        '
        'lbl53ecoDevTypeTitle2
        '
        Me.lbl53ecoDevTypeTitle2.AutoSize = True
        Me.lbl53ecoDevTypeTitle2.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevTypeTitle2.Location = New System.Drawing.Point(586, 12)
        Me.lbl53ecoDevTypeTitle2.Name = "lbl53ecoDevTypeTitle2"
        Me.lbl53ecoDevTypeTitle2.Size = New System.Drawing.Size(31, 15)
        Me.lbl53ecoDevTypeTitle2.TabIndex = 144
        Me.lbl53ecoDevTypeTitle2.Text = "Tipo"
        '
        'lbl53ecoDevTypeTitle1
        '
        Me.lbl53ecoDevTypeTitle1.AutoSize = True
        Me.lbl53ecoDevTypeTitle1.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevTypeTitle1.Location = New System.Drawing.Point(267, 12)
        Me.lbl53ecoDevTypeTitle1.Name = "lbl53ecoDevTypeTitle1"
        Me.lbl53ecoDevTypeTitle1.Size = New System.Drawing.Size(31, 15)
        Me.lbl53ecoDevTypeTitle1.TabIndex = 143
        Me.lbl53ecoDevTypeTitle1.Text = "Tipo"
        '
        'cmb53ECO11WType6
        '
        Me.cmb53ECO11WType6.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType6.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType6.FormattingEnabled = True
        Me.cmb53ECO11WType6.Location = New System.Drawing.Point(244, 174)
        Me.cmb53ECO11WType6.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType6.Name = "cmb53ECO11WType6"
        Me.cmb53ECO11WType6.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType6.TabIndex = 142
        '
        'cmb53ECO11WType5
        '
        Me.cmb53ECO11WType5.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType5.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType5.FormattingEnabled = True
        Me.cmb53ECO11WType5.Location = New System.Drawing.Point(244, 147)
        Me.cmb53ECO11WType5.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType5.Name = "cmb53ECO11WType5"
        Me.cmb53ECO11WType5.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType5.TabIndex = 141
        '
        'cmb53ECO11WType4
        '
        Me.cmb53ECO11WType4.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType4.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType4.FormattingEnabled = True
        Me.cmb53ECO11WType4.Location = New System.Drawing.Point(244, 121)
        Me.cmb53ECO11WType4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType4.Name = "cmb53ECO11WType4"
        Me.cmb53ECO11WType4.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType4.TabIndex = 140
        '
        'cmb53ECO11WType3
        '
        Me.cmb53ECO11WType3.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType3.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType3.FormattingEnabled = True
        Me.cmb53ECO11WType3.Location = New System.Drawing.Point(244, 95)
        Me.cmb53ECO11WType3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType3.Name = "cmb53ECO11WType3"
        Me.cmb53ECO11WType3.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType3.TabIndex = 139
        '
        'cmb53ECO11WType2
        '
        Me.cmb53ECO11WType2.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType2.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType2.FormattingEnabled = True
        Me.cmb53ECO11WType2.Location = New System.Drawing.Point(244, 69)
        Me.cmb53ECO11WType2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType2.Name = "cmb53ECO11WType2"
        Me.cmb53ECO11WType2.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType2.TabIndex = 138
        '
        'cmb53ECO11WType1
        '
        Me.cmb53ECO11WType1.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType1.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType1.FormattingEnabled = True
        Me.cmb53ECO11WType1.Location = New System.Drawing.Point(244, 43)
        Me.cmb53ECO11WType1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType1.Name = "cmb53ECO11WType1"
        Me.cmb53ECO11WType1.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType1.TabIndex = 137
        '
        'cmb53ECO11WType12
        '
        Me.cmb53ECO11WType12.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType12.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType12.FormattingEnabled = True
        Me.cmb53ECO11WType12.Location = New System.Drawing.Point(563, 121)
        Me.cmb53ECO11WType12.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType12.Name = "cmb53ECO11WType12"
        Me.cmb53ECO11WType12.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType12.TabIndex = 136
        '
        'cmb53ECO11WType11
        '
        Me.cmb53ECO11WType11.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType11.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType11.FormattingEnabled = True
        Me.cmb53ECO11WType11.Location = New System.Drawing.Point(563, 95)
        Me.cmb53ECO11WType11.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType11.Name = "cmb53ECO11WType11"
        Me.cmb53ECO11WType11.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType11.TabIndex = 135
        '
        'cmb53ECO11WType10
        '
        Me.cmb53ECO11WType10.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType10.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType10.FormattingEnabled = True
        Me.cmb53ECO11WType10.Location = New System.Drawing.Point(563, 69)
        Me.cmb53ECO11WType10.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType10.Name = "cmb53ECO11WType10"
        Me.cmb53ECO11WType10.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType10.TabIndex = 134
        '
        'cmb53ECO11WType9
        '
        Me.cmb53ECO11WType9.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType9.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType9.FormattingEnabled = True
        Me.cmb53ECO11WType9.Location = New System.Drawing.Point(563, 43)
        Me.cmb53ECO11WType9.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType9.Name = "cmb53ECO11WType9"
        Me.cmb53ECO11WType9.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType9.TabIndex = 133
        '
        'cmb53ECO11WType8
        '
        Me.cmb53ECO11WType8.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType8.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType8.FormattingEnabled = True
        Me.cmb53ECO11WType8.Location = New System.Drawing.Point(244, 227)
        Me.cmb53ECO11WType8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType8.Name = "cmb53ECO11WType8"
        Me.cmb53ECO11WType8.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType8.TabIndex = 132
        '
        'cmb53ECO11WType7
        '
        Me.cmb53ECO11WType7.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType7.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType7.FormattingEnabled = True
        Me.cmb53ECO11WType7.Location = New System.Drawing.Point(244, 200)
        Me.cmb53ECO11WType7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType7.Name = "cmb53ECO11WType7"
        Me.cmb53ECO11WType7.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WType7.TabIndex = 131
        '
        'lbl53ecoDevPowTitle2Bis
        '
        Me.lbl53ecoDevPowTitle2Bis.AutoSize = True
        Me.lbl53ecoDevPowTitle2Bis.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevPowTitle2Bis.Location = New System.Drawing.Point(476, 23)
        Me.lbl53ecoDevPowTitle2Bis.Name = "lbl53ecoDevPowTitle2Bis"
        Me.lbl53ecoDevPowTitle2Bis.Size = New System.Drawing.Size(82, 15)
        Me.lbl53ecoDevPowTitle2Bis.TabIndex = 130
        Me.lbl53ecoDevPowTitle2Bis.Text = "nominale (W)"
        '
        'lbl53ecoDevPowTitle1Bis
        '
        Me.lbl53ecoDevPowTitle1Bis.AutoSize = True
        Me.lbl53ecoDevPowTitle1Bis.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevPowTitle1Bis.Location = New System.Drawing.Point(158, 23)
        Me.lbl53ecoDevPowTitle1Bis.Name = "lbl53ecoDevPowTitle1Bis"
        Me.lbl53ecoDevPowTitle1Bis.Size = New System.Drawing.Size(82, 15)
        Me.lbl53ecoDevPowTitle1Bis.TabIndex = 129
        Me.lbl53ecoDevPowTitle1Bis.Text = "nominale (W)"
        '
        'cmb53ECO11WPow8
        '
        Me.cmb53ECO11WPow8.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow8.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow8.FormattingEnabled = True
        Me.cmb53ECO11WPow8.Location = New System.Drawing.Point(158, 227)
        Me.cmb53ECO11WPow8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow8.Name = "cmb53ECO11WPow8"
        Me.cmb53ECO11WPow8.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow8.TabIndex = 128
        '
        'cmb53ECO11WPow7
        '
        Me.cmb53ECO11WPow7.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow7.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow7.FormattingEnabled = True
        Me.cmb53ECO11WPow7.Location = New System.Drawing.Point(158, 200)
        Me.cmb53ECO11WPow7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow7.Name = "cmb53ECO11WPow7"
        Me.cmb53ECO11WPow7.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow7.TabIndex = 123
        '
        'cmb53ECO11WPow9
        '
        Me.cmb53ECO11WPow9.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow9.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow9.FormattingEnabled = True
        Me.cmb53ECO11WPow9.Location = New System.Drawing.Point(479, 43)
        Me.cmb53ECO11WPow9.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow9.Name = "cmb53ECO11WPow9"
        Me.cmb53ECO11WPow9.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow9.TabIndex = 124
        '
        'cmb53ECO11WPow10
        '
        Me.cmb53ECO11WPow10.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow10.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow10.FormattingEnabled = True
        Me.cmb53ECO11WPow10.Location = New System.Drawing.Point(479, 69)
        Me.cmb53ECO11WPow10.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow10.Name = "cmb53ECO11WPow10"
        Me.cmb53ECO11WPow10.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow10.TabIndex = 125
        '
        'cmb53ECO11WPow11
        '
        Me.cmb53ECO11WPow11.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow11.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow11.FormattingEnabled = True
        Me.cmb53ECO11WPow11.Location = New System.Drawing.Point(479, 95)
        Me.cmb53ECO11WPow11.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow11.Name = "cmb53ECO11WPow11"
        Me.cmb53ECO11WPow11.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow11.TabIndex = 126
        '
        'cmb53ECO11WPow12
        '
        Me.cmb53ECO11WPow12.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow12.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow12.FormattingEnabled = True
        Me.cmb53ECO11WPow12.Location = New System.Drawing.Point(479, 121)
        Me.cmb53ECO11WPow12.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow12.Name = "cmb53ECO11WPow12"
        Me.cmb53ECO11WPow12.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow12.TabIndex = 127
        '
        'cmb53ECO11WPow2
        '
        Me.cmb53ECO11WPow2.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow2.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow2.FormattingEnabled = True
        Me.cmb53ECO11WPow2.Location = New System.Drawing.Point(158, 69)
        Me.cmb53ECO11WPow2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow2.Name = "cmb53ECO11WPow2"
        Me.cmb53ECO11WPow2.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow2.TabIndex = 122
        '
        'cmb53ECO11WPow1
        '
        Me.cmb53ECO11WPow1.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow1.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow1.FormattingEnabled = True
        Me.cmb53ECO11WPow1.Location = New System.Drawing.Point(158, 43)
        Me.cmb53ECO11WPow1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow1.Name = "cmb53ECO11WPow1"
        Me.cmb53ECO11WPow1.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow1.TabIndex = 117
        '
        'cmb53ECO11WPow3
        '
        Me.cmb53ECO11WPow3.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow3.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow3.FormattingEnabled = True
        Me.cmb53ECO11WPow3.Location = New System.Drawing.Point(158, 95)
        Me.cmb53ECO11WPow3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow3.Name = "cmb53ECO11WPow3"
        Me.cmb53ECO11WPow3.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow3.TabIndex = 118
        '
        'cmb53ECO11WPow4
        '
        Me.cmb53ECO11WPow4.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow4.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow4.FormattingEnabled = True
        Me.cmb53ECO11WPow4.Location = New System.Drawing.Point(158, 121)
        Me.cmb53ECO11WPow4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow4.Name = "cmb53ECO11WPow4"
        Me.cmb53ECO11WPow4.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow4.TabIndex = 119
        '
        'cmb53ECO11WPow5
        '
        Me.cmb53ECO11WPow5.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow5.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow5.FormattingEnabled = True
        Me.cmb53ECO11WPow5.Location = New System.Drawing.Point(158, 147)
        Me.cmb53ECO11WPow5.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow5.Name = "cmb53ECO11WPow5"
        Me.cmb53ECO11WPow5.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow5.TabIndex = 120
        '
        'cmb53ECO11WPow6
        '
        Me.cmb53ECO11WPow6.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow6.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow6.FormattingEnabled = True
        Me.cmb53ECO11WPow6.Location = New System.Drawing.Point(158, 174)
        Me.cmb53ECO11WPow6.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow6.Name = "cmb53ECO11WPow6"
        Me.cmb53ECO11WPow6.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow6.TabIndex = 121
        '
        'lbl53ecoDevPowTitle2
        '
        Me.lbl53ecoDevPowTitle2.AutoSize = True
        Me.lbl53ecoDevPowTitle2.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevPowTitle2.Location = New System.Drawing.Point(476, 4)
        Me.lbl53ecoDevPowTitle2.Name = "lbl53ecoDevPowTitle2"
        Me.lbl53ecoDevPowTitle2.Size = New System.Drawing.Size(53, 15)
        Me.lbl53ecoDevPowTitle2.TabIndex = 116
        Me.lbl53ecoDevPowTitle2.Text = "Potenza"
        '
        'lbl53ecoDevAdrTitle2
        '
        Me.lbl53ecoDevAdrTitle2.AutoSize = True
        Me.lbl53ecoDevAdrTitle2.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevAdrTitle2.Location = New System.Drawing.Point(355, 12)
        Me.lbl53ecoDevAdrTitle2.Name = "lbl53ecoDevAdrTitle2"
        Me.lbl53ecoDevAdrTitle2.Size = New System.Drawing.Size(99, 15)
        Me.lbl53ecoDevAdrTitle2.TabIndex = 114
        Me.lbl53ecoDevAdrTitle2.Text = "Indirizzo Avebus"
        '
        'cmb53ECO11WAdr8
        '
        Me.cmb53ECO11WAdr8.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr8.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr8.FormattingEnabled = True
        Me.cmb53ECO11WAdr8.Location = New System.Drawing.Point(29, 224)
        Me.cmb53ECO11WAdr8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr8.Name = "cmb53ECO11WAdr8"
        Me.cmb53ECO11WAdr8.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr8.TabIndex = 115
        '
        'cmb53ECO11WAdr7
        '
        Me.cmb53ECO11WAdr7.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr7.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr7.FormattingEnabled = True
        Me.cmb53ECO11WAdr7.Location = New System.Drawing.Point(29, 200)
        Me.cmb53ECO11WAdr7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr7.Name = "cmb53ECO11WAdr7"
        Me.cmb53ECO11WAdr7.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr7.TabIndex = 109
        '
        'cmb53ECO11WAdr9
        '
        Me.cmb53ECO11WAdr9.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr9.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr9.FormattingEnabled = True
        Me.cmb53ECO11WAdr9.Location = New System.Drawing.Point(348, 43)
        Me.cmb53ECO11WAdr9.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr9.Name = "cmb53ECO11WAdr9"
        Me.cmb53ECO11WAdr9.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr9.TabIndex = 110
        '
        'cmb53ECO11WAdr10
        '
        Me.cmb53ECO11WAdr10.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr10.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr10.FormattingEnabled = True
        Me.cmb53ECO11WAdr10.Location = New System.Drawing.Point(348, 69)
        Me.cmb53ECO11WAdr10.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr10.Name = "cmb53ECO11WAdr10"
        Me.cmb53ECO11WAdr10.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr10.TabIndex = 111
        '
        'cmb53ECO11WAdr11
        '
        Me.cmb53ECO11WAdr11.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr11.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr11.FormattingEnabled = True
        Me.cmb53ECO11WAdr11.Location = New System.Drawing.Point(348, 95)
        Me.cmb53ECO11WAdr11.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr11.Name = "cmb53ECO11WAdr11"
        Me.cmb53ECO11WAdr11.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr11.TabIndex = 112
        '
        'cmb53ECO11WAdr12
        '
        Me.cmb53ECO11WAdr12.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr12.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr12.FormattingEnabled = True
        Me.cmb53ECO11WAdr12.Location = New System.Drawing.Point(348, 121)
        Me.cmb53ECO11WAdr12.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr12.Name = "cmb53ECO11WAdr12"
        Me.cmb53ECO11WAdr12.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr12.TabIndex = 113
        '
        'lbl53ecoDevPowTitle1
        '
        Me.lbl53ecoDevPowTitle1.AutoSize = True
        Me.lbl53ecoDevPowTitle1.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevPowTitle1.Location = New System.Drawing.Point(158, 4)
        Me.lbl53ecoDevPowTitle1.Name = "lbl53ecoDevPowTitle1"
        Me.lbl53ecoDevPowTitle1.Size = New System.Drawing.Size(53, 15)
        Me.lbl53ecoDevPowTitle1.TabIndex = 108
        Me.lbl53ecoDevPowTitle1.Text = "Potenza"
        '
        'lbl53ecoDevAdrTitle1
        '
        Me.lbl53ecoDevAdrTitle1.AutoSize = True
        Me.lbl53ecoDevAdrTitle1.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ecoDevAdrTitle1.Location = New System.Drawing.Point(39, 12)
        Me.lbl53ecoDevAdrTitle1.Name = "lbl53ecoDevAdrTitle1"
        Me.lbl53ecoDevAdrTitle1.Size = New System.Drawing.Size(99, 15)
        Me.lbl53ecoDevAdrTitle1.TabIndex = 94
        Me.lbl53ecoDevAdrTitle1.Text = "Indirizzo Avebus"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(10, 227)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 15)
        Me.Label13.TabIndex = 107
        Me.Label13.Text = "8"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb53ECO11WAdr2
        '
        Me.cmb53ECO11WAdr2.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr2.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr2.FormattingEnabled = True
        Me.cmb53ECO11WAdr2.Location = New System.Drawing.Point(29, 69)
        Me.cmb53ECO11WAdr2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr2.Name = "cmb53ECO11WAdr2"
        Me.cmb53ECO11WAdr2.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr2.TabIndex = 105
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(10, 69)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 15)
        Me.Label14.TabIndex = 106
        Me.Label14.Text = "2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(325, 121)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 15)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "12"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(325, 95)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 15)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "11"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(325, 69)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 15)
        Me.Label4.TabIndex = 102
        Me.Label4.Text = "10"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(333, 43)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 15)
        Me.Label7.TabIndex = 101
        Me.Label7.Text = "9"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(10, 204)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 15)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "7"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb53ECO11WAdr1
        '
        Me.cmb53ECO11WAdr1.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr1.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr1.FormattingEnabled = True
        Me.cmb53ECO11WAdr1.Location = New System.Drawing.Point(29, 43)
        Me.cmb53ECO11WAdr1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr1.Name = "cmb53ECO11WAdr1"
        Me.cmb53ECO11WAdr1.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr1.TabIndex = 89
        '
        'cmb53ECO11WAdr3
        '
        Me.cmb53ECO11WAdr3.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr3.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr3.FormattingEnabled = True
        Me.cmb53ECO11WAdr3.Location = New System.Drawing.Point(29, 95)
        Me.cmb53ECO11WAdr3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr3.Name = "cmb53ECO11WAdr3"
        Me.cmb53ECO11WAdr3.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr3.TabIndex = 90
        '
        'cmb53ECO11WAdr4
        '
        Me.cmb53ECO11WAdr4.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr4.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr4.FormattingEnabled = True
        Me.cmb53ECO11WAdr4.Location = New System.Drawing.Point(29, 120)
        Me.cmb53ECO11WAdr4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr4.Name = "cmb53ECO11WAdr4"
        Me.cmb53ECO11WAdr4.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr4.TabIndex = 91
        '
        'cmb53ECO11WAdr5
        '
        Me.cmb53ECO11WAdr5.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr5.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr5.FormattingEnabled = True
        Me.cmb53ECO11WAdr5.Location = New System.Drawing.Point(29, 147)
        Me.cmb53ECO11WAdr5.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr5.Name = "cmb53ECO11WAdr5"
        Me.cmb53ECO11WAdr5.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr5.TabIndex = 92
        '
        'cmb53ECO11WAdr6
        '
        Me.cmb53ECO11WAdr6.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr6.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr6.FormattingEnabled = True
        Me.cmb53ECO11WAdr6.Location = New System.Drawing.Point(29, 174)
        Me.cmb53ECO11WAdr6.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr6.Name = "cmb53ECO11WAdr6"
        Me.cmb53ECO11WAdr6.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr6.TabIndex = 93
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(10, 174)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 15)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(10, 147)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 15)
        Me.Label9.TabIndex = 98
        Me.Label9.Text = "5"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(10, 121)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 15)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "4"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(10, 95)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 15)
        Me.Label11.TabIndex = 96
        Me.Label11.Text = "3"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(10, 42)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 15)
        Me.Label12.TabIndex = 95
        Me.Label12.Text = "1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl53ECO11WCarichiTrifase1315
        '
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.cmb53ECO11WAdr13)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.Label16)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.cmb53ECO11WType15Tri)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.cmb53ECO11WType14Tri)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.cmb53ECO11WType13Tri)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.cmb53ECO11WPow13Tri)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.cmb53ECO11WPow14Tri)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.cmb53ECO11WPow15Tri)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.cmb53ECO11WAdr14)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.cmb53ECO11WAdr15)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.Label5)
        Me.pnl53ECO11WCarichiTrifase1315.Controls.Add(Me.Label15)
        Me.pnl53ECO11WCarichiTrifase1315.Location = New System.Drawing.Point(328, 146)
        Me.pnl53ECO11WCarichiTrifase1315.Name = "pnl53ECO11WCarichiTrifase1315"
        Me.pnl53ECO11WCarichiTrifase1315.Size = New System.Drawing.Size(314, 104)
        Me.pnl53ECO11WCarichiTrifase1315.TabIndex = 162
        '
        'cmb53ECO11WAdr13
        '
        Me.cmb53ECO11WAdr13.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr13.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr13.FormattingEnabled = True
        Me.cmb53ECO11WAdr13.Location = New System.Drawing.Point(20, 3)
        Me.cmb53ECO11WAdr13.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr13.Name = "cmb53ECO11WAdr13"
        Me.cmb53ECO11WAdr13.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr13.TabIndex = 173
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(-3, 3)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 15)
        Me.Label16.TabIndex = 172
        Me.Label16.Text = "13"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb53ECO11WType15Tri
        '
        Me.cmb53ECO11WType15Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType15Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType15Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType15Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType15Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType15Tri.FormattingEnabled = True
        Me.cmb53ECO11WType15Tri.Location = New System.Drawing.Point(229, 56)
        Me.cmb53ECO11WType15Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType15Tri.Name = "cmb53ECO11WType15Tri"
        Me.cmb53ECO11WType15Tri.Size = New System.Drawing.Size(88, 23)
        Me.cmb53ECO11WType15Tri.TabIndex = 171
        '
        'cmb53ECO11WType14Tri
        '
        Me.cmb53ECO11WType14Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType14Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType14Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType14Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType14Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType14Tri.FormattingEnabled = True
        Me.cmb53ECO11WType14Tri.Location = New System.Drawing.Point(229, 30)
        Me.cmb53ECO11WType14Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType14Tri.Name = "cmb53ECO11WType14Tri"
        Me.cmb53ECO11WType14Tri.Size = New System.Drawing.Size(88, 23)
        Me.cmb53ECO11WType14Tri.TabIndex = 170
        '
        'cmb53ECO11WType13Tri
        '
        Me.cmb53ECO11WType13Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType13Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType13Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType13Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType13Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType13Tri.FormattingEnabled = True
        Me.cmb53ECO11WType13Tri.Location = New System.Drawing.Point(229, 3)
        Me.cmb53ECO11WType13Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType13Tri.Name = "cmb53ECO11WType13Tri"
        Me.cmb53ECO11WType13Tri.Size = New System.Drawing.Size(88, 23)
        Me.cmb53ECO11WType13Tri.TabIndex = 169
        '
        'cmb53ECO11WPow13Tri
        '
        Me.cmb53ECO11WPow13Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow13Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow13Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow13Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow13Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow13Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow13Tri.Location = New System.Drawing.Point(148, 3)
        Me.cmb53ECO11WPow13Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow13Tri.Name = "cmb53ECO11WPow13Tri"
        Me.cmb53ECO11WPow13Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow13Tri.TabIndex = 166
        '
        'cmb53ECO11WPow14Tri
        '
        Me.cmb53ECO11WPow14Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow14Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow14Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow14Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow14Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow14Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow14Tri.Location = New System.Drawing.Point(148, 30)
        Me.cmb53ECO11WPow14Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow14Tri.Name = "cmb53ECO11WPow14Tri"
        Me.cmb53ECO11WPow14Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow14Tri.TabIndex = 167
        '
        'cmb53ECO11WPow15Tri
        '
        Me.cmb53ECO11WPow15Tri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow15Tri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow15Tri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow15Tri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow15Tri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow15Tri.FormattingEnabled = True
        Me.cmb53ECO11WPow15Tri.Location = New System.Drawing.Point(148, 56)
        Me.cmb53ECO11WPow15Tri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow15Tri.Name = "cmb53ECO11WPow15Tri"
        Me.cmb53ECO11WPow15Tri.Size = New System.Drawing.Size(76, 23)
        Me.cmb53ECO11WPow15Tri.TabIndex = 168
        '
        'cmb53ECO11WAdr14
        '
        Me.cmb53ECO11WAdr14.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr14.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr14.FormattingEnabled = True
        Me.cmb53ECO11WAdr14.Location = New System.Drawing.Point(20, 30)
        Me.cmb53ECO11WAdr14.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr14.Name = "cmb53ECO11WAdr14"
        Me.cmb53ECO11WAdr14.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr14.TabIndex = 162
        '
        'cmb53ECO11WAdr15
        '
        Me.cmb53ECO11WAdr15.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr15.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr15.FormattingEnabled = True
        Me.cmb53ECO11WAdr15.Location = New System.Drawing.Point(20, 56)
        Me.cmb53ECO11WAdr15.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr15.Name = "cmb53ECO11WAdr15"
        Me.cmb53ECO11WAdr15.Size = New System.Drawing.Size(119, 23)
        Me.cmb53ECO11WAdr15.TabIndex = 163
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(-3, 56)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 15)
        Me.Label5.TabIndex = 165
        Me.Label5.Text = "15"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(-3, 30)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 15)
        Me.Label15.TabIndex = 164
        Me.Label15.Text = "14"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grp53ECO11WDevInfo
        '
        Me.grp53ECO11WDevInfo.BackColor = System.Drawing.Color.Transparent
        Me.grp53ECO11WDevInfo.Controls.Add(Me.lbl53ECO11WUidValue)
        Me.grp53ECO11WDevInfo.Controls.Add(Me.lbl53ECO11WAveAddressValue)
        Me.grp53ECO11WDevInfo.Controls.Add(Me.lbl53ECO11WUabcValue)
        Me.grp53ECO11WDevInfo.Controls.Add(Me.lbl53ECO11WUidTitle)
        Me.grp53ECO11WDevInfo.Controls.Add(Me.lbl53ECO11WAveAddressTitle)
        Me.grp53ECO11WDevInfo.Controls.Add(Me.lbl53ECO11WUabcTitle)
        Me.grp53ECO11WDevInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53ECO11WDevInfo.ForeColor = System.Drawing.Color.White
        Me.grp53ECO11WDevInfo.Location = New System.Drawing.Point(8, 18)
        Me.grp53ECO11WDevInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.grp53ECO11WDevInfo.Name = "grp53ECO11WDevInfo"
        Me.grp53ECO11WDevInfo.Padding = New System.Windows.Forms.Padding(4)
        Me.grp53ECO11WDevInfo.Size = New System.Drawing.Size(121, 317)
        Me.grp53ECO11WDevInfo.TabIndex = 37
        Me.grp53ECO11WDevInfo.TabStop = False
        Me.grp53ECO11WDevInfo.Text = "Informazioni dispositivo"
        '
        'lbl53ECO11WUidValue
        '
        Me.lbl53ECO11WUidValue.AutoSize = True
        Me.lbl53ECO11WUidValue.Location = New System.Drawing.Point(12, 148)
        Me.lbl53ECO11WUidValue.Name = "lbl53ECO11WUidValue"
        Me.lbl53ECO11WUidValue.Size = New System.Drawing.Size(26, 15)
        Me.lbl53ECO11WUidValue.TabIndex = 5
        Me.lbl53ECO11WUidValue.Text = "UID"
        Me.lbl53ECO11WUidValue.Visible = False
        '
        'lbl53ECO11WAveAddressValue
        '
        Me.lbl53ECO11WAveAddressValue.AutoSize = True
        Me.lbl53ECO11WAveAddressValue.Location = New System.Drawing.Point(9, 103)
        Me.lbl53ECO11WAveAddressValue.Name = "lbl53ECO11WAveAddressValue"
        Me.lbl53ECO11WAveAddressValue.Size = New System.Drawing.Size(99, 15)
        Me.lbl53ECO11WAveAddressValue.TabIndex = 4
        Me.lbl53ECO11WAveAddressValue.Text = "Indirizzo Avebus"
        '
        'lbl53ECO11WUabcValue
        '
        Me.lbl53ECO11WUabcValue.AutoSize = True
        Me.lbl53ECO11WUabcValue.Location = New System.Drawing.Point(8, 58)
        Me.lbl53ECO11WUabcValue.Name = "lbl53ECO11WUabcValue"
        Me.lbl53ECO11WUabcValue.Size = New System.Drawing.Size(39, 15)
        Me.lbl53ECO11WUabcValue.TabIndex = 3
        Me.lbl53ECO11WUabcValue.Text = "UABC"
        '
        'lbl53ECO11WUidTitle
        '
        Me.lbl53ECO11WUidTitle.AutoSize = True
        Me.lbl53ECO11WUidTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ECO11WUidTitle.Location = New System.Drawing.Point(12, 132)
        Me.lbl53ECO11WUidTitle.Name = "lbl53ECO11WUidTitle"
        Me.lbl53ECO11WUidTitle.Size = New System.Drawing.Size(29, 15)
        Me.lbl53ECO11WUidTitle.TabIndex = 2
        Me.lbl53ECO11WUidTitle.Text = "UID:"
        Me.lbl53ECO11WUidTitle.Visible = False
        '
        'lbl53ECO11WAveAddressTitle
        '
        Me.lbl53ECO11WAveAddressTitle.AutoSize = True
        Me.lbl53ECO11WAveAddressTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ECO11WAveAddressTitle.Location = New System.Drawing.Point(8, 86)
        Me.lbl53ECO11WAveAddressTitle.Name = "lbl53ECO11WAveAddressTitle"
        Me.lbl53ECO11WAveAddressTitle.Size = New System.Drawing.Size(102, 15)
        Me.lbl53ECO11WAveAddressTitle.TabIndex = 1
        Me.lbl53ECO11WAveAddressTitle.Text = "Indirizzo Avebus:"
        '
        'lbl53ECO11WUabcTitle
        '
        Me.lbl53ECO11WUabcTitle.AutoSize = True
        Me.lbl53ECO11WUabcTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl53ECO11WUabcTitle.Location = New System.Drawing.Point(8, 42)
        Me.lbl53ECO11WUabcTitle.Name = "lbl53ECO11WUabcTitle"
        Me.lbl53ECO11WUabcTitle.Size = New System.Drawing.Size(42, 15)
        Me.lbl53ECO11WUabcTitle.TabIndex = 0
        Me.lbl53ECO11WUabcTitle.Text = "UABC:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(2, 37)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 15)
        Me.Label32.TabIndex = 147
        Me.Label32.Text = "3"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(2, 68)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 15)
        Me.Label31.TabIndex = 148
        Me.Label31.Text = "4"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(2, 99)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 15)
        Me.Label30.TabIndex = 149
        Me.Label30.Text = "5"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(2, 129)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(15, 15)
        Me.Label29.TabIndex = 150
        Me.Label29.Text = "6"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb53ECO11WAdr6Autoconsumo
        '
        Me.cmb53ECO11WAdr6Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr6Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr6Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr6Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr6Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr6Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WAdr6Autoconsumo.Location = New System.Drawing.Point(21, 129)
        Me.cmb53ECO11WAdr6Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr6Autoconsumo.Name = "cmb53ECO11WAdr6Autoconsumo"
        Me.cmb53ECO11WAdr6Autoconsumo.Size = New System.Drawing.Size(127, 23)
        Me.cmb53ECO11WAdr6Autoconsumo.TabIndex = 146
        '
        'cmb53ECO11WAdr5Autoconsumo
        '
        Me.cmb53ECO11WAdr5Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr5Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr5Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr5Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr5Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr5Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WAdr5Autoconsumo.Location = New System.Drawing.Point(21, 99)
        Me.cmb53ECO11WAdr5Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr5Autoconsumo.Name = "cmb53ECO11WAdr5Autoconsumo"
        Me.cmb53ECO11WAdr5Autoconsumo.Size = New System.Drawing.Size(127, 23)
        Me.cmb53ECO11WAdr5Autoconsumo.TabIndex = 145
        '
        'cmb53ECO11WAdr4Autoconsumo
        '
        Me.cmb53ECO11WAdr4Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr4Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr4Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr4Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr4Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr4Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WAdr4Autoconsumo.Location = New System.Drawing.Point(21, 68)
        Me.cmb53ECO11WAdr4Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr4Autoconsumo.Name = "cmb53ECO11WAdr4Autoconsumo"
        Me.cmb53ECO11WAdr4Autoconsumo.Size = New System.Drawing.Size(127, 23)
        Me.cmb53ECO11WAdr4Autoconsumo.TabIndex = 144
        '
        'cmb53ECO11WAdr3Autoconsumo
        '
        Me.cmb53ECO11WAdr3Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr3Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr3Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr3Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr3Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr3Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WAdr3Autoconsumo.Location = New System.Drawing.Point(21, 37)
        Me.cmb53ECO11WAdr3Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr3Autoconsumo.Name = "cmb53ECO11WAdr3Autoconsumo"
        Me.cmb53ECO11WAdr3Autoconsumo.Size = New System.Drawing.Size(127, 23)
        Me.cmb53ECO11WAdr3Autoconsumo.TabIndex = 143
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(2, 6)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 15)
        Me.Label23.TabIndex = 152
        Me.Label23.Text = "2"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb53ECO11WAdr2Autoconsumo
        '
        Me.cmb53ECO11WAdr2Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WAdr2Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WAdr2Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WAdr2Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WAdr2Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WAdr2Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WAdr2Autoconsumo.Location = New System.Drawing.Point(21, 6)
        Me.cmb53ECO11WAdr2Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WAdr2Autoconsumo.Name = "cmb53ECO11WAdr2Autoconsumo"
        Me.cmb53ECO11WAdr2Autoconsumo.Size = New System.Drawing.Size(127, 23)
        Me.cmb53ECO11WAdr2Autoconsumo.TabIndex = 151
        '
        'cmb53ECO11WMinTime6Autoconsumo
        '
        Me.cmb53ECO11WMinTime6Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WMinTime6Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WMinTime6Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WMinTime6Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WMinTime6Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WMinTime6Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WMinTime6Autoconsumo.Location = New System.Drawing.Point(236, 129)
        Me.cmb53ECO11WMinTime6Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WMinTime6Autoconsumo.Name = "cmb53ECO11WMinTime6Autoconsumo"
        Me.cmb53ECO11WMinTime6Autoconsumo.Size = New System.Drawing.Size(108, 23)
        Me.cmb53ECO11WMinTime6Autoconsumo.TabIndex = 156
        '
        'cmb53ECO11WMinTime5Autoconsumo
        '
        Me.cmb53ECO11WMinTime5Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WMinTime5Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WMinTime5Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WMinTime5Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WMinTime5Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WMinTime5Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WMinTime5Autoconsumo.Location = New System.Drawing.Point(236, 99)
        Me.cmb53ECO11WMinTime5Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WMinTime5Autoconsumo.Name = "cmb53ECO11WMinTime5Autoconsumo"
        Me.cmb53ECO11WMinTime5Autoconsumo.Size = New System.Drawing.Size(108, 23)
        Me.cmb53ECO11WMinTime5Autoconsumo.TabIndex = 155
        '
        'cmb53ECO11WMinTime4Autoconsumo
        '
        Me.cmb53ECO11WMinTime4Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WMinTime4Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WMinTime4Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WMinTime4Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WMinTime4Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WMinTime4Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WMinTime4Autoconsumo.Location = New System.Drawing.Point(236, 68)
        Me.cmb53ECO11WMinTime4Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WMinTime4Autoconsumo.Name = "cmb53ECO11WMinTime4Autoconsumo"
        Me.cmb53ECO11WMinTime4Autoconsumo.Size = New System.Drawing.Size(108, 23)
        Me.cmb53ECO11WMinTime4Autoconsumo.TabIndex = 154
        '
        'cmb53ECO11WMinTime3Autoconsumo
        '
        Me.cmb53ECO11WMinTime3Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WMinTime3Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WMinTime3Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WMinTime3Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WMinTime3Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WMinTime3Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WMinTime3Autoconsumo.Location = New System.Drawing.Point(236, 37)
        Me.cmb53ECO11WMinTime3Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WMinTime3Autoconsumo.Name = "cmb53ECO11WMinTime3Autoconsumo"
        Me.cmb53ECO11WMinTime3Autoconsumo.Size = New System.Drawing.Size(108, 23)
        Me.cmb53ECO11WMinTime3Autoconsumo.TabIndex = 153
        '
        'cmb53ECO11WMinTime2Autoconsumo
        '
        Me.cmb53ECO11WMinTime2Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WMinTime2Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WMinTime2Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WMinTime2Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WMinTime2Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WMinTime2Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WMinTime2Autoconsumo.Location = New System.Drawing.Point(236, 6)
        Me.cmb53ECO11WMinTime2Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WMinTime2Autoconsumo.Name = "cmb53ECO11WMinTime2Autoconsumo"
        Me.cmb53ECO11WMinTime2Autoconsumo.Size = New System.Drawing.Size(108, 23)
        Me.cmb53ECO11WMinTime2Autoconsumo.TabIndex = 157
        '
        'cmb53ECO11WPow6Autoconsumo
        '
        Me.cmb53ECO11WPow6Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow6Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow6Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow6Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow6Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow6Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WPow6Autoconsumo.Location = New System.Drawing.Point(156, 129)
        Me.cmb53ECO11WPow6Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow6Autoconsumo.Name = "cmb53ECO11WPow6Autoconsumo"
        Me.cmb53ECO11WPow6Autoconsumo.Size = New System.Drawing.Size(70, 23)
        Me.cmb53ECO11WPow6Autoconsumo.TabIndex = 161
        '
        'cmb53ECO11WPow5Autoconsumo
        '
        Me.cmb53ECO11WPow5Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow5Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow5Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow5Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow5Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow5Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WPow5Autoconsumo.Location = New System.Drawing.Point(156, 99)
        Me.cmb53ECO11WPow5Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow5Autoconsumo.Name = "cmb53ECO11WPow5Autoconsumo"
        Me.cmb53ECO11WPow5Autoconsumo.Size = New System.Drawing.Size(70, 23)
        Me.cmb53ECO11WPow5Autoconsumo.TabIndex = 160
        '
        'cmb53ECO11WPow4Autoconsumo
        '
        Me.cmb53ECO11WPow4Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow4Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow4Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow4Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow4Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow4Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WPow4Autoconsumo.Location = New System.Drawing.Point(156, 68)
        Me.cmb53ECO11WPow4Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow4Autoconsumo.Name = "cmb53ECO11WPow4Autoconsumo"
        Me.cmb53ECO11WPow4Autoconsumo.Size = New System.Drawing.Size(70, 23)
        Me.cmb53ECO11WPow4Autoconsumo.TabIndex = 159
        '
        'cmb53ECO11WPow3Autoconsumo
        '
        Me.cmb53ECO11WPow3Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow3Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow3Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow3Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow3Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow3Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WPow3Autoconsumo.Location = New System.Drawing.Point(156, 37)
        Me.cmb53ECO11WPow3Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow3Autoconsumo.Name = "cmb53ECO11WPow3Autoconsumo"
        Me.cmb53ECO11WPow3Autoconsumo.Size = New System.Drawing.Size(70, 23)
        Me.cmb53ECO11WPow3Autoconsumo.TabIndex = 158
        '
        'cmb53ECO11WPow2Autoconsumo
        '
        Me.cmb53ECO11WPow2Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WPow2Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WPow2Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WPow2Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WPow2Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WPow2Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WPow2Autoconsumo.Location = New System.Drawing.Point(156, 6)
        Me.cmb53ECO11WPow2Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WPow2Autoconsumo.Name = "cmb53ECO11WPow2Autoconsumo"
        Me.cmb53ECO11WPow2Autoconsumo.Size = New System.Drawing.Size(70, 23)
        Me.cmb53ECO11WPow2Autoconsumo.TabIndex = 162
        '
        'cmb53ECO11WType2Autoconsumo
        '
        Me.cmb53ECO11WType2Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType2Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType2Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType2Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType2Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType2Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WType2Autoconsumo.Location = New System.Drawing.Point(347, 6)
        Me.cmb53ECO11WType2Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType2Autoconsumo.Name = "cmb53ECO11WType2Autoconsumo"
        Me.cmb53ECO11WType2Autoconsumo.Size = New System.Drawing.Size(65, 23)
        Me.cmb53ECO11WType2Autoconsumo.TabIndex = 163
        '
        'cmb53ECO11WType3Autoconsumo
        '
        Me.cmb53ECO11WType3Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType3Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType3Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType3Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType3Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType3Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WType3Autoconsumo.Location = New System.Drawing.Point(347, 37)
        Me.cmb53ECO11WType3Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType3Autoconsumo.Name = "cmb53ECO11WType3Autoconsumo"
        Me.cmb53ECO11WType3Autoconsumo.Size = New System.Drawing.Size(65, 23)
        Me.cmb53ECO11WType3Autoconsumo.TabIndex = 164
        '
        'cmb53ECO11WType4Autoconsumo
        '
        Me.cmb53ECO11WType4Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType4Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType4Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType4Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType4Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType4Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WType4Autoconsumo.Location = New System.Drawing.Point(347, 68)
        Me.cmb53ECO11WType4Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType4Autoconsumo.Name = "cmb53ECO11WType4Autoconsumo"
        Me.cmb53ECO11WType4Autoconsumo.Size = New System.Drawing.Size(65, 23)
        Me.cmb53ECO11WType4Autoconsumo.TabIndex = 165
        '
        'cmb53ECO11WType5Autoconsumo
        '
        Me.cmb53ECO11WType5Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType5Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType5Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType5Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType5Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType5Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WType5Autoconsumo.Location = New System.Drawing.Point(347, 99)
        Me.cmb53ECO11WType5Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType5Autoconsumo.Name = "cmb53ECO11WType5Autoconsumo"
        Me.cmb53ECO11WType5Autoconsumo.Size = New System.Drawing.Size(65, 23)
        Me.cmb53ECO11WType5Autoconsumo.TabIndex = 166
        '
        'cmb53ECO11WType6Autoconsumo
        '
        Me.cmb53ECO11WType6Autoconsumo.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType6Autoconsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType6Autoconsumo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType6Autoconsumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType6Autoconsumo.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType6Autoconsumo.FormattingEnabled = True
        Me.cmb53ECO11WType6Autoconsumo.Location = New System.Drawing.Point(347, 129)
        Me.cmb53ECO11WType6Autoconsumo.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType6Autoconsumo.Name = "cmb53ECO11WType6Autoconsumo"
        Me.cmb53ECO11WType6Autoconsumo.Size = New System.Drawing.Size(65, 23)
        Me.cmb53ECO11WType6Autoconsumo.TabIndex = 167
        '
        'pnlAutoconsumoTrifase1
        '
        Me.pnlAutoconsumoTrifase1.Controls.Add(Me.cmb53ECO11WType3AutoconsumoTri)
        Me.pnlAutoconsumoTrifase1.Controls.Add(Me.cmb53ECO11WType2AutoconsumoTri)
        Me.pnlAutoconsumoTrifase1.Controls.Add(Me.cmb53ECO11WType4AutoconsumoTri)
        Me.pnlAutoconsumoTrifase1.Controls.Add(Me.cmb53ECO11WType6AutoconsumoTri)
        Me.pnlAutoconsumoTrifase1.Controls.Add(Me.cmb53ECO11WType5AutoconsumoTri)
        Me.pnlAutoconsumoTrifase1.Location = New System.Drawing.Point(347, 3)
        Me.pnlAutoconsumoTrifase1.Name = "pnlAutoconsumoTrifase1"
        Me.pnlAutoconsumoTrifase1.Size = New System.Drawing.Size(121, 154)
        Me.pnlAutoconsumoTrifase1.TabIndex = 168
        '
        'cmb53ECO11WType5AutoconsumoTri
        '
        Me.cmb53ECO11WType5AutoconsumoTri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType5AutoconsumoTri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType5AutoconsumoTri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType5AutoconsumoTri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType5AutoconsumoTri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType5AutoconsumoTri.FormattingEnabled = True
        Me.cmb53ECO11WType5AutoconsumoTri.Location = New System.Drawing.Point(5, 96)
        Me.cmb53ECO11WType5AutoconsumoTri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType5AutoconsumoTri.Name = "cmb53ECO11WType5AutoconsumoTri"
        Me.cmb53ECO11WType5AutoconsumoTri.Size = New System.Drawing.Size(93, 23)
        Me.cmb53ECO11WType5AutoconsumoTri.TabIndex = 138
        '
        'cmb53ECO11WType6AutoconsumoTri
        '
        Me.cmb53ECO11WType6AutoconsumoTri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType6AutoconsumoTri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType6AutoconsumoTri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType6AutoconsumoTri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType6AutoconsumoTri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType6AutoconsumoTri.FormattingEnabled = True
        Me.cmb53ECO11WType6AutoconsumoTri.Location = New System.Drawing.Point(5, 125)
        Me.cmb53ECO11WType6AutoconsumoTri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType6AutoconsumoTri.Name = "cmb53ECO11WType6AutoconsumoTri"
        Me.cmb53ECO11WType6AutoconsumoTri.Size = New System.Drawing.Size(93, 23)
        Me.cmb53ECO11WType6AutoconsumoTri.TabIndex = 139
        '
        'cmb53ECO11WType4AutoconsumoTri
        '
        Me.cmb53ECO11WType4AutoconsumoTri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType4AutoconsumoTri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType4AutoconsumoTri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType4AutoconsumoTri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType4AutoconsumoTri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType4AutoconsumoTri.FormattingEnabled = True
        Me.cmb53ECO11WType4AutoconsumoTri.Location = New System.Drawing.Point(5, 65)
        Me.cmb53ECO11WType4AutoconsumoTri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType4AutoconsumoTri.Name = "cmb53ECO11WType4AutoconsumoTri"
        Me.cmb53ECO11WType4AutoconsumoTri.Size = New System.Drawing.Size(93, 23)
        Me.cmb53ECO11WType4AutoconsumoTri.TabIndex = 140
        '
        'cmb53ECO11WType2AutoconsumoTri
        '
        Me.cmb53ECO11WType2AutoconsumoTri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType2AutoconsumoTri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType2AutoconsumoTri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType2AutoconsumoTri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType2AutoconsumoTri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType2AutoconsumoTri.FormattingEnabled = True
        Me.cmb53ECO11WType2AutoconsumoTri.Location = New System.Drawing.Point(5, 4)
        Me.cmb53ECO11WType2AutoconsumoTri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType2AutoconsumoTri.Name = "cmb53ECO11WType2AutoconsumoTri"
        Me.cmb53ECO11WType2AutoconsumoTri.Size = New System.Drawing.Size(93, 23)
        Me.cmb53ECO11WType2AutoconsumoTri.TabIndex = 141
        '
        'cmb53ECO11WType3AutoconsumoTri
        '
        Me.cmb53ECO11WType3AutoconsumoTri.BackColor = System.Drawing.Color.Black
        Me.cmb53ECO11WType3AutoconsumoTri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb53ECO11WType3AutoconsumoTri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb53ECO11WType3AutoconsumoTri.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb53ECO11WType3AutoconsumoTri.ForeColor = System.Drawing.Color.White
        Me.cmb53ECO11WType3AutoconsumoTri.FormattingEnabled = True
        Me.cmb53ECO11WType3AutoconsumoTri.Location = New System.Drawing.Point(5, 34)
        Me.cmb53ECO11WType3AutoconsumoTri.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb53ECO11WType3AutoconsumoTri.Name = "cmb53ECO11WType3AutoconsumoTri"
        Me.cmb53ECO11WType3AutoconsumoTri.Size = New System.Drawing.Size(93, 23)
        Me.cmb53ECO11WType3AutoconsumoTri.TabIndex = 142
        '
        'PanelAntizio
        '
        Me.PanelAntizio.Controls.Add(Me.pnlAutoconsumoTrifase1)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WType6Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WType5Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WType4Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WType3Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WType2Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WPow2Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WPow3Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WPow4Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WPow5Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WPow6Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WMinTime2Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WMinTime3Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WMinTime4Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WMinTime5Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WMinTime6Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WAdr2Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.Label23)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WAdr3Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WAdr4Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WAdr5Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.cmb53ECO11WAdr6Autoconsumo)
        Me.PanelAntizio.Controls.Add(Me.Label29)
        Me.PanelAntizio.Controls.Add(Me.Label30)
        Me.PanelAntizio.Controls.Add(Me.Label31)
        Me.PanelAntizio.Controls.Add(Me.Label32)
        Me.PanelAntizio.Location = New System.Drawing.Point(3, 68)
        Me.PanelAntizio.Name = "PanelAntizio"
        Me.PanelAntizio.Size = New System.Drawing.Size(649, 184)
        Me.PanelAntizio.TabIndex = 146
        '
        'frm53ECO11W
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(930, 340)
        Me.ControlBox = False
        Me.Controls.Add(Me.grp53ECO11Wx)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 73)
        Me.MaximumSize = New System.Drawing.Size(930, 340)
        Me.MinimumSize = New System.Drawing.Size(930, 340)
        Me.Name = "frm53ECO11W"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Configurazione dispositivi controllati"
        Me.grp53ECO11Wx.ResumeLayout(False)
        Me.grpRoutineMap.ResumeLayout(False)
        Me.grpRoutineMap.PerformLayout()
        Me.pnlCarichiAutoconsumo.ResumeLayout(False)
        Me.pnlCarichiAutoconsumo.PerformLayout()
        Me.pnlAutoconsumoTrifase.ResumeLayout(False)
        Me.pnlCarichiControllati.ResumeLayout(False)
        Me.pnlCarichiControllati.PerformLayout()
        Me.pnl53ECO11WCarichiTrifase18.ResumeLayout(False)
        Me.pnl53ECO11WCarichiTrifase912.ResumeLayout(False)
        Me.pnl53ECO11WCarichiTrifase1315.ResumeLayout(False)
        Me.pnl53ECO11WCarichiTrifase1315.PerformLayout()
        Me.grp53ECO11WDevInfo.ResumeLayout(False)
        Me.grp53ECO11WDevInfo.PerformLayout()
        Me.pnlAutoconsumoTrifase1.ResumeLayout(False)
        Me.PanelAntizio.ResumeLayout(False)
        Me.PanelAntizio.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
