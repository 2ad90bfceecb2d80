Partial Class frmMessages
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMessages))
        Me.dlgSaveRpt = New System.Windows.Forms.SaveFileDialog()
        Me.messagesToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpCommand = New System.Windows.Forms.GroupBox()
        Me.btnFiltro = New System.Windows.Forms.Button()
        Me.lblTypS = New System.Windows.Forms.Label()
        Me.lblAddS = New System.Windows.Forms.Label()
        Me.lblTypD = New System.Windows.Forms.Label()
        Me.lblAddD = New System.Windows.Forms.Label()
        Me.lblLen = New System.Windows.Forms.Label()
        Me.fltSendAdd = New System.Windows.Forms.TextBox()
        Me.fltDestAdd = New System.Windows.Forms.TextBox()
        Me.btnCloseW = New System.Windows.Forms.Button()
        Me.btnPlayCont = New System.Windows.Forms.Button()
        Me.lblSend = New System.Windows.Forms.Label()
        Me.lblDest = New System.Windows.Forms.Label()
        Me.lblTyp = New System.Windows.Forms.Label()
        Me.fltSend = New System.Windows.Forms.TextBox()
        Me.fltDest = New System.Windows.Forms.TextBox()
        Me.fltTyp = New System.Windows.Forms.TextBox()
        Me.fltLen = New System.Windows.Forms.TextBox()
        Me.lblFiltro = New System.Windows.Forms.Label()
        Me.btnSaveList = New System.Windows.Forms.Button()
        Me.btnPlayMsg = New System.Windows.Forms.Button()
        Me.btnMinimize = New System.Windows.Forms.Button()
        Me.btnMaximize = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPulisci = New System.Windows.Forms.Button()
        Me.tmrSequence = New System.Windows.Forms.Timer(Me.components)
        Me.TipoDispositiviBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AveBusDataSet = New VALLATO.AveBusDataSet()
        Me.TipoDispositiviTableAdapter = New VALLATO.AveBusDataSetTableAdapters.TipoDispositiviTableAdapter()
        Me.grpDetails = New System.Windows.Forms.GroupBox()
        Me.chkR2 = New System.Windows.Forms.CheckBox()
        Me.chkR0 = New System.Windows.Forms.CheckBox()
        Me.chkEXT = New System.Windows.Forms.CheckBox()
        Me.chkL1 = New System.Windows.Forms.CheckBox()
        Me.chkL0 = New System.Windows.Forms.CheckBox()
        Me.chkR1 = New System.Windows.Forms.CheckBox()
        Me.lblMsgData = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkMsgLen = New System.Windows.Forms.CheckBox()
        Me.chkMsgCRC = New System.Windows.Forms.CheckBox()
        Me.lblMsgCRC = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblMsgSend = New System.Windows.Forms.Label()
        Me.lblMsgDest = New System.Windows.Forms.Label()
        Me.lblMsgType = New System.Windows.Forms.Label()
        Me.lblMsgSendA = New System.Windows.Forms.Label()
        Me.lblMsgDestA = New System.Windows.Forms.Label()
        Me.lblMsgLen = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstMsgV = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.grpLegenda = New System.Windows.Forms.GroupBox()
        Me.lblTypeB = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblTypeE = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTypeD = New System.Windows.Forms.Label()
        Me.lblTypeC = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblTypeA = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblType0 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblType8 = New System.Windows.Forms.Label()
        Me.lblType7 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblType6 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblType5 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblType4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblType3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnCloseLegDisp = New System.Windows.Forms.Button()
        Me.grpLegendaMsg = New System.Windows.Forms.GroupBox()
        Me.lblMsg15 = New System.Windows.Forms.Label()
        Me.lblMsgCode15 = New System.Windows.Forms.Label()
        Me.lblMsg14 = New System.Windows.Forms.Label()
        Me.lblMsgCode14 = New System.Windows.Forms.Label()
        Me.lblMsg9 = New System.Windows.Forms.Label()
        Me.lblMsgCode10 = New System.Windows.Forms.Label()
        Me.lblMsgCode11 = New System.Windows.Forms.Label()
        Me.lblMsg13 = New System.Windows.Forms.Label()
        Me.lblMsgCode13 = New System.Windows.Forms.Label()
        Me.lblMsg12 = New System.Windows.Forms.Label()
        Me.lblMsg10 = New System.Windows.Forms.Label()
        Me.lblMsg11 = New System.Windows.Forms.Label()
        Me.lblMsgCode12 = New System.Windows.Forms.Label()
        Me.lblMsg8 = New System.Windows.Forms.Label()
        Me.lblMsgCode9 = New System.Windows.Forms.Label()
        Me.lblMsg1 = New System.Windows.Forms.Label()
        Me.lblMsgCode8 = New System.Windows.Forms.Label()
        Me.lblMsg7 = New System.Windows.Forms.Label()
        Me.lblMsg6 = New System.Windows.Forms.Label()
        Me.lblMsgCode7 = New System.Windows.Forms.Label()
        Me.lblMsgCode6 = New System.Windows.Forms.Label()
        Me.lblMsg5 = New System.Windows.Forms.Label()
        Me.lblMsgCode5 = New System.Windows.Forms.Label()
        Me.lblMsg4 = New System.Windows.Forms.Label()
        Me.lblMsgCode4 = New System.Windows.Forms.Label()
        Me.lblMsg3 = New System.Windows.Forms.Label()
        Me.lblMsgCode3 = New System.Windows.Forms.Label()
        Me.lblMsg2 = New System.Windows.Forms.Label()
        Me.lblMsgCode2 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblMsgCode1 = New System.Windows.Forms.Label()
        Me.btnCloseLegMsg = New System.Windows.Forms.Button()
        Me.grpCommand.SuspendLayout()
        CType(Me.TipoDispositiviBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AveBusDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetails.SuspendLayout()
        Me.grpLegenda.SuspendLayout()
        Me.grpLegendaMsg.SuspendLayout()
        Me.SuspendLayout()
        '
        'messagesToolTip
        '
        Me.messagesToolTip.BackColor = System.Drawing.Color.Red
        Me.messagesToolTip.ForeColor = System.Drawing.Color.Yellow
        Me.messagesToolTip.IsBalloon = True
        Me.messagesToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.messagesToolTip.ToolTipTitle = "Informazioni supplementari"
        '
        'grpCommand
        '
        Me.grpCommand.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCommand.BackColor = System.Drawing.Color.Black
        Me.grpCommand.Controls.Add(Me.btnFiltro)
        Me.grpCommand.Controls.Add(Me.lblTypS)
        Me.grpCommand.Controls.Add(Me.lblAddS)
        Me.grpCommand.Controls.Add(Me.lblTypD)
        Me.grpCommand.Controls.Add(Me.lblAddD)
        Me.grpCommand.Controls.Add(Me.lblLen)
        Me.grpCommand.Controls.Add(Me.fltSendAdd)
        Me.grpCommand.Controls.Add(Me.fltDestAdd)
        Me.grpCommand.Controls.Add(Me.btnCloseW)
        Me.grpCommand.Controls.Add(Me.btnPlayCont)
        Me.grpCommand.Controls.Add(Me.lblSend)
        Me.grpCommand.Controls.Add(Me.lblDest)
        Me.grpCommand.Controls.Add(Me.lblTyp)
        Me.grpCommand.Controls.Add(Me.fltSend)
        Me.grpCommand.Controls.Add(Me.fltDest)
        Me.grpCommand.Controls.Add(Me.fltTyp)
        Me.grpCommand.Controls.Add(Me.fltLen)
        Me.grpCommand.Controls.Add(Me.lblFiltro)
        Me.grpCommand.Controls.Add(Me.btnSaveList)
        Me.grpCommand.Controls.Add(Me.btnPlayMsg)
        Me.grpCommand.Controls.Add(Me.btnMinimize)
        Me.grpCommand.Controls.Add(Me.btnMaximize)
        Me.grpCommand.Controls.Add(Me.btnClose)
        Me.grpCommand.Controls.Add(Me.btnPulisci)
        Me.grpCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCommand.ForeColor = System.Drawing.Color.Lime
        Me.grpCommand.Location = New System.Drawing.Point(143, 78)
        Me.grpCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCommand.Name = "grpCommand"
        Me.grpCommand.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCommand.Size = New System.Drawing.Size(461, 148)
        Me.grpCommand.TabIndex = 4
        Me.grpCommand.TabStop = False
        Me.grpCommand.Visible = False
        '
        'btnFiltro
        '
        Me.btnFiltro.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnFiltro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFiltro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFiltro.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFiltro.ForeColor = System.Drawing.Color.Lime
        Me.btnFiltro.Image = CType(resources.GetObject("btnFiltro.Image"), System.Drawing.Image)
        Me.btnFiltro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFiltro.Location = New System.Drawing.Point(343, 84)
        Me.btnFiltro.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFiltro.Name = "btnFiltro"
        Me.btnFiltro.Size = New System.Drawing.Size(114, 59)
        Me.btnFiltro.TabIndex = 8
        Me.btnFiltro.Text = "On/Off"
        Me.btnFiltro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFiltro.UseVisualStyleBackColor = False
        '
        'lblTypS
        '
        Me.lblTypS.BackColor = System.Drawing.Color.Transparent
        Me.lblTypS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypS.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblTypS.Location = New System.Drawing.Point(246, 129)
        Me.lblTypS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTypS.Name = "lblTypS"
        Me.lblTypS.Size = New System.Drawing.Size(41, 16)
        Me.lblTypS.TabIndex = 23
        Me.lblTypS.Text = "Tipo"
        Me.lblTypS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAddS
        '
        Me.lblAddS.BackColor = System.Drawing.Color.Transparent
        Me.lblAddS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddS.ForeColor = System.Drawing.Color.Lime
        Me.lblAddS.Location = New System.Drawing.Point(275, 129)
        Me.lblAddS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAddS.Name = "lblAddS"
        Me.lblAddS.Size = New System.Drawing.Size(79, 16)
        Me.lblAddS.TabIndex = 24
        Me.lblAddS.Text = "Indirizzo"
        Me.lblAddS.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTypD
        '
        Me.lblTypD.BackColor = System.Drawing.Color.Transparent
        Me.lblTypD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypD.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblTypD.Location = New System.Drawing.Point(138, 128)
        Me.lblTypD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTypD.Name = "lblTypD"
        Me.lblTypD.Size = New System.Drawing.Size(41, 16)
        Me.lblTypD.TabIndex = 21
        Me.lblTypD.Text = "Tipo"
        Me.lblTypD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAddD
        '
        Me.lblAddD.BackColor = System.Drawing.Color.Transparent
        Me.lblAddD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddD.ForeColor = System.Drawing.Color.Lime
        Me.lblAddD.Location = New System.Drawing.Point(167, 128)
        Me.lblAddD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAddD.Name = "lblAddD"
        Me.lblAddD.Size = New System.Drawing.Size(79, 16)
        Me.lblAddD.TabIndex = 22
        Me.lblAddD.Text = "Indirizzo"
        Me.lblAddD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLen
        '
        Me.lblLen.BackColor = System.Drawing.Color.Transparent
        Me.lblLen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLen.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblLen.Location = New System.Drawing.Point(2, 84)
        Me.lblLen.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLen.Name = "lblLen"
        Me.lblLen.Size = New System.Drawing.Size(75, 15)
        Me.lblLen.TabIndex = 9
        Me.lblLen.Text = "Lunghezza"
        Me.lblLen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'fltSendAdd
        '
        Me.fltSendAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.fltSendAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fltSendAdd.Enabled = False
        Me.fltSendAdd.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fltSendAdd.ForeColor = System.Drawing.Color.Lime
        Me.fltSendAdd.Location = New System.Drawing.Point(294, 103)
        Me.fltSendAdd.Margin = New System.Windows.Forms.Padding(4)
        Me.fltSendAdd.MaxLength = 2
        Me.fltSendAdd.Name = "fltSendAdd"
        Me.fltSendAdd.Size = New System.Drawing.Size(43, 25)
        Me.fltSendAdd.TabIndex = 20
        Me.fltSendAdd.Text = "0D"
        Me.fltSendAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fltDestAdd
        '
        Me.fltDestAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.fltDestAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fltDestAdd.Enabled = False
        Me.fltDestAdd.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fltDestAdd.ForeColor = System.Drawing.Color.Lime
        Me.fltDestAdd.Location = New System.Drawing.Point(186, 103)
        Me.fltDestAdd.Margin = New System.Windows.Forms.Padding(4)
        Me.fltDestAdd.MaxLength = 2
        Me.fltDestAdd.Name = "fltDestAdd"
        Me.fltDestAdd.Size = New System.Drawing.Size(43, 25)
        Me.fltDestAdd.TabIndex = 19
        Me.fltDestAdd.Text = "0D"
        Me.fltDestAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCloseW
        '
        Me.btnCloseW.BackColor = System.Drawing.Color.Black
        Me.btnCloseW.BackgroundImage = CType(resources.GetObject("btnCloseW.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCloseW.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseW.FlatAppearance.BorderSize = 0
        Me.btnCloseW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCloseW.Location = New System.Drawing.Point(411, 11)
        Me.btnCloseW.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseW.Name = "btnCloseW"
        Me.btnCloseW.Size = New System.Drawing.Size(48, 48)
        Me.btnCloseW.TabIndex = 18
        Me.btnCloseW.UseVisualStyleBackColor = False
        '
        'btnPlayCont
        '
        Me.btnPlayCont.BackColor = System.Drawing.Color.Black
        Me.btnPlayCont.BackgroundImage = Global.VALLATO.My.Resources.Resources.PlayCont
        Me.btnPlayCont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPlayCont.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPlayCont.FlatAppearance.BorderSize = 0
        Me.btnPlayCont.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPlayCont.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPlayCont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlayCont.Location = New System.Drawing.Point(179, 11)
        Me.btnPlayCont.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPlayCont.Name = "btnPlayCont"
        Me.btnPlayCont.Size = New System.Drawing.Size(48, 48)
        Me.btnPlayCont.TabIndex = 17
        Me.btnPlayCont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPlayCont.UseVisualStyleBackColor = False
        '
        'lblSend
        '
        Me.lblSend.BackColor = System.Drawing.Color.Transparent
        Me.lblSend.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSend.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblSend.Location = New System.Drawing.Point(249, 84)
        Me.lblSend.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSend.Name = "lblSend"
        Me.lblSend.Size = New System.Drawing.Size(88, 15)
        Me.lblSend.TabIndex = 16
        Me.lblSend.Text = "Mittente"
        Me.lblSend.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblDest
        '
        Me.lblDest.BackColor = System.Drawing.Color.Transparent
        Me.lblDest.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDest.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblDest.Location = New System.Drawing.Point(138, 84)
        Me.lblDest.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDest.Name = "lblDest"
        Me.lblDest.Size = New System.Drawing.Size(93, 15)
        Me.lblDest.TabIndex = 15
        Me.lblDest.Text = "Destinatario"
        Me.lblDest.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTyp
        '
        Me.lblTyp.BackColor = System.Drawing.Color.Transparent
        Me.lblTyp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTyp.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblTyp.Location = New System.Drawing.Point(65, 84)
        Me.lblTyp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTyp.Name = "lblTyp"
        Me.lblTyp.Size = New System.Drawing.Size(60, 15)
        Me.lblTyp.TabIndex = 14
        Me.lblTyp.Text = "Tipo"
        Me.lblTyp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'fltSend
        '
        Me.fltSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.fltSend.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fltSend.Enabled = False
        Me.fltSend.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fltSend.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fltSend.Location = New System.Drawing.Point(250, 103)
        Me.fltSend.Margin = New System.Windows.Forms.Padding(4)
        Me.fltSend.MaxLength = 1
        Me.fltSend.Name = "fltSend"
        Me.fltSend.Size = New System.Drawing.Size(34, 25)
        Me.fltSend.TabIndex = 13
        Me.fltSend.Text = "D"
        Me.fltSend.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fltDest
        '
        Me.fltDest.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.fltDest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fltDest.Enabled = False
        Me.fltDest.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fltDest.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fltDest.Location = New System.Drawing.Point(142, 103)
        Me.fltDest.Margin = New System.Windows.Forms.Padding(4)
        Me.fltDest.MaxLength = 1
        Me.fltDest.Name = "fltDest"
        Me.fltDest.Size = New System.Drawing.Size(34, 25)
        Me.fltDest.TabIndex = 12
        Me.fltDest.Text = "D"
        Me.fltDest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fltTyp
        '
        Me.fltTyp.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.fltTyp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fltTyp.Enabled = False
        Me.fltTyp.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fltTyp.ForeColor = System.Drawing.Color.Yellow
        Me.fltTyp.Location = New System.Drawing.Point(74, 103)
        Me.fltTyp.Margin = New System.Windows.Forms.Padding(4)
        Me.fltTyp.MaxLength = 2
        Me.fltTyp.Name = "fltTyp"
        Me.fltTyp.Size = New System.Drawing.Size(43, 25)
        Me.fltTyp.TabIndex = 11
        Me.fltTyp.Text = "0D"
        Me.fltTyp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fltLen
        '
        Me.fltLen.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.fltLen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fltLen.Enabled = False
        Me.fltLen.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fltLen.ForeColor = System.Drawing.Color.Yellow
        Me.fltLen.Location = New System.Drawing.Point(14, 103)
        Me.fltLen.Margin = New System.Windows.Forms.Padding(4)
        Me.fltLen.MaxLength = 2
        Me.fltLen.Name = "fltLen"
        Me.fltLen.Size = New System.Drawing.Size(43, 25)
        Me.fltLen.TabIndex = 10
        Me.fltLen.Text = "0D"
        Me.fltLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFiltro
        '
        Me.lblFiltro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiltro.ForeColor = System.Drawing.Color.Gold
        Me.lblFiltro.Location = New System.Drawing.Point(6, 58)
        Me.lblFiltro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFiltro.Name = "lblFiltro"
        Me.lblFiltro.Size = New System.Drawing.Size(449, 17)
        Me.lblFiltro.TabIndex = 7
        Me.lblFiltro.Text = "------------------------[ Filtro sui messaggi ]------------------------"
        Me.lblFiltro.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnSaveList
        '
        Me.btnSaveList.BackColor = System.Drawing.Color.Black
        Me.btnSaveList.BackgroundImage = CType(resources.GetObject("btnSaveList.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSaveList.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnSaveList.FlatAppearance.BorderSize = 0
        Me.btnSaveList.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveList.Location = New System.Drawing.Point(63, 11)
        Me.btnSaveList.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSaveList.Name = "btnSaveList"
        Me.btnSaveList.Size = New System.Drawing.Size(48, 48)
        Me.btnSaveList.TabIndex = 6
        Me.btnSaveList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveList.UseVisualStyleBackColor = False
        '
        'btnPlayMsg
        '
        Me.btnPlayMsg.BackColor = System.Drawing.Color.Black
        Me.btnPlayMsg.BackgroundImage = Global.VALLATO.My.Resources.Resources.Play
        Me.btnPlayMsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPlayMsg.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPlayMsg.FlatAppearance.BorderSize = 0
        Me.btnPlayMsg.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPlayMsg.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPlayMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlayMsg.Location = New System.Drawing.Point(121, 11)
        Me.btnPlayMsg.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPlayMsg.Name = "btnPlayMsg"
        Me.btnPlayMsg.Size = New System.Drawing.Size(48, 48)
        Me.btnPlayMsg.TabIndex = 5
        Me.btnPlayMsg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPlayMsg.UseVisualStyleBackColor = False
        '
        'btnMinimize
        '
        Me.btnMinimize.BackColor = System.Drawing.Color.Black
        Me.btnMinimize.BackgroundImage = CType(resources.GetObject("btnMinimize.BackgroundImage"), System.Drawing.Image)
        Me.btnMinimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnMinimize.Enabled = False
        Me.btnMinimize.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnMinimize.FlatAppearance.BorderSize = 0
        Me.btnMinimize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMinimize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMinimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinimize.Location = New System.Drawing.Point(237, 11)
        Me.btnMinimize.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMinimize.Name = "btnMinimize"
        Me.btnMinimize.Size = New System.Drawing.Size(48, 48)
        Me.btnMinimize.TabIndex = 4
        Me.btnMinimize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMinimize.UseVisualStyleBackColor = False
        '
        'btnMaximize
        '
        Me.btnMaximize.BackColor = System.Drawing.Color.Black
        Me.btnMaximize.BackgroundImage = CType(resources.GetObject("btnMaximize.BackgroundImage"), System.Drawing.Image)
        Me.btnMaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnMaximize.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnMaximize.FlatAppearance.BorderSize = 0
        Me.btnMaximize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMaximize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMaximize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMaximize.Location = New System.Drawing.Point(295, 11)
        Me.btnMaximize.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMaximize.Name = "btnMaximize"
        Me.btnMaximize.Size = New System.Drawing.Size(48, 48)
        Me.btnMaximize.TabIndex = 3
        Me.btnMaximize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMaximize.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Black
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClose.Location = New System.Drawing.Point(353, 11)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(48, 48)
        Me.btnClose.TabIndex = 2
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnPulisci
        '
        Me.btnPulisci.BackColor = System.Drawing.Color.Black
        Me.btnPulisci.BackgroundImage = CType(resources.GetObject("btnPulisci.BackgroundImage"), System.Drawing.Image)
        Me.btnPulisci.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPulisci.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPulisci.FlatAppearance.BorderSize = 0
        Me.btnPulisci.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPulisci.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPulisci.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPulisci.Location = New System.Drawing.Point(5, 11)
        Me.btnPulisci.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPulisci.Name = "btnPulisci"
        Me.btnPulisci.Size = New System.Drawing.Size(48, 48)
        Me.btnPulisci.TabIndex = 0
        Me.btnPulisci.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPulisci.UseVisualStyleBackColor = False
        '
        'tmrSequence
        '
        Me.tmrSequence.Enabled = True
        Me.tmrSequence.Interval = 500
        '
        'TipoDispositiviBindingSource
        '
        Me.TipoDispositiviBindingSource.DataMember = "TipoDispositivi"
        Me.TipoDispositiviBindingSource.DataSource = Me.AveBusDataSet
        '
        'AveBusDataSet
        '
        Me.AveBusDataSet.DataSetName = "AveBusDataSet"
        Me.AveBusDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TipoDispositiviTableAdapter
        '
        Me.TipoDispositiviTableAdapter.ClearBeforeFill = True
        '
        'grpDetails
        '
        Me.grpDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpDetails.BackColor = System.Drawing.Color.Black
        Me.grpDetails.Controls.Add(Me.chkR2)
        Me.grpDetails.Controls.Add(Me.chkR0)
        Me.grpDetails.Controls.Add(Me.chkEXT)
        Me.grpDetails.Controls.Add(Me.chkL1)
        Me.grpDetails.Controls.Add(Me.chkL0)
        Me.grpDetails.Controls.Add(Me.chkR1)
        Me.grpDetails.Controls.Add(Me.lblMsgData)
        Me.grpDetails.Controls.Add(Me.Label16)
        Me.grpDetails.Controls.Add(Me.chkMsgLen)
        Me.grpDetails.Controls.Add(Me.chkMsgCRC)
        Me.grpDetails.Controls.Add(Me.lblMsgCRC)
        Me.grpDetails.Controls.Add(Me.Label14)
        Me.grpDetails.Controls.Add(Me.lblMsgSend)
        Me.grpDetails.Controls.Add(Me.lblMsgDest)
        Me.grpDetails.Controls.Add(Me.lblMsgType)
        Me.grpDetails.Controls.Add(Me.lblMsgSendA)
        Me.grpDetails.Controls.Add(Me.lblMsgDestA)
        Me.grpDetails.Controls.Add(Me.lblMsgLen)
        Me.grpDetails.Controls.Add(Me.Label5)
        Me.grpDetails.Controls.Add(Me.Label6)
        Me.grpDetails.Controls.Add(Me.Label3)
        Me.grpDetails.Controls.Add(Me.Label4)
        Me.grpDetails.Controls.Add(Me.Label2)
        Me.grpDetails.Controls.Add(Me.Label1)
        Me.grpDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpDetails.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDetails.ForeColor = System.Drawing.Color.Yellow
        Me.grpDetails.Location = New System.Drawing.Point(2, 35)
        Me.grpDetails.Margin = New System.Windows.Forms.Padding(4)
        Me.grpDetails.Name = "grpDetails"
        Me.grpDetails.Padding = New System.Windows.Forms.Padding(4)
        Me.grpDetails.Size = New System.Drawing.Size(350, 191)
        Me.grpDetails.TabIndex = 6
        Me.grpDetails.TabStop = False
        Me.grpDetails.Text = "Dettagli del messaggio"
        Me.grpDetails.Visible = False
        '
        'chkR2
        '
        Me.chkR2.BackColor = System.Drawing.Color.Black
        Me.chkR2.Checked = True
        Me.chkR2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkR2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chkR2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkR2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkR2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkR2.ForeColor = System.Drawing.Color.Lime
        Me.chkR2.Location = New System.Drawing.Point(109, 168)
        Me.chkR2.Name = "chkR2"
        Me.chkR2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkR2.Size = New System.Drawing.Size(43, 20)
        Me.chkR2.TabIndex = 48
        Me.chkR2.Text = "R2"
        Me.chkR2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkR2.UseVisualStyleBackColor = False
        '
        'chkR0
        '
        Me.chkR0.BackColor = System.Drawing.Color.Black
        Me.chkR0.Checked = True
        Me.chkR0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkR0.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chkR0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkR0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkR0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkR0.ForeColor = System.Drawing.Color.Lime
        Me.chkR0.Location = New System.Drawing.Point(9, 168)
        Me.chkR0.Name = "chkR0"
        Me.chkR0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkR0.Size = New System.Drawing.Size(43, 20)
        Me.chkR0.TabIndex = 47
        Me.chkR0.Text = "R0"
        Me.chkR0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkR0.UseVisualStyleBackColor = False
        '
        'chkEXT
        '
        Me.chkEXT.BackColor = System.Drawing.Color.Black
        Me.chkEXT.Checked = True
        Me.chkEXT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEXT.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.chkEXT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEXT.ForeColor = System.Drawing.Color.Yellow
        Me.chkEXT.Location = New System.Drawing.Point(294, 168)
        Me.chkEXT.Name = "chkEXT"
        Me.chkEXT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkEXT.Size = New System.Drawing.Size(43, 20)
        Me.chkEXT.TabIndex = 46
        Me.chkEXT.Text = "ET"
        Me.chkEXT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEXT.UseVisualStyleBackColor = False
        '
        'chkL1
        '
        Me.chkL1.BackColor = System.Drawing.Color.Black
        Me.chkL1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chkL1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkL1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkL1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkL1.ForeColor = System.Drawing.Color.Red
        Me.chkL1.Location = New System.Drawing.Point(228, 168)
        Me.chkL1.Name = "chkL1"
        Me.chkL1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkL1.Size = New System.Drawing.Size(43, 20)
        Me.chkL1.TabIndex = 45
        Me.chkL1.Text = "L1"
        Me.chkL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkL1.UseVisualStyleBackColor = False
        '
        'chkL0
        '
        Me.chkL0.BackColor = System.Drawing.Color.Black
        Me.chkL0.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chkL0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkL0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkL0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkL0.ForeColor = System.Drawing.Color.Red
        Me.chkL0.Location = New System.Drawing.Point(178, 168)
        Me.chkL0.Name = "chkL0"
        Me.chkL0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkL0.Size = New System.Drawing.Size(43, 20)
        Me.chkL0.TabIndex = 44
        Me.chkL0.Text = "L0"
        Me.chkL0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkL0.UseVisualStyleBackColor = False
        '
        'chkR1
        '
        Me.chkR1.BackColor = System.Drawing.Color.Black
        Me.chkR1.Checked = True
        Me.chkR1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkR1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chkR1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkR1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkR1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkR1.ForeColor = System.Drawing.Color.Lime
        Me.chkR1.Location = New System.Drawing.Point(59, 168)
        Me.chkR1.Name = "chkR1"
        Me.chkR1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkR1.Size = New System.Drawing.Size(43, 20)
        Me.chkR1.TabIndex = 43
        Me.chkR1.Text = "R1"
        Me.chkR1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkR1.UseVisualStyleBackColor = False
        '
        'lblMsgData
        '
        Me.lblMsgData.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblMsgData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsgData.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblMsgData.ForeColor = System.Drawing.Color.Yellow
        Me.lblMsgData.Location = New System.Drawing.Point(72, 122)
        Me.lblMsgData.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMsgData.Name = "lblMsgData"
        Me.lblMsgData.Size = New System.Drawing.Size(269, 44)
        Me.lblMsgData.TabIndex = 20
        Me.lblMsgData.Text = "00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00 00"
        Me.lblMsgData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label16.Location = New System.Drawing.Point(7, 135)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 19)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Données :"
        '
        'chkMsgLen
        '
        Me.chkMsgLen.AutoSize = True
        Me.chkMsgLen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMsgLen.ForeColor = System.Drawing.Color.Cyan
        Me.chkMsgLen.Location = New System.Drawing.Point(292, 98)
        Me.chkMsgLen.Margin = New System.Windows.Forms.Padding(4)
        Me.chkMsgLen.Name = "chkMsgLen"
        Me.chkMsgLen.Size = New System.Drawing.Size(52, 20)
        Me.chkMsgLen.TabIndex = 18
        Me.chkMsgLen.Text = "Msg"
        Me.chkMsgLen.UseVisualStyleBackColor = True
        '
        'chkMsgCRC
        '
        Me.chkMsgCRC.AutoSize = True
        Me.chkMsgCRC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMsgCRC.ForeColor = System.Drawing.Color.Cyan
        Me.chkMsgCRC.Location = New System.Drawing.Point(212, 98)
        Me.chkMsgCRC.Margin = New System.Windows.Forms.Padding(4)
        Me.chkMsgCRC.Name = "chkMsgCRC"
        Me.chkMsgCRC.Size = New System.Drawing.Size(54, 20)
        Me.chkMsgCRC.TabIndex = 17
        Me.chkMsgCRC.Text = "CRC"
        Me.chkMsgCRC.UseVisualStyleBackColor = True
        '
        'lblMsgCRC
        '
        Me.lblMsgCRC.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblMsgCRC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsgCRC.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCRC.ForeColor = System.Drawing.Color.Yellow
        Me.lblMsgCRC.Location = New System.Drawing.Point(132, 96)
        Me.lblMsgCRC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMsgCRC.Name = "lblMsgCRC"
        Me.lblMsgCRC.Size = New System.Drawing.Size(55, 23)
        Me.lblMsgCRC.TabIndex = 16
        Me.lblMsgCRC.Text = "00 00"
        Me.lblMsgCRC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label14.Location = New System.Drawing.Point(8, 97)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(113, 20)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "CRC ricevuto :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgSend
        '
        Me.lblMsgSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblMsgSend.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsgSend.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgSend.ForeColor = System.Drawing.Color.Yellow
        Me.lblMsgSend.Location = New System.Drawing.Point(132, 44)
        Me.lblMsgSend.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMsgSend.Name = "lblMsgSend"
        Me.lblMsgSend.Size = New System.Drawing.Size(37, 23)
        Me.lblMsgSend.TabIndex = 14
        Me.lblMsgSend.Text = "00"
        Me.lblMsgSend.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMsgDest
        '
        Me.lblMsgDest.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblMsgDest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsgDest.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgDest.ForeColor = System.Drawing.Color.Yellow
        Me.lblMsgDest.Location = New System.Drawing.Point(132, 70)
        Me.lblMsgDest.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMsgDest.Name = "lblMsgDest"
        Me.lblMsgDest.Size = New System.Drawing.Size(37, 23)
        Me.lblMsgDest.TabIndex = 13
        Me.lblMsgDest.Text = "00"
        Me.lblMsgDest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMsgType
        '
        Me.lblMsgType.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblMsgType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsgType.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgType.ForeColor = System.Drawing.Color.Yellow
        Me.lblMsgType.Location = New System.Drawing.Point(132, 18)
        Me.lblMsgType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMsgType.Name = "lblMsgType"
        Me.lblMsgType.Size = New System.Drawing.Size(37, 23)
        Me.lblMsgType.TabIndex = 12
        Me.lblMsgType.Text = "00"
        Me.lblMsgType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMsgSendA
        '
        Me.lblMsgSendA.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblMsgSendA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsgSendA.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgSendA.ForeColor = System.Drawing.Color.Yellow
        Me.lblMsgSendA.Location = New System.Drawing.Point(304, 44)
        Me.lblMsgSendA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMsgSendA.Name = "lblMsgSendA"
        Me.lblMsgSendA.Size = New System.Drawing.Size(37, 23)
        Me.lblMsgSendA.TabIndex = 11
        Me.lblMsgSendA.Text = "00"
        Me.lblMsgSendA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMsgDestA
        '
        Me.lblMsgDestA.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblMsgDestA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsgDestA.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgDestA.ForeColor = System.Drawing.Color.Yellow
        Me.lblMsgDestA.Location = New System.Drawing.Point(304, 70)
        Me.lblMsgDestA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMsgDestA.Name = "lblMsgDestA"
        Me.lblMsgDestA.Size = New System.Drawing.Size(37, 23)
        Me.lblMsgDestA.TabIndex = 10
        Me.lblMsgDestA.Text = "00"
        Me.lblMsgDestA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMsgLen
        '
        Me.lblMsgLen.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lblMsgLen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsgLen.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgLen.ForeColor = System.Drawing.Color.Yellow
        Me.lblMsgLen.Location = New System.Drawing.Point(304, 18)
        Me.lblMsgLen.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMsgLen.Name = "lblMsgLen"
        Me.lblMsgLen.Size = New System.Drawing.Size(37, 23)
        Me.lblMsgLen.TabIndex = 9
        Me.lblMsgLen.Text = "00"
        Me.lblMsgLen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label5.Location = New System.Drawing.Point(212, 71)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Indirizzo :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label6.Location = New System.Drawing.Point(212, 45)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 20)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Indirizzo :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label3.Location = New System.Drawing.Point(212, 19)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Lunghezza"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label4.Location = New System.Drawing.Point(8, 71)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Destinatario :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label2.Location = New System.Drawing.Point(8, 45)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Mittente :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label1.Location = New System.Drawing.Point(8, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tipo Messaggio :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstMsgV
        '
        Me.lstMsgV.AutoArrange = False
        Me.lstMsgV.BackColor = System.Drawing.Color.Black
        Me.lstMsgV.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstMsgV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstMsgV.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.lstMsgV.ForeColor = System.Drawing.Color.Yellow
        Me.lstMsgV.FullRowSelect = True
        Me.lstMsgV.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstMsgV.Location = New System.Drawing.Point(0, 0)
        Me.lstMsgV.MultiSelect = False
        Me.lstMsgV.Name = "lstMsgV"
        Me.lstMsgV.ShowGroups = False
        Me.lstMsgV.Size = New System.Drawing.Size(606, 226)
        Me.lstMsgV.TabIndex = 9
        Me.lstMsgV.UseCompatibleStateImageBehavior = False
        Me.lstMsgV.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 1200
        '
        'grpLegenda
        '
        Me.grpLegenda.BackColor = System.Drawing.Color.Transparent
        Me.grpLegenda.Controls.Add(Me.lblTypeB)
        Me.grpLegenda.Controls.Add(Me.Label8)
        Me.grpLegenda.Controls.Add(Me.lblTypeE)
        Me.grpLegenda.Controls.Add(Me.Label10)
        Me.grpLegenda.Controls.Add(Me.lblTypeD)
        Me.grpLegenda.Controls.Add(Me.lblTypeC)
        Me.grpLegenda.Controls.Add(Me.Label29)
        Me.grpLegenda.Controls.Add(Me.lblTypeA)
        Me.grpLegenda.Controls.Add(Me.Label31)
        Me.grpLegenda.Controls.Add(Me.lblType0)
        Me.grpLegenda.Controls.Add(Me.Label21)
        Me.grpLegenda.Controls.Add(Me.lblType8)
        Me.grpLegenda.Controls.Add(Me.lblType7)
        Me.grpLegenda.Controls.Add(Me.Label25)
        Me.grpLegenda.Controls.Add(Me.Label13)
        Me.grpLegenda.Controls.Add(Me.lblType6)
        Me.grpLegenda.Controls.Add(Me.Label17)
        Me.grpLegenda.Controls.Add(Me.lblType5)
        Me.grpLegenda.Controls.Add(Me.Label19)
        Me.grpLegenda.Controls.Add(Me.lblType4)
        Me.grpLegenda.Controls.Add(Me.Label11)
        Me.grpLegenda.Controls.Add(Me.lblType3)
        Me.grpLegenda.Controls.Add(Me.Label9)
        Me.grpLegenda.Controls.Add(Me.Label7)
        Me.grpLegenda.Controls.Add(Me.btnCloseLegDisp)
        Me.grpLegenda.ForeColor = System.Drawing.Color.DarkOrange
        Me.grpLegenda.Location = New System.Drawing.Point(0, 3)
        Me.grpLegenda.Name = "grpLegenda"
        Me.grpLegenda.Size = New System.Drawing.Size(500, 171)
        Me.grpLegenda.TabIndex = 10
        Me.grpLegenda.TabStop = False
        Me.grpLegenda.Text = "Legenda"
        Me.grpLegenda.Visible = False
        '
        'lblTypeB
        '
        Me.lblTypeB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeB.ForeColor = System.Drawing.Color.Beige
        Me.lblTypeB.Location = New System.Drawing.Point(281, 34)
        Me.lblTypeB.Name = "lblTypeB"
        Me.lblTypeB.Size = New System.Drawing.Size(147, 19)
        Me.lblTypeB.TabIndex = 33
        Me.lblTypeB.Text = "Tipo B"
        Me.lblTypeB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Violet
        Me.Label8.Location = New System.Drawing.Point(254, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 19)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "0C"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTypeE
        '
        Me.lblTypeE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeE.ForeColor = System.Drawing.Color.Beige
        Me.lblTypeE.Location = New System.Drawing.Point(281, 94)
        Me.lblTypeE.Name = "lblTypeE"
        Me.lblTypeE.Size = New System.Drawing.Size(147, 19)
        Me.lblTypeE.TabIndex = 25
        Me.lblTypeE.Text = "Tipo E"
        Me.lblTypeE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(254, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 19)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "0E"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTypeD
        '
        Me.lblTypeD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeD.ForeColor = System.Drawing.Color.Beige
        Me.lblTypeD.Location = New System.Drawing.Point(281, 74)
        Me.lblTypeD.Name = "lblTypeD"
        Me.lblTypeD.Size = New System.Drawing.Size(147, 19)
        Me.lblTypeD.TabIndex = 23
        Me.lblTypeD.Text = "Tipo D"
        Me.lblTypeD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTypeC
        '
        Me.lblTypeC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeC.ForeColor = System.Drawing.Color.Beige
        Me.lblTypeC.Location = New System.Drawing.Point(281, 54)
        Me.lblTypeC.Name = "lblTypeC"
        Me.lblTypeC.Size = New System.Drawing.Size(147, 19)
        Me.lblTypeC.TabIndex = 21
        Me.lblTypeC.Text = "Tipo C"
        Me.lblTypeC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Pink
        Me.Label29.Location = New System.Drawing.Point(254, 74)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 19)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "0D"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTypeA
        '
        Me.lblTypeA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeA.ForeColor = System.Drawing.Color.Beige
        Me.lblTypeA.Location = New System.Drawing.Point(281, 14)
        Me.lblTypeA.Name = "lblTypeA"
        Me.lblTypeA.Size = New System.Drawing.Size(147, 19)
        Me.lblTypeA.TabIndex = 19
        Me.lblTypeA.Text = "Tipo A"
        Me.lblTypeA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label31.Location = New System.Drawing.Point(254, 34)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 19)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "0B"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType0
        '
        Me.lblType0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType0.ForeColor = System.Drawing.Color.Beige
        Me.lblType0.Location = New System.Drawing.Point(34, 14)
        Me.lblType0.Name = "lblType0"
        Me.lblType0.Size = New System.Drawing.Size(147, 19)
        Me.lblType0.TabIndex = 1
        Me.lblType0.Text = "Tipo 0"
        Me.lblType0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Chocolate
        Me.Label21.Location = New System.Drawing.Point(254, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 19)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "0A"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType8
        '
        Me.lblType8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType8.ForeColor = System.Drawing.Color.Beige
        Me.lblType8.Location = New System.Drawing.Point(34, 134)
        Me.lblType8.Name = "lblType8"
        Me.lblType8.Size = New System.Drawing.Size(147, 19)
        Me.lblType8.TabIndex = 15
        Me.lblType8.Text = "Tipo 8"
        Me.lblType8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType7
        '
        Me.lblType7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType7.ForeColor = System.Drawing.Color.Beige
        Me.lblType7.Location = New System.Drawing.Point(34, 114)
        Me.lblType7.Name = "lblType7"
        Me.lblType7.Size = New System.Drawing.Size(147, 19)
        Me.lblType7.TabIndex = 13
        Me.lblType7.Text = "Tipo 7"
        Me.lblType7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.LightBlue
        Me.Label25.Location = New System.Drawing.Point(7, 134)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 19)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "08"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Lime
        Me.Label13.Location = New System.Drawing.Point(7, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 19)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "07"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType6
        '
        Me.lblType6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType6.ForeColor = System.Drawing.Color.Beige
        Me.lblType6.Location = New System.Drawing.Point(34, 94)
        Me.lblType6.Name = "lblType6"
        Me.lblType6.Size = New System.Drawing.Size(147, 19)
        Me.lblType6.TabIndex = 9
        Me.lblType6.Text = "Tipo 6"
        Me.lblType6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Orange
        Me.Label17.Location = New System.Drawing.Point(7, 94)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 19)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "06"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType5
        '
        Me.lblType5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType5.ForeColor = System.Drawing.Color.Beige
        Me.lblType5.Location = New System.Drawing.Point(34, 74)
        Me.lblType5.Name = "lblType5"
        Me.lblType5.Size = New System.Drawing.Size(147, 19)
        Me.lblType5.TabIndex = 7
        Me.lblType5.Text = "Tipo 5"
        Me.lblType5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label19.Location = New System.Drawing.Point(7, 74)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 19)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "05"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType4
        '
        Me.lblType4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType4.ForeColor = System.Drawing.Color.Beige
        Me.lblType4.Location = New System.Drawing.Point(34, 54)
        Me.lblType4.Name = "lblType4"
        Me.lblType4.Size = New System.Drawing.Size(147, 19)
        Me.lblType4.TabIndex = 5
        Me.lblType4.Text = "Tipo 4"
        Me.lblType4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(7, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 19)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "04"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType3
        '
        Me.lblType3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType3.ForeColor = System.Drawing.Color.Beige
        Me.lblType3.Location = New System.Drawing.Point(34, 34)
        Me.lblType3.Name = "lblType3"
        Me.lblType3.Size = New System.Drawing.Size(147, 19)
        Me.lblType3.TabIndex = 3
        Me.lblType3.Text = "Tipo 3"
        Me.lblType3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.GreenYellow
        Me.Label9.Location = New System.Drawing.Point(7, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 19)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "03"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Aqua
        Me.Label7.Location = New System.Drawing.Point(7, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 19)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "00"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCloseLegDisp
        '
        Me.btnCloseLegDisp.BackColor = System.Drawing.Color.Black
        Me.btnCloseLegDisp.BackgroundImage = CType(resources.GetObject("btnCloseLegDisp.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseLegDisp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCloseLegDisp.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseLegDisp.FlatAppearance.BorderSize = 0
        Me.btnCloseLegDisp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseLegDisp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseLegDisp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseLegDisp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCloseLegDisp.Location = New System.Drawing.Point(449, 9)
        Me.btnCloseLegDisp.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseLegDisp.Name = "btnCloseLegDisp"
        Me.btnCloseLegDisp.Size = New System.Drawing.Size(48, 48)
        Me.btnCloseLegDisp.TabIndex = 34
        Me.btnCloseLegDisp.UseVisualStyleBackColor = False
        '
        'grpLegendaMsg
        '
        Me.grpLegendaMsg.BackColor = System.Drawing.Color.Transparent
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg15)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode15)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg14)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode14)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg9)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode10)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode11)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg13)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode13)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg12)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg10)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg11)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode12)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg8)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode9)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg1)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode8)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg7)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg6)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode7)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode6)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg5)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode5)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg4)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode4)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg3)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode3)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsg2)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode2)
        Me.grpLegendaMsg.Controls.Add(Me.Label43)
        Me.grpLegendaMsg.Controls.Add(Me.lblMsgCode1)
        Me.grpLegendaMsg.Controls.Add(Me.btnCloseLegMsg)
        Me.grpLegendaMsg.ForeColor = System.Drawing.Color.DarkOrange
        Me.grpLegendaMsg.Location = New System.Drawing.Point(0, 4)
        Me.grpLegendaMsg.Name = "grpLegendaMsg"
        Me.grpLegendaMsg.Size = New System.Drawing.Size(500, 178)
        Me.grpLegendaMsg.TabIndex = 11
        Me.grpLegendaMsg.TabStop = False
        Me.grpLegendaMsg.Text = " Selezione codice messaggio"
        Me.grpLegendaMsg.Visible = False
        '
        'lblMsg15
        '
        Me.lblMsg15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg15.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg15.Location = New System.Drawing.Point(281, 134)
        Me.lblMsg15.Name = "lblMsg15"
        Me.lblMsg15.Size = New System.Drawing.Size(147, 19)
        Me.lblMsg15.TabIndex = 38
        Me.lblMsg15.Text = "Private Mail"
        Me.lblMsg15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode15
        '
        Me.lblMsgCode15.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode15.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode15.Location = New System.Drawing.Point(254, 134)
        Me.lblMsgCode15.Name = "lblMsgCode15"
        Me.lblMsgCode15.Size = New System.Drawing.Size(27, 19)
        Me.lblMsgCode15.TabIndex = 37
        Me.lblMsgCode15.Text = "0F"
        Me.lblMsgCode15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg14
        '
        Me.lblMsg14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg14.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg14.Location = New System.Drawing.Point(281, 114)
        Me.lblMsg14.Name = "lblMsg14"
        Me.lblMsg14.Size = New System.Drawing.Size(191, 19)
        Me.lblMsg14.TabIndex = 36
        Me.lblMsg14.Text = "Analog  var. read / Counter value"
        Me.lblMsg14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode14
        '
        Me.lblMsgCode14.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode14.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode14.Location = New System.Drawing.Point(254, 114)
        Me.lblMsgCode14.Name = "lblMsgCode14"
        Me.lblMsgCode14.Size = New System.Drawing.Size(27, 19)
        Me.lblMsgCode14.TabIndex = 35
        Me.lblMsgCode14.Text = "18"
        Me.lblMsgCode14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg9
        '
        Me.lblMsg9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg9.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg9.Location = New System.Drawing.Point(281, 14)
        Me.lblMsg9.Name = "lblMsg9"
        Me.lblMsg9.Size = New System.Drawing.Size(147, 19)
        Me.lblMsg9.TabIndex = 33
        Me.lblMsg9.Text = "Programming"
        Me.lblMsg9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode10
        '
        Me.lblMsgCode10.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode10.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode10.Location = New System.Drawing.Point(254, 34)
        Me.lblMsgCode10.Name = "lblMsgCode10"
        Me.lblMsgCode10.Size = New System.Drawing.Size(27, 19)
        Me.lblMsgCode10.TabIndex = 32
        Me.lblMsgCode10.Text = "0E"
        Me.lblMsgCode10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode11
        '
        Me.lblMsgCode11.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode11.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode11.Location = New System.Drawing.Point(254, 54)
        Me.lblMsgCode11.Name = "lblMsgCode11"
        Me.lblMsgCode11.Size = New System.Drawing.Size(27, 19)
        Me.lblMsgCode11.TabIndex = 32
        Me.lblMsgCode11.Text = "11"
        Me.lblMsgCode11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg13
        '
        Me.lblMsg13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg13.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg13.Location = New System.Drawing.Point(281, 94)
        Me.lblMsg13.Name = "lblMsg13"
        Me.lblMsg13.Size = New System.Drawing.Size(210, 19)
        Me.lblMsg13.TabIndex = 25
        Me.lblMsg13.Text = "Analog  var. write (Measurament)"
        Me.lblMsg13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode13
        '
        Me.lblMsgCode13.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode13.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode13.Location = New System.Drawing.Point(254, 94)
        Me.lblMsgCode13.Name = "lblMsgCode13"
        Me.lblMsgCode13.Size = New System.Drawing.Size(27, 19)
        Me.lblMsgCode13.TabIndex = 24
        Me.lblMsgCode13.Text = "17"
        Me.lblMsgCode13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg12
        '
        Me.lblMsg12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg12.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg12.Location = New System.Drawing.Point(281, 74)
        Me.lblMsg12.Name = "lblMsg12"
        Me.lblMsg12.Size = New System.Drawing.Size(191, 19)
        Me.lblMsg12.TabIndex = 23
        Me.lblMsg12.Text = "Complex application"
        Me.lblMsg12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg10
        '
        Me.lblMsg10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg10.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg10.Location = New System.Drawing.Point(281, 34)
        Me.lblMsg10.Name = "lblMsg10"
        Me.lblMsg10.Size = New System.Drawing.Size(147, 19)
        Me.lblMsg10.TabIndex = 21
        Me.lblMsg10.Text = "Self test"
        Me.lblMsg10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg11
        '
        Me.lblMsg11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg11.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg11.Location = New System.Drawing.Point(281, 54)
        Me.lblMsg11.Name = "lblMsg11"
        Me.lblMsg11.Size = New System.Drawing.Size(168, 19)
        Me.lblMsg11.TabIndex = 21
        Me.lblMsg11.Text = "Analog  var. write (Parameter)"
        Me.lblMsg11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode12
        '
        Me.lblMsgCode12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode12.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode12.Location = New System.Drawing.Point(254, 74)
        Me.lblMsgCode12.Name = "lblMsgCode12"
        Me.lblMsgCode12.Size = New System.Drawing.Size(27, 19)
        Me.lblMsgCode12.TabIndex = 20
        Me.lblMsgCode12.Text = "13"
        Me.lblMsgCode12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg8
        '
        Me.lblMsg8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg8.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg8.Location = New System.Drawing.Point(34, 153)
        Me.lblMsg8.Name = "lblMsg8"
        Me.lblMsg8.Size = New System.Drawing.Size(147, 19)
        Me.lblMsg8.TabIndex = 19
        Me.lblMsg8.Text = "Confidential code"
        Me.lblMsg8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode9
        '
        Me.lblMsgCode9.BackColor = System.Drawing.Color.DarkOrange
        Me.lblMsgCode9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode9.ForeColor = System.Drawing.Color.Black
        Me.lblMsgCode9.Location = New System.Drawing.Point(254, 14)
        Me.lblMsgCode9.Name = "lblMsgCode9"
        Me.lblMsgCode9.Size = New System.Drawing.Size(27, 19)
        Me.lblMsgCode9.TabIndex = 18
        Me.lblMsgCode9.Text = "0D"
        Me.lblMsgCode9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg1
        '
        Me.lblMsg1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg1.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg1.Location = New System.Drawing.Point(34, 14)
        Me.lblMsg1.Name = "lblMsg1"
        Me.lblMsg1.Size = New System.Drawing.Size(215, 19)
        Me.lblMsg1.TabIndex = 1
        Me.lblMsg1.Text = "Analog  var. write (Reference)"
        Me.lblMsg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode8
        '
        Me.lblMsgCode8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode8.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode8.Location = New System.Drawing.Point(7, 153)
        Me.lblMsgCode8.Name = "lblMsgCode8"
        Me.lblMsgCode8.Size = New System.Drawing.Size(27, 19)
        Me.lblMsgCode8.TabIndex = 16
        Me.lblMsgCode8.Text = "0C"
        Me.lblMsgCode8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg7
        '
        Me.lblMsg7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg7.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg7.Location = New System.Drawing.Point(34, 134)
        Me.lblMsg7.Name = "lblMsg7"
        Me.lblMsg7.Size = New System.Drawing.Size(147, 19)
        Me.lblMsg7.TabIndex = 15
        Me.lblMsg7.Text = "Text transfer"
        Me.lblMsg7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg6
        '
        Me.lblMsg6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg6.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg6.Location = New System.Drawing.Point(34, 114)
        Me.lblMsg6.Name = "lblMsg6"
        Me.lblMsg6.Size = New System.Drawing.Size(225, 19)
        Me.lblMsg6.TabIndex = 13
        Me.lblMsg6.Text = "Threshold  status / Assigned resource"
        Me.lblMsg6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode7
        '
        Me.lblMsgCode7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode7.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode7.Location = New System.Drawing.Point(7, 134)
        Me.lblMsgCode7.Name = "lblMsgCode7"
        Me.lblMsgCode7.Size = New System.Drawing.Size(45, 19)
        Me.lblMsgCode7.TabIndex = 12
        Me.lblMsgCode7.Text = "0B"
        Me.lblMsgCode7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode6
        '
        Me.lblMsgCode6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode6.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode6.Location = New System.Drawing.Point(7, 114)
        Me.lblMsgCode6.Name = "lblMsgCode6"
        Me.lblMsgCode6.Size = New System.Drawing.Size(45, 19)
        Me.lblMsgCode6.TabIndex = 10
        Me.lblMsgCode6.Text = "0A"
        Me.lblMsgCode6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblMsg5
        '
        Me.lblMsg5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg5.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg5.Location = New System.Drawing.Point(34, 94)
        Me.lblMsg5.Name = "lblMsg5"
        Me.lblMsg5.Size = New System.Drawing.Size(215, 19)
        Me.lblMsg5.TabIndex = 9
        Me.lblMsg5.Text = "ON/OFF +  Analog control"
        Me.lblMsg5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode5
        '
        Me.lblMsgCode5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode5.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode5.Location = New System.Drawing.Point(7, 94)
        Me.lblMsgCode5.Name = "lblMsgCode5"
        Me.lblMsgCode5.Size = New System.Drawing.Size(45, 19)
        Me.lblMsgCode5.TabIndex = 8
        Me.lblMsgCode5.Text = "09"
        Me.lblMsgCode5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg4
        '
        Me.lblMsg4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg4.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg4.Location = New System.Drawing.Point(34, 74)
        Me.lblMsg4.Name = "lblMsg4"
        Me.lblMsg4.Size = New System.Drawing.Size(225, 19)
        Me.lblMsg4.TabIndex = 7
        Me.lblMsg4.Text = "Reference settings  /  Egaged resource"
        Me.lblMsg4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode4
        '
        Me.lblMsgCode4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode4.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode4.Location = New System.Drawing.Point(7, 74)
        Me.lblMsgCode4.Name = "lblMsgCode4"
        Me.lblMsgCode4.Size = New System.Drawing.Size(45, 19)
        Me.lblMsgCode4.TabIndex = 6
        Me.lblMsgCode4.Text = "08"
        Me.lblMsgCode4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg3
        '
        Me.lblMsg3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg3.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg3.Location = New System.Drawing.Point(34, 54)
        Me.lblMsg3.Name = "lblMsg3"
        Me.lblMsg3.Size = New System.Drawing.Size(215, 19)
        Me.lblMsg3.TabIndex = 5
        Me.lblMsg3.Text = "Status request / Report"
        Me.lblMsg3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode3
        '
        Me.lblMsgCode3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode3.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode3.Location = New System.Drawing.Point(7, 54)
        Me.lblMsgCode3.Name = "lblMsgCode3"
        Me.lblMsgCode3.Size = New System.Drawing.Size(45, 19)
        Me.lblMsgCode3.TabIndex = 4
        Me.lblMsgCode3.Text = "04"
        Me.lblMsgCode3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg2
        '
        Me.lblMsg2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg2.ForeColor = System.Drawing.Color.Beige
        Me.lblMsg2.Location = New System.Drawing.Point(34, 34)
        Me.lblMsg2.Name = "lblMsg2"
        Me.lblMsg2.Size = New System.Drawing.Size(147, 19)
        Me.lblMsg2.TabIndex = 3
        Me.lblMsg2.Text = "Diagnostic"
        Me.lblMsg2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode2
        '
        Me.lblMsgCode2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode2.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode2.Location = New System.Drawing.Point(7, 34)
        Me.lblMsgCode2.Name = "lblMsgCode2"
        Me.lblMsgCode2.Size = New System.Drawing.Size(45, 19)
        Me.lblMsgCode2.TabIndex = 3
        Me.lblMsgCode2.Text = "03"
        Me.lblMsgCode2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.GreenYellow
        Me.Label43.Location = New System.Drawing.Point(7, 34)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 19)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "03"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsgCode1
        '
        Me.lblMsgCode1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgCode1.ForeColor = System.Drawing.Color.Beige
        Me.lblMsgCode1.Location = New System.Drawing.Point(7, 14)
        Me.lblMsgCode1.Name = "lblMsgCode1"
        Me.lblMsgCode1.Size = New System.Drawing.Size(27, 19)
        Me.lblMsgCode1.TabIndex = 0
        Me.lblMsgCode1.Text = "02"
        Me.lblMsgCode1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCloseLegMsg
        '
        Me.btnCloseLegMsg.BackColor = System.Drawing.Color.Black
        Me.btnCloseLegMsg.BackgroundImage = CType(resources.GetObject("btnCloseLegMsg.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseLegMsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCloseLegMsg.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseLegMsg.FlatAppearance.BorderSize = 0
        Me.btnCloseLegMsg.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseLegMsg.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseLegMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseLegMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCloseLegMsg.Location = New System.Drawing.Point(449, 9)
        Me.btnCloseLegMsg.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseLegMsg.Name = "btnCloseLegMsg"
        Me.btnCloseLegMsg.Size = New System.Drawing.Size(48, 48)
        Me.btnCloseLegMsg.TabIndex = 34
        Me.btnCloseLegMsg.UseVisualStyleBackColor = False
        '
        'frmMessages
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(606, 226)
        Me.Controls.Add(Me.grpLegendaMsg)
        Me.Controls.Add(Me.grpCommand)
        Me.Controls.Add(Me.grpDetails)
        Me.Controls.Add(Me.grpLegenda)
        Me.Controls.Add(Me.lstMsgV)
        Me.ForeColor = System.Drawing.Color.Lime
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Location = New System.Drawing.Point(550, 414)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(622, 265)
        Me.Name = "frmMessages"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmMessages"
        Me.TopMost = True
        Me.grpCommand.ResumeLayout(False)
        Me.grpCommand.PerformLayout()
        CType(Me.TipoDispositiviBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AveBusDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetails.ResumeLayout(False)
        Me.grpDetails.PerformLayout()
        Me.grpLegenda.ResumeLayout(False)
        Me.grpLegendaMsg.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
