Partial Class frmMainMDI
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainMDI))
        Me.BRALANOR232 = New System.IO.Ports.SerialPort(Me.components)
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCollision = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLED = New System.Windows.Forms.Timer(Me.components)
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.CancellaMessaggiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StripLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StripLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StripLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.logMessaggiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AveBusDataSet = New VALLATO.AveBusDataSet()
        Me.LogMessaggiTableAdapter = New VALLATO.AveBusDataSetTableAdapters.LogMessaggiTableAdapter()
        Me.FunzPannelliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FunzPannelliTableAdapter = New VALLATO.AveBusDataSetTableAdapters.FunzPannelliTableAdapter()
        Me.ParamPannelliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParamPannelliTableAdapter = New VALLATO.AveBusDataSetTableAdapters.ParamPannelliTableAdapter()
        Me.RoutineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RoutineTableAdapter = New VALLATO.AveBusDataSetTableAdapters.RoutineTableAdapter()
        Me.InitConfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InitConfTableAdapter = New VALLATO.AveBusDataSetTableAdapters.InitConfTableAdapter()
        Me.LinguaMenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinguaMenuTableAdapter = New VALLATO.AveBusDataSetTableAdapters.LinguaMenuTableAdapter()
        Me.SnifferBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SnifferTableAdapter = New VALLATO.AveBusDataSetTableAdapters.SnifferTableAdapter()
        Me.LogImpiantoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogImpiantoTableAdapter = New VALLATO.AveBusDataSetTableAdapters.LogImpiantoTableAdapter()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.tmrLabel3 = New System.Windows.Forms.Timer(Me.components)
        Me.pbxMinimize = New System.Windows.Forms.PictureBox()
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.pbxMaximize = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tmrPONG = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTCP = New System.Windows.Forms.Timer(Me.components)
        Me.pb = New System.Windows.Forms.PictureBox()
        Me.GestioneLOGMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestisciLOGmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsportaLOGMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportaLOGMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancellaLOGMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportaMessaggiMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessaggiIntercettati = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancellaMessaggiMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinestreAttiveMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RiposizionaMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SceltaLinguaMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItaMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EngMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerzaLinguaMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuartaLinguaMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuintaLinguaMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RapportiMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DispositiviProgrammatiMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessaggiIntercettatiMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RiassuntivoImpiantoMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FunzioniAvanzateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrameCircolantiMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompositoreFrameMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SequenziatoreFrameMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerificaAttuatoriMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestioneAlberghieraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestioneCartaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CardWizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Art53ABECOMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Art53ABAN02Mnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Art44xABIRMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Art53ABLIGHTMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestioneGruppi53ABDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListaImpiantoMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.IotMeshConfiguratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammazioneSemplificataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsoleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AiutoMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpInLineaMnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu = New System.Windows.Forms.MenuStrip()
        Me.tbxSearchDevice = New System.Windows.Forms.ToolStripTextBox()
        Me.tsrCercaDispositivi = New System.Windows.Forms.ToolStripMenuItem()
        Me.AveToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.MsgBox1 = New VALLATO.msgBx()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.logMessaggiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AveBusDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunzPannelliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParamPannelliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoutineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitConfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinguaMenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SnifferBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogImpiantoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Mnu.SuspendLayout()
        Me.SuspendLayout()
        '
        'BRALANOR232
        '
        Me.BRALANOR232.BaudRate = 4800
        Me.BRALANOR232.DtrEnable = True
        Me.BRALANOR232.Parity = System.IO.Ports.Parity.Odd
        Me.BRALANOR232.ReadBufferSize = 20000
        Me.BRALANOR232.RtsEnable = True
        '
        'tmrRefresh
        '
        Me.tmrRefresh.Enabled = True
        Me.tmrRefresh.Interval = 20
        '
        'tmrLED
        '
        Me.tmrLED.Enabled = True
        Me.tmrLED.Interval = 150
        '
        'CancellaMessaggiToolStripMenuItem
        '
        Me.CancellaMessaggiToolStripMenuItem.Name = "CancellaMessaggiToolStripMenuItem"
        Me.CancellaMessaggiToolStripMenuItem.Size = New System.Drawing.Size(UABC_53ABRTM_PV, 19)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Black
        Me.StatusStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StripLabel2, Me.StripLabel3, Me.StripLabel4})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 687)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, UABC_44_ABDI, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1180, UABC_ABR8_TAP)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StripLabel2
        '
        Me.StripLabel2.AutoSize = False
        Me.StripLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.StripLabel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.StripLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StripLabel2.ForeColor = System.Drawing.Color.Lime
        Me.StripLabel2.Image = CType(resources.GetObject("StripLabel2.Image"), System.Drawing.Image)
        Me.StripLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StripLabel2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StripLabel2.ImageTransparentColor = System.Drawing.SystemColors.Control
        Me.StripLabel2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 2)
        Me.StripLabel2.Name = "StripLabel2"
        Me.StripLabel2.Size = New System.Drawing.Size(471, 36)
        Me.StripLabel2.Spring = True
        Me.StripLabel2.Text = "Memorizza i messaggi intercettati"
        '
        'StripLabel3
        '
        Me.StripLabel3.AutoSize = False
        Me.StripLabel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.StripLabel3.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.StripLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StripLabel3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.StripLabel3.Image = CType(resources.GetObject("StripLabel3.Image"), System.Drawing.Image)
        Me.StripLabel3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StripLabel3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StripLabel3.ImageTransparentColor = System.Drawing.SystemColors.Control
        Me.StripLabel3.Margin = New System.Windows.Forms.Padding(3, 3, 0, 2)
        Me.StripLabel3.Name = "StripLabel3"
        Me.StripLabel3.Size = New System.Drawing.Size(471, 36)
        Me.StripLabel3.Spring = True
        Me.StripLabel3.Text = "StripLabel3"
        Me.StripLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StripLabel4
        '
        Me.StripLabel4.AutoSize = False
        Me.StripLabel4.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedInner
        Me.StripLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StripLabel4.ForeColor = System.Drawing.Color.Silver
        Me.StripLabel4.Image = CType(resources.GetObject("StripLabel4.Image"), System.Drawing.Image)
        Me.StripLabel4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StripLabel4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StripLabel4.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StripLabel4.Margin = New System.Windows.Forms.Padding(3, 3, 0, 2)
        Me.StripLabel4.Name = "StripLabel4"
        Me.StripLabel4.Padding = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.StripLabel4.Size = New System.Drawing.Size(210, 36)
        Me.StripLabel4.Text = "txt"
        '
        'logMessaggiBindingSource
        '
        Me.logMessaggiBindingSource.DataMember = "LogMessaggi"
        Me.logMessaggiBindingSource.DataSource = Me.AveBusDataSet
        '
        'AveBusDataSet
        '
        Me.AveBusDataSet.DataSetName = "AveBusDataSet"
        Me.AveBusDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LogMessaggiTableAdapter
        '
        Me.LogMessaggiTableAdapter.ClearBeforeFill = True
        '
        'FunzPannelliBindingSource
        '
        Me.FunzPannelliBindingSource.DataMember = "FunzPannelli"
        Me.FunzPannelliBindingSource.DataSource = Me.AveBusDataSet
        '
        'FunzPannelliTableAdapter
        '
        Me.FunzPannelliTableAdapter.ClearBeforeFill = True
        '
        'ParamPannelliBindingSource
        '
        Me.ParamPannelliBindingSource.DataMember = "ParamPannelli"
        Me.ParamPannelliBindingSource.DataSource = Me.AveBusDataSet
        '
        'ParamPannelliTableAdapter
        '
        Me.ParamPannelliTableAdapter.ClearBeforeFill = True
        '
        'RoutineBindingSource
        '
        Me.RoutineBindingSource.DataMember = "Routine"
        Me.RoutineBindingSource.DataSource = Me.AveBusDataSet
        '
        'RoutineTableAdapter
        '
        Me.RoutineTableAdapter.ClearBeforeFill = True
        '
        'InitConfBindingSource
        '
        Me.InitConfBindingSource.DataMember = "InitConf"
        Me.InitConfBindingSource.DataSource = Me.AveBusDataSet
        '
        'InitConfTableAdapter
        '
        Me.InitConfTableAdapter.ClearBeforeFill = True
        '
        'LinguaMenuBindingSource
        '
        Me.LinguaMenuBindingSource.DataMember = "LinguaMenu"
        Me.LinguaMenuBindingSource.DataSource = Me.AveBusDataSet
        '
        'LinguaMenuTableAdapter
        '
        Me.LinguaMenuTableAdapter.ClearBeforeFill = True
        '
        'SnifferBindingSource
        '
        Me.SnifferBindingSource.DataMember = "Sniffer"
        Me.SnifferBindingSource.DataSource = Me.AveBusDataSet
        '
        'SnifferTableAdapter
        '
        Me.SnifferTableAdapter.ClearBeforeFill = True
        '
        'LogImpiantoBindingSource
        '
        Me.LogImpiantoBindingSource.DataMember = "LogImpianto"
        Me.LogImpiantoBindingSource.DataSource = Me.AveBusDataSet
        '
        'LogImpiantoTableAdapter
        '
        Me.LogImpiantoTableAdapter.ClearBeforeFill = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(1038, 3)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(UABC_53ABRTM_PV, UABC_53ABRTM_PV)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'tmrLabel3
        '
        Me.tmrLabel3.Interval = 1000
        '
        'pbxMinimize
        '
        Me.pbxMinimize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxMinimize.BackColor = System.Drawing.Color.Black
        Me.pbxMinimize.BackgroundImage = CType(resources.GetObject("pbxMinimize.BackgroundImage"), System.Drawing.Image)
        Me.pbxMinimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxMinimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxMinimize.Location = New System.Drawing.Point(1075, 3)
        Me.pbxMinimize.Name = "pbxMinimize"
        Me.pbxMinimize.Size = New System.Drawing.Size(30, 30)
        Me.pbxMinimize.TabIndex = 114
        Me.pbxMinimize.TabStop = False
        '
        'pbxClose
        '
        Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxClose.BackColor = System.Drawing.Color.Black
        Me.pbxClose.BackgroundImage = CType(resources.GetObject("pbxClose.BackgroundImage"), System.Drawing.Image)
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(1145, 3)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(30, 30)
        Me.pbxClose.TabIndex = 113
        Me.pbxClose.TabStop = False
        '
        'pbxMaximize
        '
        Me.pbxMaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxMaximize.BackColor = System.Drawing.Color.Black
        Me.pbxMaximize.BackgroundImage = CType(resources.GetObject("pbxMaximize.BackgroundImage"), System.Drawing.Image)
        Me.pbxMaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxMaximize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxMaximize.Location = New System.Drawing.Point(1110, 3)
        Me.pbxMaximize.Name = "pbxMaximize"
        Me.pbxMaximize.Size = New System.Drawing.Size(30, 30)
        Me.pbxMaximize.TabIndex = 112
        Me.pbxMaximize.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(965, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 36)
        Me.Label1.TabIndex = 121
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(UABC_44xABRTM_PV, UABC_ABRTM_PV)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1143, 2)
        Me.Label2.TabIndex = 123
        '
        'tmrPONG
        '
        Me.tmrPONG.Enabled = True
        Me.tmrPONG.Interval = 10000
        '
        'tmrTCP
        '
        Me.tmrTCP.Enabled = True
        Me.tmrTCP.Interval = 500
        '
        'pb
        '
        Me.pb.BackColor = System.Drawing.Color.Black
        Me.pb.BackgroundImage = CType(resources.GetObject("pb.BackgroundImage"), System.Drawing.Image)
        Me.pb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb.Location = New System.Drawing.Point(2, 2)
        Me.pb.Name = "pb"
        Me.pb.Size = New System.Drawing.Size(36, 36)
        Me.pb.TabIndex = 110
        Me.pb.TabStop = False
        '
        'GestioneLOGMnu
        '
        Me.GestioneLOGMnu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GestioneLOGMnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GestisciLOGmnu, Me.EsportaLOGMnu, Me.ImportaLOGMnu, Me.CancellaLOGMnu, Me.ImportaMessaggiMnu, Me.MessaggiIntercettati, Me.CancellaMessaggiMnu})
        Me.GestioneLOGMnu.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.GestioneLOGMnu.ForeColor = System.Drawing.Color.LimeGreen
        Me.GestioneLOGMnu.Image = CType(resources.GetObject("GestioneLOGMnu.Image"), System.Drawing.Image)
        Me.GestioneLOGMnu.Name = "GestioneLOGMnu"
        Me.GestioneLOGMnu.Size = New System.Drawing.Size(118, 36)
        Me.GestioneLOGMnu.Text = "Database"
        '
        'GestisciLOGmnu
        '
        Me.GestisciLOGmnu.BackColor = System.Drawing.Color.Black
        Me.GestisciLOGmnu.ForeColor = System.Drawing.Color.Yellow
        Me.GestisciLOGmnu.Image = CType(resources.GetObject("GestisciLOGmnu.Image"), System.Drawing.Image)
        Me.GestisciLOGmnu.Name = "GestisciLOGmnu"
        Me.GestisciLOGmnu.Size = New System.Drawing.Size(194, 22)
        Me.GestisciLOGmnu.Text = "Gestisci LOG"
        Me.GestisciLOGmnu.Visible = False
        '
        'EsportaLOGMnu
        '
        Me.EsportaLOGMnu.BackColor = System.Drawing.Color.Black
        Me.EsportaLOGMnu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.EsportaLOGMnu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.EsportaLOGMnu.Image = CType(resources.GetObject("EsportaLOGMnu.Image"), System.Drawing.Image)
        Me.EsportaLOGMnu.Name = "EsportaLOGMnu"
        Me.EsportaLOGMnu.Size = New System.Drawing.Size(194, 22)
        Me.EsportaLOGMnu.Text = "Esporta LOG"
        Me.EsportaLOGMnu.Visible = False
        '
        'ImportaLOGMnu
        '
        Me.ImportaLOGMnu.BackColor = System.Drawing.Color.Black
        Me.ImportaLOGMnu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ImportaLOGMnu.Image = CType(resources.GetObject("ImportaLOGMnu.Image"), System.Drawing.Image)
        Me.ImportaLOGMnu.Name = "ImportaLOGMnu"
        Me.ImportaLOGMnu.Size = New System.Drawing.Size(194, 22)
        Me.ImportaLOGMnu.Text = "Importa LOG"
        Me.ImportaLOGMnu.Visible = False
        '
        'CancellaLOGMnu
        '
        Me.CancellaLOGMnu.BackColor = System.Drawing.Color.Black
        Me.CancellaLOGMnu.ForeColor = System.Drawing.Color.Red
        Me.CancellaLOGMnu.Image = CType(resources.GetObject("CancellaLOGMnu.Image"), System.Drawing.Image)
        Me.CancellaLOGMnu.Name = "CancellaLOGMnu"
        Me.CancellaLOGMnu.Size = New System.Drawing.Size(194, 22)
        Me.CancellaLOGMnu.Text = "Cancella LOG"
        Me.CancellaLOGMnu.Visible = False
        '
        'ImportaMessaggiMnu
        '
        Me.ImportaMessaggiMnu.BackColor = System.Drawing.Color.Black
        Me.ImportaMessaggiMnu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.ImportaMessaggiMnu.Image = CType(resources.GetObject("ImportaMessaggiMnu.Image"), System.Drawing.Image)
        Me.ImportaMessaggiMnu.Name = "ImportaMessaggiMnu"
        Me.ImportaMessaggiMnu.Size = New System.Drawing.Size(194, 22)
        Me.ImportaMessaggiMnu.Text = "Importa Messaggi"
        Me.ImportaMessaggiMnu.Visible = False
        '
        'MessaggiIntercettati
        '
        Me.MessaggiIntercettati.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.MessaggiIntercettati.ForeColor = System.Drawing.Color.LimeGreen
        Me.MessaggiIntercettati.Image = CType(resources.GetObject("MessaggiIntercettati.Image"), System.Drawing.Image)
        Me.MessaggiIntercettati.Name = "MessaggiIntercettati"
        Me.MessaggiIntercettati.Size = New System.Drawing.Size(194, 22)
        Me.MessaggiIntercettati.Text = "Salva Messaggi"
        '
        'CancellaMessaggiMnu
        '
        Me.CancellaMessaggiMnu.BackColor = System.Drawing.Color.Black
        Me.CancellaMessaggiMnu.ForeColor = System.Drawing.Color.Red
        Me.CancellaMessaggiMnu.Image = CType(resources.GetObject("CancellaMessaggiMnu.Image"), System.Drawing.Image)
        Me.CancellaMessaggiMnu.Name = "CancellaMessaggiMnu"
        Me.CancellaMessaggiMnu.Size = New System.Drawing.Size(194, 22)
        Me.CancellaMessaggiMnu.Text = "Cancella Messaggi"
        '
        'FinestreAttiveMnu
        '
        Me.FinestreAttiveMnu.BackColor = System.Drawing.Color.Black
        Me.FinestreAttiveMnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RiposizionaMnu})
        Me.FinestreAttiveMnu.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinestreAttiveMnu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.FinestreAttiveMnu.Image = CType(resources.GetObject("FinestreAttiveMnu.Image"), System.Drawing.Image)
        Me.FinestreAttiveMnu.Name = "FinestreAttiveMnu"
        Me.FinestreAttiveMnu.Size = New System.Drawing.Size(142, 36)
        Me.FinestreAttiveMnu.Text = "Finestre Attive"
        '
        'RiposizionaMnu
        '
        Me.RiposizionaMnu.BackColor = System.Drawing.Color.Black
        Me.RiposizionaMnu.ForeColor = System.Drawing.Color.Orange
        Me.RiposizionaMnu.Image = CType(resources.GetObject("RiposizionaMnu.Image"), System.Drawing.Image)
        Me.RiposizionaMnu.Name = "RiposizionaMnu"
        Me.RiposizionaMnu.Size = New System.Drawing.Size(142, 22)
        Me.RiposizionaMnu.Text = "Riposiziona"
        '
        'SceltaLinguaMnu
        '
        Me.SceltaLinguaMnu.BackColor = System.Drawing.Color.Black
        Me.SceltaLinguaMnu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SceltaLinguaMnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItaMnu, Me.EngMnu, Me.TerzaLinguaMnu, Me.QuartaLinguaMnu, Me.QuintaLinguaMnu})
        Me.SceltaLinguaMnu.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SceltaLinguaMnu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.SceltaLinguaMnu.Image = CType(resources.GetObject("SceltaLinguaMnu.Image"), System.Drawing.Image)
        Me.SceltaLinguaMnu.Name = "SceltaLinguaMnu"
        Me.SceltaLinguaMnu.Size = New System.Drawing.Size(136, 36)
        Me.SceltaLinguaMnu.Text = "Scelta Lingua"
        '
        'ItaMnu
        '
        Me.ItaMnu.BackColor = System.Drawing.Color.Black
        Me.ItaMnu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ItaMnu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.ItaMnu.Name = "ItaMnu"
        Me.ItaMnu.Size = New System.Drawing.Size(128, 22)
        Me.ItaMnu.Text = "Lingua 1"
        '
        'EngMnu
        '
        Me.EngMnu.BackColor = System.Drawing.Color.Black
        Me.EngMnu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.EngMnu.Name = "EngMnu"
        Me.EngMnu.Size = New System.Drawing.Size(128, 22)
        Me.EngMnu.Text = "Lingua 2"
        '
        'TerzaLinguaMnu
        '
        Me.TerzaLinguaMnu.BackColor = System.Drawing.Color.Black
        Me.TerzaLinguaMnu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.TerzaLinguaMnu.Name = "TerzaLinguaMnu"
        Me.TerzaLinguaMnu.Size = New System.Drawing.Size(128, 22)
        Me.TerzaLinguaMnu.Text = "Lingua 3"
        '
        'QuartaLinguaMnu
        '
        Me.QuartaLinguaMnu.BackColor = System.Drawing.Color.Black
        Me.QuartaLinguaMnu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.QuartaLinguaMnu.Name = "QuartaLinguaMnu"
        Me.QuartaLinguaMnu.Size = New System.Drawing.Size(128, 22)
        Me.QuartaLinguaMnu.Text = "Lingua 4"
        '
        'QuintaLinguaMnu
        '
        Me.QuintaLinguaMnu.BackColor = System.Drawing.Color.Black
        Me.QuintaLinguaMnu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.QuintaLinguaMnu.Name = "QuintaLinguaMnu"
        Me.QuintaLinguaMnu.Size = New System.Drawing.Size(128, 22)
        Me.QuintaLinguaMnu.Text = "Lingua 5"
        '
        'RapportiMnu
        '
        Me.RapportiMnu.BackColor = System.Drawing.Color.Black
        Me.RapportiMnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DispositiviProgrammatiMnu, Me.MessaggiIntercettatiMnu, Me.RiassuntivoImpiantoMnu})
        Me.RapportiMnu.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RapportiMnu.ForeColor = System.Drawing.Color.LimeGreen
        Me.RapportiMnu.Image = CType(resources.GetObject("RapportiMnu.Image"), System.Drawing.Image)
        Me.RapportiMnu.Name = "RapportiMnu"
        Me.RapportiMnu.Size = New System.Drawing.Size(108, 36)
        Me.RapportiMnu.Text = "Rapporti"
        Me.RapportiMnu.Visible = False
        '
        'DispositiviProgrammatiMnu
        '
        Me.DispositiviProgrammatiMnu.BackColor = System.Drawing.Color.Black
        Me.DispositiviProgrammatiMnu.ForeColor = System.Drawing.Color.LimeGreen
        Me.DispositiviProgrammatiMnu.Image = CType(resources.GetObject("DispositiviProgrammatiMnu.Image"), System.Drawing.Image)
        Me.DispositiviProgrammatiMnu.Name = "DispositiviProgrammatiMnu"
        Me.DispositiviProgrammatiMnu.Size = New System.Drawing.Size(218, 22)
        Me.DispositiviProgrammatiMnu.Text = "Dispositivi programmati"
        '
        'MessaggiIntercettatiMnu
        '
        Me.MessaggiIntercettatiMnu.BackColor = System.Drawing.Color.Black
        Me.MessaggiIntercettatiMnu.ForeColor = System.Drawing.Color.LimeGreen
        Me.MessaggiIntercettatiMnu.Image = CType(resources.GetObject("MessaggiIntercettatiMnu.Image"), System.Drawing.Image)
        Me.MessaggiIntercettatiMnu.Name = "MessaggiIntercettatiMnu"
        Me.MessaggiIntercettatiMnu.Size = New System.Drawing.Size(218, 22)
        Me.MessaggiIntercettatiMnu.Text = "Messaggi intercettati"
        '
        'RiassuntivoImpiantoMnu
        '
        Me.RiassuntivoImpiantoMnu.BackColor = System.Drawing.Color.Black
        Me.RiassuntivoImpiantoMnu.ForeColor = System.Drawing.Color.LimeGreen
        Me.RiassuntivoImpiantoMnu.Image = CType(resources.GetObject("RiassuntivoImpiantoMnu.Image"), System.Drawing.Image)
        Me.RiassuntivoImpiantoMnu.Name = "RiassuntivoImpiantoMnu"
        Me.RiassuntivoImpiantoMnu.Size = New System.Drawing.Size(218, 22)
        Me.RiassuntivoImpiantoMnu.Text = "Riassuntivo Impianto"
        '
        'FunzioniAvanzateToolStripMenuItem
        '
        Me.FunzioniAvanzateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FrameCircolantiMnu, Me.CompositoreFrameMnu, Me.SequenziatoreFrameMnu, Me.VerificaAttuatoriMnu, Me.GestioneAlberghieraToolStripMenuItem, Me.Art53ABECOMnu, Me.Art53ABAN02Mnu, Me.Art44xABIRMnu, Me.Art53ABLIGHTMnu, Me.GestioneGruppi53ABDIMToolStripMenuItem, Me.ListaImpiantoMnu, Me.IotMeshConfiguratorToolStripMenuItem, Me.ProgrammazioneSemplificataToolStripMenuItem, Me.AveToolStripMenuItem, Me.ConsoleToolStripMenuItem})
        Me.FunzioniAvanzateToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 10.2!)
        Me.FunzioniAvanzateToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.FunzioniAvanzateToolStripMenuItem.Image = CType(resources.GetObject("FunzioniAvanzateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FunzioniAvanzateToolStripMenuItem.Name = "FunzioniAvanzateToolStripMenuItem"
        Me.FunzioniAvanzateToolStripMenuItem.Size = New System.Drawing.Size(165, 36)
        Me.FunzioniAvanzateToolStripMenuItem.Text = "Funzioni Avanzate"
        '
        'FrameCircolantiMnu
        '
        Me.FrameCircolantiMnu.BackColor = System.Drawing.Color.Black
        Me.FrameCircolantiMnu.ForeColor = System.Drawing.Color.Red
        Me.FrameCircolantiMnu.Image = CType(resources.GetObject("FrameCircolantiMnu.Image"), System.Drawing.Image)
        Me.FrameCircolantiMnu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FrameCircolantiMnu.Name = "FrameCircolantiMnu"
        Me.FrameCircolantiMnu.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.FrameCircolantiMnu.Text = "Frame circolanti su bus"
        '
        'CompositoreFrameMnu
        '
        Me.CompositoreFrameMnu.BackColor = System.Drawing.Color.Black
        Me.CompositoreFrameMnu.ForeColor = System.Drawing.Color.Red
        Me.CompositoreFrameMnu.Image = CType(resources.GetObject("CompositoreFrameMnu.Image"), System.Drawing.Image)
        Me.CompositoreFrameMnu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CompositoreFrameMnu.Name = "CompositoreFrameMnu"
        Me.CompositoreFrameMnu.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.CompositoreFrameMnu.Text = "Compositore frame"
        '
        'SequenziatoreFrameMnu
        '
        Me.SequenziatoreFrameMnu.BackColor = System.Drawing.Color.Black
        Me.SequenziatoreFrameMnu.ForeColor = System.Drawing.Color.Red
        Me.SequenziatoreFrameMnu.Image = CType(resources.GetObject("SequenziatoreFrameMnu.Image"), System.Drawing.Image)
        Me.SequenziatoreFrameMnu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SequenziatoreFrameMnu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SequenziatoreFrameMnu.Name = "SequenziatoreFrameMnu"
        Me.SequenziatoreFrameMnu.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.SequenziatoreFrameMnu.Text = "Sequenziatore frame"
        '
        'VerificaAttuatoriMnu
        '
        Me.VerificaAttuatoriMnu.BackColor = System.Drawing.Color.Black
        Me.VerificaAttuatoriMnu.ForeColor = System.Drawing.Color.Lime
        Me.VerificaAttuatoriMnu.Image = CType(resources.GetObject("VerificaAttuatoriMnu.Image"), System.Drawing.Image)
        Me.VerificaAttuatoriMnu.Name = "VerificaAttuatoriMnu"
        Me.VerificaAttuatoriMnu.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.VerificaAttuatoriMnu.Text = "Verifica attuatori AVEBus"
        '
        'GestioneAlberghieraToolStripMenuItem
        '
        Me.GestioneAlberghieraToolStripMenuItem.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GestioneAlberghieraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GestioneCartaToolStripMenuItem, Me.CardWizardToolStripMenuItem})
        Me.GestioneAlberghieraToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.GestioneAlberghieraToolStripMenuItem.Image = My.Resources.Resources.CardInspectorY
        Me.GestioneAlberghieraToolStripMenuItem.Name = "GestioneAlberghieraToolStripMenuItem"
        Me.GestioneAlberghieraToolStripMenuItem.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.GestioneAlberghieraToolStripMenuItem.Text = "Gestione Alberghiera"
        '
        'GestioneCartaToolStripMenuItem
        '
        Me.GestioneCartaToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.GestioneCartaToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.GestioneCartaToolStripMenuItem.Name = "GestioneCartaToolStripMenuItem"
        Me.GestioneCartaToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.GestioneCartaToolStripMenuItem.Text = "Gestione Carta"
        '
        'CardWizardToolStripMenuItem
        '
        Me.CardWizardToolStripMenuItem.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CardWizardToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.CardWizardToolStripMenuItem.Name = "CardWizardToolStripMenuItem"
        Me.CardWizardToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.CardWizardToolStripMenuItem.Text = "Card Wizard"
        '
        'Art53ABECOMnu
        '
        Me.Art53ABECOMnu.BackColor = System.Drawing.Color.Black
        Me.Art53ABECOMnu.ForeColor = System.Drawing.Color.Yellow
        Me.Art53ABECOMnu.Image = CType(resources.GetObject("Art53ABECOMnu.Image"), System.Drawing.Image)
        Me.Art53ABECOMnu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Art53ABECOMnu.Name = "Art53ABECOMnu"
        Me.Art53ABECOMnu.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.Art53ABECOMnu.Text = "Ecomomizzatore 53AB-ECO"
        '
        'Art53ABAN02Mnu
        '
        Me.Art53ABAN02Mnu.BackColor = System.Drawing.Color.Black
        Me.Art53ABAN02Mnu.ForeColor = System.Drawing.Color.Yellow
        Me.Art53ABAN02Mnu.Image = CType(resources.GetObject("Art53ABAN02Mnu.Image"), System.Drawing.Image)
        Me.Art53ABAN02Mnu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Art53ABAN02Mnu.Name = "Art53ABAN02Mnu"
        Me.Art53ABAN02Mnu.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.Art53ABAN02Mnu.Text = "Interfaccia analogica 53ABAN02"
        '
        'Art44xABIRMnu
        '
        Me.Art44xABIRMnu.BackColor = System.Drawing.Color.Black
        Me.Art44xABIRMnu.ForeColor = System.Drawing.Color.Yellow
        Me.Art44xABIRMnu.Image = CType(resources.GetObject("Art44xABIRMnu.Image"), System.Drawing.Image)
        Me.Art44xABIRMnu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Art44xABIRMnu.Name = "Art44xABIRMnu"
        Me.Art44xABIRMnu.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.Art44xABIRMnu.Text = "Ricevitore infrarosso 44xAB-IR"
        '
        'Art53ABLIGHTMnu
        '
        Me.Art53ABLIGHTMnu.BackColor = System.Drawing.Color.Black
        Me.Art53ABLIGHTMnu.ForeColor = System.Drawing.Color.Yellow
        Me.Art53ABLIGHTMnu.Image = CType(resources.GetObject("Art53ABLIGHTMnu.Image"), System.Drawing.Image)
        Me.Art53ABLIGHTMnu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Art53ABLIGHTMnu.Name = "Art53ABLIGHTMnu"
        Me.Art53ABLIGHTMnu.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.Art53ABLIGHTMnu.Text = "Interfaccia illuminazione 53AB-LIGHT"
        '
        'GestioneGruppi53ABDIMToolStripMenuItem
        '
        Me.GestioneGruppi53ABDIMToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.GestioneGruppi53ABDIMToolStripMenuItem.ForeColor = System.Drawing.Color.Yellow
        Me.GestioneGruppi53ABDIMToolStripMenuItem.Image = CType(resources.GetObject("GestioneGruppi53ABDIMToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GestioneGruppi53ABDIMToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.GestioneGruppi53ABDIMToolStripMenuItem.Name = "GestioneGruppi53ABDIMToolStripMenuItem"
        Me.GestioneGruppi53ABDIMToolStripMenuItem.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.GestioneGruppi53ABDIMToolStripMenuItem.Text = "Gestione gruppi 53AB-DIM"
        '
        'ListaImpiantoMnu
        '
        Me.ListaImpiantoMnu.BackColor = System.Drawing.Color.Black
        Me.ListaImpiantoMnu.ForeColor = System.Drawing.Color.Aqua
        Me.ListaImpiantoMnu.Image = CType(resources.GetObject("ListaImpiantoMnu.Image"), System.Drawing.Image)
        Me.ListaImpiantoMnu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ListaImpiantoMnu.Name = "ListaImpiantoMnu"
        Me.ListaImpiantoMnu.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.ListaImpiantoMnu.Text = "Recupera configurazione impianto"
        '
        'IotMeshConfiguratorToolStripMenuItem
        '
        Me.IotMeshConfiguratorToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.IotMeshConfiguratorToolStripMenuItem.ForeColor = System.Drawing.Color.Fuchsia
        Me.IotMeshConfiguratorToolStripMenuItem.Image = My.Resources.Resources.iot
        Me.IotMeshConfiguratorToolStripMenuItem.Name = "IotMeshConfiguratorToolStripMenuItem"
        Me.IotMeshConfiguratorToolStripMenuItem.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.IotMeshConfiguratorToolStripMenuItem.Text = "Iot Devices Manager"
        Me.IotMeshConfiguratorToolStripMenuItem.Visible = False
        '
        'ProgrammazioneSemplificataToolStripMenuItem
        '
        Me.ProgrammazioneSemplificataToolStripMenuItem.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ProgrammazioneSemplificataToolStripMenuItem.ForeColor = System.Drawing.Color.Orange
        Me.ProgrammazioneSemplificataToolStripMenuItem.Image = CType(resources.GetObject("ProgrammazioneSemplificataToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ProgrammazioneSemplificataToolStripMenuItem.Name = "ProgrammazioneSemplificataToolStripMenuItem"
        Me.ProgrammazioneSemplificataToolStripMenuItem.Size = New System.Drawing.Size(325, UABC_44074W)
        '
        'AveToolStripMenuItem
        '
        Me.AveToolStripMenuItem.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.AveToolStripMenuItem.ForeColor = System.Drawing.Color.DarkOrange
        Me.AveToolStripMenuItem.Image = My.Resources.Resources.wMaximize
        Me.AveToolStripMenuItem.Name = "AveToolStripMenuItem"
        Me.AveToolStripMenuItem.Size = New System.Drawing.Size(325, UABC_44074W)
        '
        'ConsoleToolStripMenuItem
        '
        Me.ConsoleToolStripMenuItem.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ConsoleToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ConsoleToolStripMenuItem.Image = My.Resources.Resources.Console1
        Me.ConsoleToolStripMenuItem.Name = "ConsoleToolStripMenuItem"
        Me.ConsoleToolStripMenuItem.Size = New System.Drawing.Size(325, UABC_44074W)
        Me.ConsoleToolStripMenuItem.Text = "AVE Console"
        '
        'AiutoMnu
        '
        Me.AiutoMnu.BackColor = System.Drawing.Color.Black
        Me.AiutoMnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InformazioniMnu, Me.HelpInLineaMnu})
        Me.AiutoMnu.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AiutoMnu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AiutoMnu.Image = CType(resources.GetObject("AiutoMnu.Image"), System.Drawing.Image)
        Me.AiutoMnu.Name = "AiutoMnu"
        Me.AiutoMnu.Size = New System.Drawing.Size(87, 36)
        Me.AiutoMnu.Text = "Aiuto"
        '
        'InformazioniMnu
        '
        Me.InformazioniMnu.BackColor = System.Drawing.Color.Black
        Me.InformazioniMnu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.InformazioniMnu.Image = CType(resources.GetObject("InformazioniMnu.Image"), System.Drawing.Image)
        Me.InformazioniMnu.Name = "InformazioniMnu"
        Me.InformazioniMnu.Size = New System.Drawing.Size(162, 22)
        Me.InformazioniMnu.Text = "Informazioni..."
        '
        'HelpInLineaMnu
        '
        Me.HelpInLineaMnu.BackColor = System.Drawing.Color.Black
        Me.HelpInLineaMnu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.HelpInLineaMnu.Image = CType(resources.GetObject("HelpInLineaMnu.Image"), System.Drawing.Image)
        Me.HelpInLineaMnu.Name = "HelpInLineaMnu"
        Me.HelpInLineaMnu.Size = New System.Drawing.Size(162, 22)
        Me.HelpInLineaMnu.Text = "Help in linea"
        '
        'Mnu
        '
        Me.Mnu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Mnu.AutoSize = False
        Me.Mnu.BackColor = System.Drawing.Color.Black
        Me.Mnu.Dock = System.Windows.Forms.DockStyle.None
        Me.Mnu.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mnu.ImageScalingSize = New System.Drawing.Size(36, 36)
        Me.Mnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GestioneLOGMnu, Me.FinestreAttiveMnu, Me.SceltaLinguaMnu, Me.FunzioniAvanzateToolStripMenuItem, Me.RapportiMnu, Me.AiutoMnu, Me.tbxSearchDevice, Me.tsrCercaDispositivi, Me.AveToolsToolStripMenuItem})
        Me.Mnu.Location = New System.Drawing.Point(2, 37)
        Me.Mnu.MdiWindowListItem = Me.FinestreAttiveMnu
        Me.Mnu.Name = "Mnu"
        Me.Mnu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Mnu.Size = New System.Drawing.Size(1176, UABC_ABR8_LUCI)
        Me.Mnu.TabIndex = 1
        Me.Mnu.Text = "MenuStrip1"
        '
        'tbxSearchDevice
        '
        Me.tbxSearchDevice.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.tbxSearchDevice.Name = "tbxSearchDevice"
        Me.tbxSearchDevice.Size = New System.Drawing.Size(100, 36)
        '
        'tsrCercaDispositivi
        '
        Me.tsrCercaDispositivi.BackColor = System.Drawing.Color.Black
        Me.tsrCercaDispositivi.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsrCercaDispositivi.ForeColor = System.Drawing.Color.Yellow
        Me.tsrCercaDispositivi.Image = CType(resources.GetObject("tsrCercaDispositivi.Image"), System.Drawing.Image)
        Me.tsrCercaDispositivi.Name = "tsrCercaDispositivi"
        Me.tsrCercaDispositivi.Size = New System.Drawing.Size(158, 36)
        Me.tsrCercaDispositivi.Text = "Cerca dispositivo"
        '
        'AveToolsToolStripMenuItem
        '
        Me.AveToolsToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.AveToolsToolStripMenuItem.Name = "AveToolsToolStripMenuItem"
        Me.AveToolsToolStripMenuItem.Size = New System.Drawing.Size(78, 36)
        Me.AveToolsToolStripMenuItem.Text = "AveTools"
        Me.AveToolsToolStripMenuItem.Visible = False
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Red
        Me.lblTitle.Location = New System.Drawing.Point(2, 2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(1077, UABC_ABRTM_PV)
        Me.lblTitle.TabIndex = 111
        Me.lblTitle.Text = "VALRITO-BRALANOR: Main title - ver.1.0.0"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTitle.UseCompatibleTextRendering = True
        '
        'MsgBox1
        '
        Me.MsgBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MsgBox1.BackColor = System.Drawing.Color.Red
        Me.MsgBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MsgBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MsgBox1.ForeColor = System.Drawing.Color.Transparent
        Me.MsgBox1.Location = New System.Drawing.Point(631, 506)
        Me.MsgBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.MsgBox1.Name = "MsgBox1"
        Me.MsgBox1.Size = New System.Drawing.Size(548, 181)
        Me.MsgBox1.TabIndex = 24
        Me.MsgBox1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label3.Location = New System.Drawing.Point(1048, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 15)
        Me.Label3.TabIndex = 125
        '
        'frmMainMDI
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1180, 728)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pb)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.MsgBox1)
        Me.Controls.Add(Me.pbxMinimize)
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.pbxMaximize)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Mnu)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Yellow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(1180, 720)
        Me.MainMenuStrip = Me.Mnu
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1180, 728)
        Me.Name = "frmMainMDI"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.logMessaggiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AveBusDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunzPannelliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParamPannelliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoutineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitConfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinguaMenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LinguaMenuBindingSource.Sort = "ID ASC"
        CType(Me.SnifferBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogImpiantoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Mnu.ResumeLayout(False)
        Me.Mnu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
