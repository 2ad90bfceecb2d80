Partial Class frmABLIGHT
    Inherits System.Windows.Forms.Form

    'Il Designer di Windows Form richiede la seguente procedura
    'Può essere modificata in Designer di Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmABLIGHT))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnCloseW = New System.Windows.Forms.Button()
        Me.btnInit = New System.Windows.Forms.Button()
        Me.btnStatus = New System.Windows.Forms.Button()
        Me.btnCommand = New System.Windows.Forms.Button()
        Me.lblConfigured = New System.Windows.Forms.Label()
        Me.tmrWait = New System.Windows.Forms.Timer(Me.components)
        Me.cmsGroups = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tstbADD = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmGrp01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp05 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp06 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp07 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp08 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp09 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGrp16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.cmbList = New System.Windows.Forms.ComboBox()
        Me.pbxWait = New System.Windows.Forms.PictureBox()
        Me.addH = New System.Windows.Forms.NumericUpDown()
        Me.addL = New System.Windows.Forms.NumericUpDown()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.tmrCycle = New System.Windows.Forms.Timer(Me.components)
        Me.lstGroups = New System.Windows.Forms.ListBox()
        Me.btnGroup = New System.Windows.Forms.Button()
        Me.btnScenes = New System.Windows.Forms.Button()
        Me.btnAddChange = New System.Windows.Forms.Button()
        Me.pnlAddChange = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnExec = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblCurrAdd = New System.Windows.Forms.Label()
        Me.lblCurrAddTitle = New System.Windows.Forms.Label()
        Me.lblAddChangeTitle = New System.Windows.Forms.Label()
        Me.lblNewAddTitle = New System.Windows.Forms.Label()
        Me.numDALIaddL = New System.Windows.Forms.NumericUpDown()
        Me.numDALIaddH = New System.Windows.Forms.NumericUpDown()
        Me.btnPannelWait = New System.Windows.Forms.Button()
        Me.lblAnswer = New System.Windows.Forms.Label()
        Me.pnlWarning = New System.Windows.Forms.Panel()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.pnlMsgbox = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnProceed = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblTitleMsgbox = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTextMsgbox = New System.Windows.Forms.Label()
        Me.lblGrp = New System.Windows.Forms.Label()
        Me.grpH = New System.Windows.Forms.NumericUpDown()
        Me.btnDimmerRGBWConf = New System.Windows.Forms.Button()
        Me.btnGroupFadeRateConf = New System.Windows.Forms.Button()
        Me.ABLIGHT_cmbDevicesList = New System.Windows.Forms.ComboBox()
        Me.lstConf = New System.Windows.Forms.ListBox()
        Me.btnDimmerConf = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelWait = New System.Windows.Forms.Panel()
        Me.lblPrgsSatusPerc = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.lblOp = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblOpWait = New System.Windows.Forms.Label()
        Me.lblResult = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmsGroups.SuspendLayout()
        CType(Me.pbxWait, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAddChange.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDALIaddL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDALIaddH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlWarning.SuspendLayout()
        Me.pnlMsgbox.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelWait.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.Color.Blue
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblTitle.Location = New System.Drawing.Point(8, 691)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(1099, 35)
        Me.lblTitle.TabIndex = 30
        Me.lblTitle.Text = "53AB-LIGHT - Finestra di configurazione e controllo"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCloseW
        '
        Me.btnCloseW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseW.BackColor = System.Drawing.Color.Black
        Me.btnCloseW.BackgroundImage = CType(resources.GetObject("btnCloseW.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCloseW.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseW.FlatAppearance.BorderSize = 0
        Me.btnCloseW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCloseW.Location = New System.Drawing.Point(1114, 684)
        Me.btnCloseW.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseW.Name = "btnCloseW"
        Me.btnCloseW.Size = New System.Drawing.Size(48, 48)
        Me.btnCloseW.TabIndex = 29
        Me.btnCloseW.UseVisualStyleBackColor = False
        '
        'btnInit
        '
        Me.btnInit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInit.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnInit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInit.ForeColor = System.Drawing.Color.Red
        Me.btnInit.Image = CType(resources.GetObject("btnInit.Image"), System.Drawing.Image)
        Me.btnInit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnInit.Location = New System.Drawing.Point(760, 617)
        Me.btnInit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnInit.Name = "btnInit"
        Me.btnInit.Size = New System.Drawing.Size(402, 70)
        Me.btnInit.TabIndex = 31
        Me.btnInit.Text = "Inizializza bus DALI"
        Me.btnInit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnInit.UseVisualStyleBackColor = False
        '
        'btnStatus
        '
        Me.btnStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStatus.ForeColor = System.Drawing.Color.Lime
        Me.btnStatus.Image = CType(resources.GetObject("btnStatus.Image"), System.Drawing.Image)
        Me.btnStatus.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnStatus.Location = New System.Drawing.Point(3, 618)
        Me.btnStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.btnStatus.Name = "btnStatus"
        Me.btnStatus.Size = New System.Drawing.Size(205, 70)
        Me.btnStatus.TabIndex = 32
        Me.btnStatus.Text = "Stato bus DALI "
        Me.btnStatus.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnStatus.UseVisualStyleBackColor = False
        '
        'btnCommand
        '
        Me.btnCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnCommand.Enabled = False
        Me.btnCommand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCommand.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCommand.Image = CType(resources.GetObject("btnCommand.Image"), System.Drawing.Image)
        Me.btnCommand.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCommand.Location = New System.Drawing.Point(3, 104)
        Me.btnCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCommand.Name = "btnCommand"
        Me.btnCommand.Size = New System.Drawing.Size(205, 70)
        Me.btnCommand.TabIndex = 33
        Me.btnCommand.Text = "Verifica attuatore DALI"
        Me.btnCommand.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCommand.UseVisualStyleBackColor = False
        '
        'lblConfigured
        '
        Me.lblConfigured.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfigured.ForeColor = System.Drawing.Color.Lime
        Me.lblConfigured.Location = New System.Drawing.Point(212, 4)
        Me.lblConfigured.Name = "lblConfigured"
        Me.lblConfigured.Size = New System.Drawing.Size(950, 25)
        Me.lblConfigured.TabIndex = 36
        Me.lblConfigured.Text = "Configured and detected DALI devices"
        Me.lblConfigured.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tmrWait
        '
        '
        'cmsGroups
        '
        Me.cmsGroups.BackColor = System.Drawing.Color.Black
        Me.cmsGroups.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmsGroups.ForeColor = System.Drawing.Color.Red
        Me.cmsGroups.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmsGroups.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tstbADD, Me.ToolStripSeparator1, Me.tsmGrp01, Me.tsmGrp02, Me.tsmGrp03, Me.tsmGrp04, Me.tsmGrp05, Me.tsmGrp06, Me.tsmGrp07, Me.tsmGrp08, Me.tsmGrp09, Me.tsmGrp10, Me.tsmGrp11, Me.tsmGrp12, Me.tsmGrp13, Me.tsmGrp14, Me.tsmGrp15, Me.tsmGrp16})
        Me.cmsGroups.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.cmsGroups.MinimumSize = New System.Drawing.Size(200, 400)
        Me.cmsGroups.Name = "cmsGroups"
        Me.cmsGroups.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.cmsGroups.ShowCheckMargin = True
        Me.cmsGroups.ShowImageMargin = False
        Me.cmsGroups.Size = New System.Drawing.Size(241, 455)
        Me.cmsGroups.Text = "DALI Groups"
        '
        'tstbADD
        '
        Me.tstbADD.AutoSize = False
        Me.tstbADD.BackColor = System.Drawing.Color.Black
        Me.tstbADD.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tstbADD.ForeColor = System.Drawing.Color.Red
        Me.tstbADD.Name = "tstbADD"
        Me.tstbADD.ReadOnly = True
        Me.tstbADD.Size = New System.Drawing.Size(180, 27)
        Me.tstbADD.Text = "DALI Indirizzo 00"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(237, 6)
        '
        'tsmGrp01
        '
        Me.tsmGrp01.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "0)"
        Me.tsmGrp01.AccessibleName = ""
        Me.tsmGrp01.BackColor = System.Drawing.Color.Black
        Me.tsmGrp01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp01.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp01.Name = "tsmGrp01"
        Me.tsmGrp01.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp01.Text = "Gruppo 1"
        '
        'tsmGrp02
        '
        Me.tsmGrp02.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "1)"
        Me.tsmGrp02.AccessibleName = ""
        Me.tsmGrp02.Checked = True
        Me.tsmGrp02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmGrp02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp02.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp02.Name = "tsmGrp02"
        Me.tsmGrp02.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp02.Text = "Gruppo 2"
        Me.tsmGrp02.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'tsmGrp03
        '
        Me.tsmGrp03.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "2)"
        Me.tsmGrp03.AccessibleName = ""
        Me.tsmGrp03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp03.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp03.Name = "tsmGrp03"
        Me.tsmGrp03.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp03.Text = "Gruppo 3"
        '
        'tsmGrp04
        '
        Me.tsmGrp04.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "3)"
        Me.tsmGrp04.AccessibleName = ""
        Me.tsmGrp04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp04.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp04.Name = "tsmGrp04"
        Me.tsmGrp04.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp04.Text = "Gruppo 4"
        '
        'tsmGrp05
        '
        Me.tsmGrp05.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "4)"
        Me.tsmGrp05.AccessibleName = ""
        Me.tsmGrp05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp05.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp05.Name = "tsmGrp05"
        Me.tsmGrp05.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp05.Text = "Gruppo 5"
        '
        'tsmGrp06
        '
        Me.tsmGrp06.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "5)"
        Me.tsmGrp06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp06.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp06.Name = "tsmGrp06"
        Me.tsmGrp06.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp06.Text = "Gruppo 6"
        '
        'tsmGrp07
        '
        Me.tsmGrp07.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "6)"
        Me.tsmGrp07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp07.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp07.Name = "tsmGrp07"
        Me.tsmGrp07.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp07.Text = "Gruppo 7"
        '
        'tsmGrp08
        '
        Me.tsmGrp08.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "7)"
        Me.tsmGrp08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp08.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp08.Name = "tsmGrp08"
        Me.tsmGrp08.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp08.Text = "Gruppo 8"
        '
        'tsmGrp09
        '
        Me.tsmGrp09.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "8)"
        Me.tsmGrp09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp09.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp09.Name = "tsmGrp09"
        Me.tsmGrp09.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp09.Text = "Gruppo 9"
        '
        'tsmGrp10
        '
        Me.tsmGrp10.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "9)"
        Me.tsmGrp10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp10.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp10.Name = "tsmGrp10"
        Me.tsmGrp10.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp10.Text = "Gruppo 10"
        '
        'tsmGrp11
        '
        Me.tsmGrp11.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "A)"
        Me.tsmGrp11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp11.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp11.Name = "tsmGrp11"
        Me.tsmGrp11.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp11.Text = "Gruppo 11"
        '
        'tsmGrp12
        '
        Me.tsmGrp12.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "B)"
        Me.tsmGrp12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp12.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp12.Name = "tsmGrp12"
        Me.tsmGrp12.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp12.Text = "Gruppo 12"
        '
        'tsmGrp13
        '
        Me.tsmGrp13.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "C)"
        Me.tsmGrp13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp13.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp13.Name = "tsmGrp13"
        Me.tsmGrp13.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp13.Text = "Gruppo 13"
        '
        'tsmGrp14
        '
        Me.tsmGrp14.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "D)"
        Me.tsmGrp14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp14.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp14.Name = "tsmGrp14"
        Me.tsmGrp14.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp14.Text = "Gruppo 14"
        '
        'tsmGrp15
        '
        Me.tsmGrp15.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "E)"
        Me.tsmGrp15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp15.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp15.Name = "tsmGrp15"
        Me.tsmGrp15.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp15.Text = "Gruppo 15"
        '
        'tsmGrp16
        '
        Me.tsmGrp16.AccessibleDescription = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "F)"
        Me.tsmGrp16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tsmGrp16.ForeColor = System.Drawing.Color.Lime
        Me.tsmGrp16.Name = "tsmGrp16"
        Me.tsmGrp16.Size = New System.Drawing.Size(240, 26)
        Me.tsmGrp16.Text = "Gruppo 16"
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnClear.Image = CType(resources.GetObject("btnClear.Image"), System.Drawing.Image)
        Me.btnClear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClear.Location = New System.Drawing.Point(3, 32)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(205, 70)
        Me.btnClear.TabIndex = 40
        Me.btnClear.Text = "Svuota lista risultati"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'cmbList
        '
        Me.cmbList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbList.BackColor = System.Drawing.Color.Black
        Me.cmbList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmbList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbList.ForeColor = System.Drawing.Color.Red
        Me.cmbList.FormattingEnabled = True
        Me.cmbList.Items.AddRange(New Object() {"Simple device search", "Advanced device search", "Search and assign devices", "Search and assign (Randomize)", "Add new devices (Randomize)"})
        Me.cmbList.Location = New System.Drawing.Point(212, 658)
        Me.cmbList.Name = "cmbList"
        Me.cmbList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbList.Size = New System.Drawing.Size(380, 32)
        Me.cmbList.TabIndex = 41
        '
        'pbxWait
        '
        Me.pbxWait.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.pbxWait.BackgroundImage = CType(resources.GetObject("pbxWait.BackgroundImage"), System.Drawing.Image)
        Me.pbxWait.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbxWait.Location = New System.Drawing.Point(458, 174)
        Me.pbxWait.Name = "pbxWait"
        Me.pbxWait.Size = New System.Drawing.Size(168, 168)
        Me.pbxWait.TabIndex = 42
        Me.pbxWait.TabStop = False
        Me.pbxWait.Visible = False
        '
        'addH
        '
        Me.addH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addH.BackColor = System.Drawing.Color.Black
        Me.addH.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addH.ForeColor = System.Drawing.Color.Yellow
        Me.addH.Hexadecimal = True
        Me.addH.Location = New System.Drawing.Point(1075, 504)
        Me.addH.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addH.Name = "addH"
        Me.addH.Size = New System.Drawing.Size(41, 35)
        Me.addH.TabIndex = 43
        Me.addH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'addL
        '
        Me.addL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addL.BackColor = System.Drawing.Color.Black
        Me.addL.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addL.ForeColor = System.Drawing.Color.Yellow
        Me.addL.Hexadecimal = True
        Me.addL.Location = New System.Drawing.Point(1122, 504)
        Me.addL.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addL.Name = "addL"
        Me.addL.Size = New System.Drawing.Size(41, 35)
        Me.addL.TabIndex = 44
        Me.addL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.addL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblAdd
        '
        Me.lblAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAdd.BackColor = System.Drawing.Color.Black
        Me.lblAdd.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAdd.Location = New System.Drawing.Point(939, 505)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(136, 26)
        Me.lblAdd.TabIndex = 45
        Me.lblAdd.Text = "Indirizzo"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tmrCycle
        '
        Me.tmrCycle.Interval = 800
        '
        'lstGroups
        '
        Me.lstGroups.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstGroups.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lstGroups.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGroups.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lstGroups.FormattingEnabled = True
        Me.lstGroups.ItemHeight = 17
        Me.lstGroups.Location = New System.Drawing.Point(859, 32)
        Me.lstGroups.Name = "lstGroups"
        Me.lstGroups.Size = New System.Drawing.Size(304, 412)
        Me.lstGroups.TabIndex = 46
        '
        'btnGroup
        '
        Me.btnGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnGroup.Enabled = False
        Me.btnGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup.ForeColor = System.Drawing.Color.Magenta
        Me.btnGroup.Image = CType(resources.GetObject("btnGroup.Image"), System.Drawing.Image)
        Me.btnGroup.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnGroup.Location = New System.Drawing.Point(3, 176)
        Me.btnGroup.Margin = New System.Windows.Forms.Padding(4)
        Me.btnGroup.Name = "btnGroup"
        Me.btnGroup.Size = New System.Drawing.Size(205, 70)
        Me.btnGroup.TabIndex = 47
        Me.btnGroup.Text = "Verifica gruppo DALI"
        Me.btnGroup.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnGroup.UseVisualStyleBackColor = False
        '
        'btnScenes
        '
        Me.btnScenes.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnScenes.Enabled = False
        Me.btnScenes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnScenes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScenes.ForeColor = System.Drawing.Color.Aqua
        Me.btnScenes.Image = CType(resources.GetObject("btnScenes.Image"), System.Drawing.Image)
        Me.btnScenes.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnScenes.Location = New System.Drawing.Point(3, 320)
        Me.btnScenes.Margin = New System.Windows.Forms.Padding(4)
        Me.btnScenes.Name = "btnScenes"
        Me.btnScenes.Size = New System.Drawing.Size(205, 70)
        Me.btnScenes.TabIndex = 48
        Me.btnScenes.Text = "Gestione scene DALI"
        Me.btnScenes.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnScenes.UseVisualStyleBackColor = False
        '
        'btnAddChange
        '
        Me.btnAddChange.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnAddChange.Enabled = False
        Me.btnAddChange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddChange.ForeColor = System.Drawing.Color.Gold
        Me.btnAddChange.Image = CType(resources.GetObject("btnAddChange.Image"), System.Drawing.Image)
        Me.btnAddChange.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAddChange.Location = New System.Drawing.Point(3, 248)
        Me.btnAddChange.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAddChange.Name = "btnAddChange"
        Me.btnAddChange.Size = New System.Drawing.Size(205, 70)
        Me.btnAddChange.TabIndex = 49
        Me.btnAddChange.Text = "Cambia indirizzo DALI"
        Me.btnAddChange.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAddChange.UseVisualStyleBackColor = False
        '
        'pnlAddChange
        '
        Me.pnlAddChange.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAddChange.Controls.Add(Me.Label3)
        Me.pnlAddChange.Controls.Add(Me.PictureBox1)
        Me.pnlAddChange.Controls.Add(Me.btnExec)
        Me.pnlAddChange.Controls.Add(Me.btnClose)
        Me.pnlAddChange.Controls.Add(Me.lblCurrAdd)
        Me.pnlAddChange.Controls.Add(Me.lblCurrAddTitle)
        Me.pnlAddChange.Controls.Add(Me.lblAddChangeTitle)
        Me.pnlAddChange.Controls.Add(Me.lblNewAddTitle)
        Me.pnlAddChange.Controls.Add(Me.numDALIaddL)
        Me.pnlAddChange.Controls.Add(Me.numDALIaddH)
        Me.pnlAddChange.Location = New System.Drawing.Point(285, 146)
        Me.pnlAddChange.Name = "pnlAddChange"
        Me.pnlAddChange.Size = New System.Drawing.Size(499, 239)
        Me.pnlAddChange.TabIndex = 50
        Me.pnlAddChange.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Gold
        Me.Label3.Location = New System.Drawing.Point(60, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(432, 8)
        Me.Label3.TabIndex = 51
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(-6, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(71, 47)
        Me.PictureBox1.TabIndex = 49
        Me.PictureBox1.TabStop = False
        '
        'btnExec
        '
        Me.btnExec.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExec.BackColor = System.Drawing.Color.Black
        Me.btnExec.BackgroundImage = CType(resources.GetObject("btnExec.BackgroundImage"), System.Drawing.Image)
        Me.btnExec.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnExec.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnExec.FlatAppearance.BorderSize = 0
        Me.btnExec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnExec.Location = New System.Drawing.Point(444, 181)
        Me.btnExec.Margin = New System.Windows.Forms.Padding(4)
        Me.btnExec.Name = "btnExec"
        Me.btnExec.Size = New System.Drawing.Size(48, 48)
        Me.btnExec.TabIndex = 55
        Me.btnExec.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Black
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClose.Location = New System.Drawing.Point(7, 181)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(48, 48)
        Me.btnClose.TabIndex = 54
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'lblCurrAdd
        '
        Me.lblCurrAdd.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrAdd.ForeColor = System.Drawing.Color.Olive
        Me.lblCurrAdd.Location = New System.Drawing.Point(190, 78)
        Me.lblCurrAdd.Name = "lblCurrAdd"
        Me.lblCurrAdd.Size = New System.Drawing.Size(116, 52)
        Me.lblCurrAdd.TabIndex = 53
        Me.lblCurrAdd.Text = "21"
        Me.lblCurrAdd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblCurrAddTitle
        '
        Me.lblCurrAddTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCurrAddTitle.BackColor = System.Drawing.Color.Black
        Me.lblCurrAddTitle.Font = New System.Drawing.Font("Neuropol X Free", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrAddTitle.ForeColor = System.Drawing.Color.Olive
        Me.lblCurrAddTitle.Location = New System.Drawing.Point(10, 55)
        Me.lblCurrAddTitle.Name = "lblCurrAddTitle"
        Me.lblCurrAddTitle.Size = New System.Drawing.Size(476, 26)
        Me.lblCurrAddTitle.TabIndex = 52
        Me.lblCurrAddTitle.Text = "Indirizzo attuale"
        Me.lblCurrAddTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAddChangeTitle
        '
        Me.lblAddChangeTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAddChangeTitle.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddChangeTitle.ForeColor = System.Drawing.Color.Gold
        Me.lblAddChangeTitle.Location = New System.Drawing.Point(54, 5)
        Me.lblAddChangeTitle.Name = "lblAddChangeTitle"
        Me.lblAddChangeTitle.Size = New System.Drawing.Size(444, 25)
        Me.lblAddChangeTitle.TabIndex = 50
        Me.lblAddChangeTitle.Text = "Cambio indirizzo DALI"
        Me.lblAddChangeTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNewAddTitle
        '
        Me.lblNewAddTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNewAddTitle.BackColor = System.Drawing.Color.Black
        Me.lblNewAddTitle.Font = New System.Drawing.Font("Neuropol X Free", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewAddTitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblNewAddTitle.Location = New System.Drawing.Point(10, 132)
        Me.lblNewAddTitle.Name = "lblNewAddTitle"
        Me.lblNewAddTitle.Size = New System.Drawing.Size(476, 26)
        Me.lblNewAddTitle.TabIndex = 48
        Me.lblNewAddTitle.Text = "Nuovo indirizzo"
        Me.lblNewAddTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numDALIaddL
        '
        Me.numDALIaddL.BackColor = System.Drawing.Color.Black
        Me.numDALIaddL.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDALIaddL.ForeColor = System.Drawing.Color.Yellow
        Me.numDALIaddL.Location = New System.Drawing.Point(250, 163)
        Me.numDALIaddL.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.numDALIaddL.Name = "numDALIaddL"
        Me.numDALIaddL.Size = New System.Drawing.Size(72, 76)
        Me.numDALIaddL.TabIndex = 47
        Me.numDALIaddL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numDALIaddL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numDALIaddH
        '
        Me.numDALIaddH.BackColor = System.Drawing.Color.Black
        Me.numDALIaddH.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDALIaddH.ForeColor = System.Drawing.Color.Yellow
        Me.numDALIaddH.Location = New System.Drawing.Point(174, 163)
        Me.numDALIaddH.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numDALIaddH.Name = "numDALIaddH"
        Me.numDALIaddH.Size = New System.Drawing.Size(72, 76)
        Me.numDALIaddH.TabIndex = 46
        Me.numDALIaddH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnPannelWait
        '
        Me.btnPannelWait.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnPannelWait.BackColor = System.Drawing.Color.Black
        Me.btnPannelWait.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnPannelWait.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnPannelWait.Location = New System.Drawing.Point(209, 135)
        Me.btnPannelWait.Name = "btnPannelWait"
        Me.btnPannelWait.Size = New System.Drawing.Size(302, 37)
        Me.btnPannelWait.TabIndex = 59
        Me.btnPannelWait.Text = "Stop"
        Me.btnPannelWait.UseVisualStyleBackColor = False
        '
        'lblAnswer
        '
        Me.lblAnswer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAnswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnswer.Font = New System.Drawing.Font("Neuropol X Free", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer.ForeColor = System.Drawing.Color.Black
        Me.lblAnswer.Location = New System.Drawing.Point(285, 384)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(499, 38)
        Me.lblAnswer.TabIndex = 51
        Me.lblAnswer.Text = "Label5"
        Me.lblAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnswer.Visible = False
        '
        'pnlWarning
        '
        Me.pnlWarning.BackColor = System.Drawing.Color.Yellow
        Me.pnlWarning.Controls.Add(Me.lblWarning)
        Me.pnlWarning.Location = New System.Drawing.Point(241, 154)
        Me.pnlWarning.Name = "pnlWarning"
        Me.pnlWarning.Size = New System.Drawing.Size(587, 223)
        Me.pnlWarning.TabIndex = 53
        Me.pnlWarning.Visible = False
        '
        'lblWarning
        '
        Me.lblWarning.BackColor = System.Drawing.Color.Blue
        Me.lblWarning.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWarning.Font = New System.Drawing.Font("Neuropol X Free", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.ForeColor = System.Drawing.Color.Yellow
        Me.lblWarning.Location = New System.Drawing.Point(10, 10)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(567, 203)
        Me.lblWarning.TabIndex = 53
        Me.lblWarning.Text = resources.GetString("lblWarning.Text")
        Me.lblWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMsgbox
        '
        Me.pnlMsgbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlMsgbox.Controls.Add(Me.PictureBox2)
        Me.pnlMsgbox.Controls.Add(Me.btnProceed)
        Me.pnlMsgbox.Controls.Add(Me.btnCancel)
        Me.pnlMsgbox.Controls.Add(Me.lblTitleMsgbox)
        Me.pnlMsgbox.Controls.Add(Me.Label2)
        Me.pnlMsgbox.Controls.Add(Me.lblTextMsgbox)
        Me.pnlMsgbox.Location = New System.Drawing.Point(231, 170)
        Me.pnlMsgbox.Name = "pnlMsgbox"
        Me.pnlMsgbox.Size = New System.Drawing.Size(607, 190)
        Me.pnlMsgbox.TabIndex = 54
        Me.pnlMsgbox.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(2, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(42, 43)
        Me.PictureBox2.TabIndex = 60
        Me.PictureBox2.TabStop = False
        '
        'btnProceed
        '
        Me.btnProceed.BackColor = System.Drawing.Color.Red
        Me.btnProceed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProceed.Font = New System.Drawing.Font("Neuropol X Free", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnProceed.ForeColor = System.Drawing.Color.Yellow
        Me.btnProceed.Location = New System.Drawing.Point(394, 151)
        Me.btnProceed.Name = "btnProceed"
        Me.btnProceed.Size = New System.Drawing.Size(207, 36)
        Me.btnProceed.TabIndex = 59
        Me.btnProceed.Text = "Button2"
        Me.btnProceed.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Neuropol X Free", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.ForeColor = System.Drawing.Color.Yellow
        Me.btnCancel.Location = New System.Drawing.Point(8, 151)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(207, 36)
        Me.btnCancel.TabIndex = 58
        Me.btnCancel.Text = "Button1"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblTitleMsgbox
        '
        Me.lblTitleMsgbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitleMsgbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitleMsgbox.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleMsgbox.ForeColor = System.Drawing.Color.Yellow
        Me.lblTitleMsgbox.Location = New System.Drawing.Point(46, 4)
        Me.lblTitleMsgbox.Name = "lblTitleMsgbox"
        Me.lblTitleMsgbox.Size = New System.Drawing.Size(558, 26)
        Me.lblTitleMsgbox.TabIndex = 57
        Me.lblTitleMsgbox.Text = "Nuovo indirizzo"
        Me.lblTitleMsgbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(50, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(551, 6)
        Me.Label2.TabIndex = 56
        '
        'lblTextMsgbox
        '
        Me.lblTextMsgbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTextMsgbox.Font = New System.Drawing.Font("Neuropol X Free", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTextMsgbox.ForeColor = System.Drawing.Color.Gold
        Me.lblTextMsgbox.Location = New System.Drawing.Point(7, 46)
        Me.lblTextMsgbox.Name = "lblTextMsgbox"
        Me.lblTextMsgbox.Size = New System.Drawing.Size(593, 102)
        Me.lblTextMsgbox.TabIndex = 55
        Me.lblTextMsgbox.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGrp
        '
        Me.lblGrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGrp.BackColor = System.Drawing.Color.Black
        Me.lblGrp.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblGrp.Location = New System.Drawing.Point(1008, 542)
        Me.lblGrp.Name = "lblGrp"
        Me.lblGrp.Size = New System.Drawing.Size(109, 26)
        Me.lblGrp.TabIndex = 56
        Me.lblGrp.Text = "Gruppo:"
        Me.lblGrp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpH
        '
        Me.grpH.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpH.BackColor = System.Drawing.Color.Black
        Me.grpH.Enabled = False
        Me.grpH.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpH.ForeColor = System.Drawing.Color.Yellow
        Me.grpH.Hexadecimal = True
        Me.grpH.Location = New System.Drawing.Point(1123, 542)
        Me.grpH.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.grpH.Name = "grpH"
        Me.grpH.Size = New System.Drawing.Size(41, 35)
        Me.grpH.TabIndex = 55
        Me.grpH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.grpH.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'btnDimmerRGBWConf
        '
        Me.btnDimmerRGBWConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnDimmerRGBWConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDimmerRGBWConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDimmerRGBWConf.ForeColor = System.Drawing.Color.White
        Me.btnDimmerRGBWConf.Image = CType(resources.GetObject("btnDimmerRGBWConf.Image"), System.Drawing.Image)
        Me.btnDimmerRGBWConf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDimmerRGBWConf.Location = New System.Drawing.Point(3, 470)
        Me.btnDimmerRGBWConf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDimmerRGBWConf.Name = "btnDimmerRGBWConf"
        Me.btnDimmerRGBWConf.Size = New System.Drawing.Size(205, 70)
        Me.btnDimmerRGBWConf.TabIndex = 57
        Me.btnDimmerRGBWConf.Text = "Gestione dimmer  DALI "
        Me.btnDimmerRGBWConf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDimmerRGBWConf.UseVisualStyleBackColor = False
        '
        'btnGroupFadeRateConf
        '
        Me.btnGroupFadeRateConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnGroupFadeRateConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGroupFadeRateConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroupFadeRateConf.ForeColor = System.Drawing.Color.Yellow
        Me.btnGroupFadeRateConf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnGroupFadeRateConf.Location = New System.Drawing.Point(3, 543)
        Me.btnGroupFadeRateConf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnGroupFadeRateConf.Name = "btnGroupFadeRateConf"
        Me.btnGroupFadeRateConf.Size = New System.Drawing.Size(205, 70)
        Me.btnGroupFadeRateConf.TabIndex = 59
        Me.btnGroupFadeRateConf.Text = "Gestione Fade Rate Rappresentanti di Gruppo"
        Me.btnGroupFadeRateConf.UseVisualStyleBackColor = False
        '
        'ABLIGHT_cmbDevicesList
        '
        Me.ABLIGHT_cmbDevicesList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ABLIGHT_cmbDevicesList.BackColor = System.Drawing.SystemColors.InfoText
        Me.ABLIGHT_cmbDevicesList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ABLIGHT_cmbDevicesList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ABLIGHT_cmbDevicesList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ABLIGHT_cmbDevicesList.ForeColor = System.Drawing.Color.White
        Me.ABLIGHT_cmbDevicesList.FormattingEnabled = True
        Me.ABLIGHT_cmbDevicesList.Location = New System.Drawing.Point(212, 624)
        Me.ABLIGHT_cmbDevicesList.Name = "ABLIGHT_cmbDevicesList"
        Me.ABLIGHT_cmbDevicesList.Size = New System.Drawing.Size(380, 32)
        Me.ABLIGHT_cmbDevicesList.TabIndex = 60
        '
        'lstConf
        '
        Me.lstConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lstConf.ContextMenuStrip = Me.cmsGroups
        Me.lstConf.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstConf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lstConf.FormattingEnabled = True
        Me.lstConf.ItemHeight = 17
        Me.lstConf.Location = New System.Drawing.Point(212, 32)
        Me.lstConf.Name = "lstConf"
        Me.lstConf.Size = New System.Drawing.Size(645, 412)
        Me.lstConf.TabIndex = 38
        '
        'btnDimmerConf
        '
        Me.btnDimmerConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnDimmerConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDimmerConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDimmerConf.ForeColor = System.Drawing.Color.Tomato
        Me.btnDimmerConf.Image = CType(resources.GetObject("btnDimmerConf.Image"), System.Drawing.Image)
        Me.btnDimmerConf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDimmerConf.Location = New System.Drawing.Point(3, 394)
        Me.btnDimmerConf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDimmerConf.Name = "btnDimmerConf"
        Me.btnDimmerConf.Size = New System.Drawing.Size(205, 70)
        Me.btnDimmerConf.TabIndex = 61
        Me.btnDimmerConf.Text = "Gestione dispositivi DALI "
        Me.btnDimmerConf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDimmerConf.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'PanelWait
        '
        Me.PanelWait.BackColor = System.Drawing.Color.Black
        Me.PanelWait.Controls.Add(Me.lblPrgsSatusPerc)
        Me.PanelWait.Controls.Add(Me.btnPannelWait)
        Me.PanelWait.Controls.Add(Me.ProgressBar1)
        Me.PanelWait.Controls.Add(Me.lblOp)
        Me.PanelWait.Controls.Add(Me.Label4)
        Me.PanelWait.Controls.Add(Me.lblOpWait)
        Me.PanelWait.Location = New System.Drawing.Point(231, 170)
        Me.PanelWait.Name = "PanelWait"
        Me.PanelWait.Size = New System.Drawing.Size(727, 190)
        Me.PanelWait.TabIndex = 61
        Me.PanelWait.Visible = False
        '
        'lblPrgsSatusPerc
        '
        Me.lblPrgsSatusPerc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPrgsSatusPerc.BackColor = System.Drawing.Color.Black
        Me.lblPrgsSatusPerc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblPrgsSatusPerc.ForeColor = System.Drawing.Color.Gold
        Me.lblPrgsSatusPerc.Location = New System.Drawing.Point(3, 58)
        Me.lblPrgsSatusPerc.Name = "lblPrgsSatusPerc"
        Me.lblPrgsSatusPerc.Size = New System.Drawing.Size(721, 26)
        Me.lblPrgsSatusPerc.TabIndex = 61
        Me.lblPrgsSatusPerc.Tag = ""
        Me.lblPrgsSatusPerc.Text = "0%"
        Me.lblPrgsSatusPerc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(19, 98)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(696, 23)
        Me.ProgressBar1.TabIndex = 58
        '
        'lblOp
        '
        Me.lblOp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOp.BackColor = System.Drawing.Color.Black
        Me.lblOp.Font = New System.Drawing.Font("Neuropol X Free", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOp.ForeColor = System.Drawing.Color.Yellow
        Me.lblOp.Location = New System.Drawing.Point(3, 4)
        Me.lblOp.Name = "lblOp"
        Me.lblOp.Size = New System.Drawing.Size(721, 26)
        Me.lblOp.TabIndex = 57
        Me.lblOp.Tag = "Inizializzazione bus DALI in Corso"
        Me.lblOp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Gold
        Me.Label4.Location = New System.Drawing.Point(7, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(714, 6)
        Me.Label4.TabIndex = 56
        '
        'lblOpWait
        '
        Me.lblOpWait.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOpWait.BackColor = System.Drawing.Color.Black
        Me.lblOpWait.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblOpWait.ForeColor = System.Drawing.Color.Gold
        Me.lblOpWait.Location = New System.Drawing.Point(-2, 146)
        Me.lblOpWait.Name = "lblOpWait"
        Me.lblOpWait.Size = New System.Drawing.Size(721, 26)
        Me.lblOpWait.TabIndex = 60
        Me.lblOpWait.Tag = ""
        Me.lblOpWait.Text = " Attendere..."
        Me.lblOpWait.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResult
        '
        Me.lblResult.BackColor = System.Drawing.Color.Black
        Me.lblResult.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblResult.ContextMenuStrip = Me.cmsGroups
        Me.lblResult.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.Gold
        Me.lblResult.FormattingEnabled = True
        Me.lblResult.ItemHeight = 21
        Me.lblResult.Location = New System.Drawing.Point(212, 462)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(698, 42)
        Me.lblResult.TabIndex = 62
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1114, 545)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 26)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "---"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Visible = False
        '
        'frmABLIGHT
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1166, 731)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.PanelWait)
        Me.Controls.Add(Me.btnDimmerConf)
        Me.Controls.Add(Me.ABLIGHT_cmbDevicesList)
        Me.Controls.Add(Me.btnGroupFadeRateConf)
        Me.Controls.Add(Me.btnDimmerRGBWConf)
        Me.Controls.Add(Me.cmbList)
        Me.Controls.Add(Me.addH)
        Me.Controls.Add(Me.lblGrp)
        Me.Controls.Add(Me.pnlMsgbox)
        Me.Controls.Add(Me.pnlAddChange)
        Me.Controls.Add(Me.pnlWarning)
        Me.Controls.Add(Me.lblAnswer)
        Me.Controls.Add(Me.btnAddChange)
        Me.Controls.Add(Me.btnScenes)
        Me.Controls.Add(Me.btnGroup)
        Me.Controls.Add(Me.lstGroups)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.addL)
        Me.Controls.Add(Me.pbxWait)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.lstConf)
        Me.Controls.Add(Me.lblConfigured)
        Me.Controls.Add(Me.btnCommand)
        Me.Controls.Add(Me.btnStatus)
        Me.Controls.Add(Me.btnInit)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnCloseW)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grpH)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(2, 74)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmABLIGHT"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "53AB-LIGHT Setup and check window"
        Me.TopMost = True
        Me.cmsGroups.ResumeLayout(False)
        Me.cmsGroups.PerformLayout()
        CType(Me.pbxWait, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAddChange.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDALIaddL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDALIaddH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlWarning.ResumeLayout(False)
        Me.pnlMsgbox.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelWait.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
