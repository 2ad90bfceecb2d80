Partial Class frmProgSemplificata
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProgSemplificata))
        Me.lblProgSemplifTitleOpnFile = New System.Windows.Forms.Label()
        Me.btnLoadFromSupervisor = New System.Windows.Forms.Button()
        Me.btnLoadPrgFile = New System.Windows.Forms.Button()
        Me.ChkBoxAutoRetryEnable = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlOptions = New System.Windows.Forms.Panel()
        Me.cbxTimeOut = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCloseLegMsg = New System.Windows.Forms.Button()
        Me.btnDeviceDiscoveryStart = New System.Windows.Forms.Button()
        Me.pnlPrgSemplif = New System.Windows.Forms.Panel()
        Me.pnlDeviceDiscovery = New System.Windows.Forms.Panel()
        Me.lvwDeviceDiscovery = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnEndDeviceDiscovery = New System.Windows.Forms.Button()
        Me.lblDeviceDiscovery = New System.Windows.Forms.Label()
        Me.btnSaveLogDeviceDiscovery = New System.Windows.Forms.Button()
        Me.prgProgSemplif = New System.Windows.Forms.ProgressBar()
        Me.btnPgrDetailsView = New System.Windows.Forms.Button()
        Me.btnRight = New System.Windows.Forms.Button()
        Me.lblPrgsSatusPerc = New System.Windows.Forms.Label()
        Me.txtPrgStatus = New System.Windows.Forms.Label()
        Me.lblProgSemplifTitleProg = New System.Windows.Forms.Label()
        Me.txtPrgGuidataTop = New System.Windows.Forms.Label()
        Me.lblProgSemplifSubTitleProg = New System.Windows.Forms.Label()
        Me.txtPrgGuidataBottom = New System.Windows.Forms.Label()
        Me.pboxImagePrgGuidata = New System.Windows.Forms.PictureBox()
        Me.lblProgSemplifSubTitleTypeProg = New System.Windows.Forms.Label()
        Me.btnLeft = New System.Windows.Forms.Button()
        Me.lvwPrgSemplifDetails = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlReportProgSemplif = New System.Windows.Forms.Panel()
        Me.lvwPrgSemplifReport = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnEndPrgSemplif = New System.Windows.Forms.Button()
        Me.lblProgSemplifSubTitleReport = New System.Windows.Forms.Label()
        Me.lblProgSemplifTitleReport = New System.Windows.Forms.Label()
        Me.btnSaveLog = New System.Windows.Forms.Button()
        Me.pnlProgramPalette = New System.Windows.Forms.Panel()
        Me.btnPrgAllStart = New System.Windows.Forms.Button()
        Me.lblAllPrg = New System.Windows.Forms.Label()
        Me.lblPrg = New System.Windows.Forms.Label()
        Me.lblUidPrg = New System.Windows.Forms.Label()
        Me.lblProgSemplifProgramPageSubTitle = New System.Windows.Forms.Label()
        Me.btnPrgStart = New System.Windows.Forms.Button()
        Me.lblProgSemplifProgramPageTitle = New System.Windows.Forms.Label()
        Me.btnPrgUidStart = New System.Windows.Forms.Button()
        Me.btnGoFilter = New System.Windows.Forms.Button()
        Me.lblSelAll = New System.Windows.Forms.Label()
        Me.btnSelAll = New System.Windows.Forms.Button()
        Me.btnDeselAll = New System.Windows.Forms.Button()
        Me.lblDeselAll = New System.Windows.Forms.Label()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvwtMsgCheck = New System.Windows.Forms.ListView()
        Me.lvwtDevSelect = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblSubTitleOpsType = New System.Windows.Forms.Label()
        Me.lblDevSelected = New System.Windows.Forms.Label()
        Me.btnGoProgramPage = New System.Windows.Forms.Button()
        Me.pnlOptions.SuspendLayout()
        Me.pnlPrgSemplif.SuspendLayout()
        Me.pnlDeviceDiscovery.SuspendLayout()
        CType(Me.pboxImagePrgGuidata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReportProgSemplif.SuspendLayout()
        Me.pnlProgramPalette.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblProgSemplifTitleOpnFile
        '
        Me.lblProgSemplifTitleOpnFile.AutoSize = True
        Me.lblProgSemplifTitleOpnFile.Font = New System.Drawing.Font("Neuropol X Free", 14.25!)
        Me.lblProgSemplifTitleOpnFile.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblProgSemplifTitleOpnFile.Location = New System.Drawing.Point(12, 9)
        Me.lblProgSemplifTitleOpnFile.Name = "lblProgSemplifTitleOpnFile"
        Me.lblProgSemplifTitleOpnFile.Size = New System.Drawing.Size(586, 24)
        Me.lblProgSemplifTitleOpnFile.TabIndex = 23
        Me.lblProgSemplifTitleOpnFile.Text = "Programmazione semplificata da EasyConfig"
        '
        'btnLoadFromSupervisor
        '
        Me.btnLoadFromSupervisor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoadFromSupervisor.BackColor = System.Drawing.Color.Black
        Me.btnLoadFromSupervisor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLoadFromSupervisor.Enabled = False
        Me.btnLoadFromSupervisor.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnLoadFromSupervisor.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadFromSupervisor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadFromSupervisor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadFromSupervisor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadFromSupervisor.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnLoadFromSupervisor.Image = My.Resources.Resources.ReadYellow
        Me.btnLoadFromSupervisor.Location = New System.Drawing.Point(673, 65)
        Me.btnLoadFromSupervisor.Margin = New System.Windows.Forms.Padding(5)
        Me.btnLoadFromSupervisor.Name = "btnLoadFromSupervisor"
        Me.btnLoadFromSupervisor.Size = New System.Drawing.Size(44, 44)
        Me.btnLoadFromSupervisor.TabIndex = 33
        Me.btnLoadFromSupervisor.UseVisualStyleBackColor = False
        Me.btnLoadFromSupervisor.Visible = False
        '
        'btnLoadPrgFile
        '
        Me.btnLoadPrgFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoadPrgFile.BackColor = System.Drawing.Color.Black
        Me.btnLoadPrgFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLoadPrgFile.Enabled = False
        Me.btnLoadPrgFile.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnLoadPrgFile.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadPrgFile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadPrgFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadPrgFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadPrgFile.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnLoadPrgFile.Image = CType(resources.GetObject("btnLoadPrgFile.Image"), System.Drawing.Image)
        Me.btnLoadPrgFile.Location = New System.Drawing.Point(673, 119)
        Me.btnLoadPrgFile.Margin = New System.Windows.Forms.Padding(5)
        Me.btnLoadPrgFile.Name = "btnLoadPrgFile"
        Me.btnLoadPrgFile.Size = New System.Drawing.Size(44, 44)
        Me.btnLoadPrgFile.TabIndex = 21
        Me.btnLoadPrgFile.UseVisualStyleBackColor = False
        '
        'ChkBoxAutoRetryEnable
        '
        Me.ChkBoxAutoRetryEnable.AutoSize = True
        Me.ChkBoxAutoRetryEnable.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.ChkBoxAutoRetryEnable.Location = New System.Drawing.Point(57, 32)
        Me.ChkBoxAutoRetryEnable.Name = "ChkBoxAutoRetryEnable"
        Me.ChkBoxAutoRetryEnable.Size = New System.Drawing.Size(15, 14)
        Me.ChkBoxAutoRetryEnable.TabIndex = 35
        Me.ChkBoxAutoRetryEnable.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Neuropol X Free", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(3, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 14)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Retry"
        '
        'pnlOptions
        '
        Me.pnlOptions.Controls.Add(Me.cbxTimeOut)
        Me.pnlOptions.Controls.Add(Me.Label3)
        Me.pnlOptions.Controls.Add(Me.Label2)
        Me.pnlOptions.Controls.Add(Me.btnCloseLegMsg)
        Me.pnlOptions.Controls.Add(Me.Label1)
        Me.pnlOptions.Controls.Add(Me.ChkBoxAutoRetryEnable)
        Me.pnlOptions.Location = New System.Drawing.Point(360, 129)
        Me.pnlOptions.Name = "pnlOptions"
        Me.pnlOptions.Size = New System.Drawing.Size(233, 100)
        Me.pnlOptions.TabIndex = 38
        Me.pnlOptions.Visible = False
        '
        'cbxTimeOut
        '
        Me.cbxTimeOut.FormattingEnabled = True
        Me.cbxTimeOut.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cbxTimeOut.Location = New System.Drawing.Point(173, 59)
        Me.cbxTimeOut.Name = "cbxTimeOut"
        Me.cbxTimeOut.Size = New System.Drawing.Size(54, 21)
        Me.cbxTimeOut.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Neuropol X Free", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(3, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 14)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "TimeOut Time (sec.)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Neuropol X Free", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(3, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 14)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Options"
        '
        'btnCloseLegMsg
        '
        Me.btnCloseLegMsg.BackColor = System.Drawing.Color.Black
        Me.btnCloseLegMsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCloseLegMsg.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseLegMsg.FlatAppearance.BorderSize = 0
        Me.btnCloseLegMsg.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseLegMsg.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseLegMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseLegMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseLegMsg.ForeColor = System.Drawing.Color.White
        Me.btnCloseLegMsg.Location = New System.Drawing.Point(202, 2)
        Me.btnCloseLegMsg.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseLegMsg.Name = "btnCloseLegMsg"
        Me.btnCloseLegMsg.Size = New System.Drawing.Size(25, 29)
        Me.btnCloseLegMsg.TabIndex = 35
        Me.btnCloseLegMsg.Text = "X"
        Me.btnCloseLegMsg.UseVisualStyleBackColor = False
        '
        'btnDeviceDiscoveryStart
        '
        Me.btnDeviceDiscoveryStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeviceDiscoveryStart.BackColor = System.Drawing.Color.Black
        Me.btnDeviceDiscoveryStart.BackgroundImage = My.Resources.Resources.MagnifierB
        Me.btnDeviceDiscoveryStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnDeviceDiscoveryStart.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnDeviceDiscoveryStart.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDeviceDiscoveryStart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDeviceDiscoveryStart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDeviceDiscoveryStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeviceDiscoveryStart.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnDeviceDiscoveryStart.Location = New System.Drawing.Point(678, 1)
        Me.btnDeviceDiscoveryStart.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDeviceDiscoveryStart.Name = "btnDeviceDiscoveryStart"
        Me.btnDeviceDiscoveryStart.Size = New System.Drawing.Size(44, 44)
        Me.btnDeviceDiscoveryStart.TabIndex = 39
        Me.btnDeviceDiscoveryStart.TabStop = False
        Me.btnDeviceDiscoveryStart.UseVisualStyleBackColor = False
        Me.btnDeviceDiscoveryStart.Visible = False
        '
        'pnlPrgSemplif
        '
        Me.pnlPrgSemplif.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPrgSemplif.BackColor = System.Drawing.SystemColors.ControlText
        Me.pnlPrgSemplif.Controls.Add(Me.pnlDeviceDiscovery)
        Me.pnlPrgSemplif.Controls.Add(Me.prgProgSemplif)
        Me.pnlPrgSemplif.Controls.Add(Me.btnPgrDetailsView)
        Me.pnlPrgSemplif.Controls.Add(Me.btnRight)
        Me.pnlPrgSemplif.Controls.Add(Me.lblPrgsSatusPerc)
        Me.pnlPrgSemplif.Controls.Add(Me.txtPrgStatus)
        Me.pnlPrgSemplif.Controls.Add(Me.lblProgSemplifTitleProg)
        Me.pnlPrgSemplif.Controls.Add(Me.txtPrgGuidataTop)
        Me.pnlPrgSemplif.Controls.Add(Me.lblProgSemplifSubTitleProg)
        Me.pnlPrgSemplif.Controls.Add(Me.txtPrgGuidataBottom)
        Me.pnlPrgSemplif.Controls.Add(Me.pboxImagePrgGuidata)
        Me.pnlPrgSemplif.Controls.Add(Me.lblProgSemplifSubTitleTypeProg)
        Me.pnlPrgSemplif.Controls.Add(Me.btnLeft)
        Me.pnlPrgSemplif.Controls.Add(Me.lvwPrgSemplifDetails)
        Me.pnlPrgSemplif.Location = New System.Drawing.Point(2, 2)
        Me.pnlPrgSemplif.Name = "pnlPrgSemplif"
        Me.pnlPrgSemplif.Size = New System.Drawing.Size(720, 374)
        Me.pnlPrgSemplif.TabIndex = 45
        '
        'pnlDeviceDiscovery
        '
        Me.pnlDeviceDiscovery.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDeviceDiscovery.Controls.Add(Me.pnlOptions)
        Me.pnlDeviceDiscovery.Controls.Add(Me.lvwDeviceDiscovery)
        Me.pnlDeviceDiscovery.Controls.Add(Me.btnEndDeviceDiscovery)
        Me.pnlDeviceDiscovery.Controls.Add(Me.lblDeviceDiscovery)
        Me.pnlDeviceDiscovery.Controls.Add(Me.btnSaveLogDeviceDiscovery)
        Me.pnlDeviceDiscovery.Location = New System.Drawing.Point(0, 0)
        Me.pnlDeviceDiscovery.Name = "pnlDeviceDiscovery"
        Me.pnlDeviceDiscovery.Size = New System.Drawing.Size(728, 381)
        Me.pnlDeviceDiscovery.TabIndex = 47
        '
        'lvwDeviceDiscovery
        '
        Me.lvwDeviceDiscovery.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwDeviceDiscovery.AutoArrange = False
        Me.lvwDeviceDiscovery.BackColor = System.Drawing.Color.Black
        Me.lvwDeviceDiscovery.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lvwDeviceDiscovery.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lvwDeviceDiscovery.ForeColor = System.Drawing.Color.DarkOrange
        Me.lvwDeviceDiscovery.FullRowSelect = True
        Me.lvwDeviceDiscovery.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwDeviceDiscovery.Location = New System.Drawing.Point(6, 69)
        Me.lvwDeviceDiscovery.MultiSelect = False
        Me.lvwDeviceDiscovery.Name = "lvwDeviceDiscovery"
        Me.lvwDeviceDiscovery.ShowGroups = False
        Me.lvwDeviceDiscovery.Size = New System.Drawing.Size(706, 234)
        Me.lvwDeviceDiscovery.TabIndex = 37
        Me.lvwDeviceDiscovery.UseCompatibleStateImageBehavior = False
        Me.lvwDeviceDiscovery.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 1200
        '
        'btnEndDeviceDiscovery
        '
        Me.btnEndDeviceDiscovery.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEndDeviceDiscovery.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnEndDeviceDiscovery.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnEndDeviceDiscovery.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnEndDeviceDiscovery.Location = New System.Drawing.Point(320, 324)
        Me.btnEndDeviceDiscovery.Name = "btnEndDeviceDiscovery"
        Me.btnEndDeviceDiscovery.Size = New System.Drawing.Size(211, 36)
        Me.btnEndDeviceDiscovery.TabIndex = 38
        Me.btnEndDeviceDiscovery.Text = "xxx"
        Me.btnEndDeviceDiscovery.UseVisualStyleBackColor = False
        '
        'lblDeviceDiscovery
        '
        Me.lblDeviceDiscovery.AutoSize = True
        Me.lblDeviceDiscovery.Font = New System.Drawing.Font("Neuropol X Free", 14.25!)
        Me.lblDeviceDiscovery.ForeColor = System.Drawing.Color.Yellow
        Me.lblDeviceDiscovery.Location = New System.Drawing.Point(6, 12)
        Me.lblDeviceDiscovery.Name = "lblDeviceDiscovery"
        Me.lblDeviceDiscovery.Size = New System.Drawing.Size(240, 24)
        Me.lblDeviceDiscovery.TabIndex = 22
        Me.lblDeviceDiscovery.Text = "Ricerca dispositivi"
        '
        'btnSaveLogDeviceDiscovery
        '
        Me.btnSaveLogDeviceDiscovery.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveLogDeviceDiscovery.BackColor = System.Drawing.Color.Black
        Me.btnSaveLogDeviceDiscovery.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveLogDeviceDiscovery.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnSaveLogDeviceDiscovery.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveLogDeviceDiscovery.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveLogDeviceDiscovery.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveLogDeviceDiscovery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveLogDeviceDiscovery.ForeColor = System.Drawing.Color.Snow
        Me.btnSaveLogDeviceDiscovery.Image = CType(resources.GetObject("btnSaveLogDeviceDiscovery.Image"), System.Drawing.Image)
        Me.btnSaveLogDeviceDiscovery.Location = New System.Drawing.Point(174, 324)
        Me.btnSaveLogDeviceDiscovery.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSaveLogDeviceDiscovery.Name = "btnSaveLogDeviceDiscovery"
        Me.btnSaveLogDeviceDiscovery.Size = New System.Drawing.Size(35, 36)
        Me.btnSaveLogDeviceDiscovery.TabIndex = 35
        Me.btnSaveLogDeviceDiscovery.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveLogDeviceDiscovery.UseVisualStyleBackColor = False
        '
        'prgProgSemplif
        '
        Me.prgProgSemplif.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prgProgSemplif.BackColor = System.Drawing.Color.Beige
        Me.prgProgSemplif.ForeColor = System.Drawing.Color.Lime
        Me.prgProgSemplif.Location = New System.Drawing.Point(14, 111)
        Me.prgProgSemplif.Name = "prgProgSemplif"
        Me.prgProgSemplif.Size = New System.Drawing.Size(698, 23)
        Me.prgProgSemplif.TabIndex = 34
        '
        'btnPgrDetailsView
        '
        Me.btnPgrDetailsView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPgrDetailsView.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPgrDetailsView.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnPgrDetailsView.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnPgrDetailsView.Location = New System.Drawing.Point(678, 179)
        Me.btnPgrDetailsView.Name = "btnPgrDetailsView"
        Me.btnPgrDetailsView.Size = New System.Drawing.Size(34, 23)
        Me.btnPgrDetailsView.TabIndex = 33
        Me.btnPgrDetailsView.Text = "-"
        Me.btnPgrDetailsView.UseVisualStyleBackColor = False
        '
        'btnRight
        '
        Me.btnRight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRight.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnRight.Enabled = False
        Me.btnRight.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnRight.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnRight.Location = New System.Drawing.Point(637, 146)
        Me.btnRight.Name = "btnRight"
        Me.btnRight.Size = New System.Drawing.Size(75, 23)
        Me.btnRight.TabIndex = 32
        Me.btnRight.Text = "btnRight"
        Me.btnRight.UseVisualStyleBackColor = False
        '
        'lblPrgsSatusPerc
        '
        Me.lblPrgsSatusPerc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPrgsSatusPerc.AutoSize = True
        Me.lblPrgsSatusPerc.BackColor = System.Drawing.Color.Black
        Me.lblPrgsSatusPerc.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblPrgsSatusPerc.ForeColor = System.Drawing.Color.Beige
        Me.lblPrgsSatusPerc.Location = New System.Drawing.Point(357, 87)
        Me.lblPrgsSatusPerc.Name = "lblPrgsSatusPerc"
        Me.lblPrgsSatusPerc.Size = New System.Drawing.Size(32, 16)
        Me.lblPrgsSatusPerc.TabIndex = 31
        Me.lblPrgsSatusPerc.Text = "xxx"
        '
        'txtPrgStatus
        '
        Me.txtPrgStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrgStatus.AutoSize = True
        Me.txtPrgStatus.BackColor = System.Drawing.Color.Black
        Me.txtPrgStatus.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrgStatus.ForeColor = System.Drawing.Color.Beige
        Me.txtPrgStatus.Location = New System.Drawing.Point(171, 87)
        Me.txtPrgStatus.Name = "txtPrgStatus"
        Me.txtPrgStatus.Size = New System.Drawing.Size(57, 16)
        Me.txtPrgStatus.TabIndex = 30
        Me.txtPrgStatus.Text = "1 di 10 "
        '
        'lblProgSemplifTitleProg
        '
        Me.lblProgSemplifTitleProg.AutoSize = True
        Me.lblProgSemplifTitleProg.Font = New System.Drawing.Font("Neuropol X Free", 14.25!)
        Me.lblProgSemplifTitleProg.ForeColor = System.Drawing.Color.Gold
        Me.lblProgSemplifTitleProg.Location = New System.Drawing.Point(6, 12)
        Me.lblProgSemplifTitleProg.Name = "lblProgSemplifTitleProg"
        Me.lblProgSemplifTitleProg.Size = New System.Drawing.Size(586, 24)
        Me.lblProgSemplifTitleProg.TabIndex = 21
        Me.lblProgSemplifTitleProg.Text = "Programmazione semplificata da EasyConfig"
        '
        'txtPrgGuidataTop
        '
        Me.txtPrgGuidataTop.AutoSize = True
        Me.txtPrgGuidataTop.BackColor = System.Drawing.Color.Black
        Me.txtPrgGuidataTop.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrgGuidataTop.ForeColor = System.Drawing.Color.Beige
        Me.txtPrgGuidataTop.Location = New System.Drawing.Point(11, 153)
        Me.txtPrgGuidataTop.Name = "txtPrgGuidataTop"
        Me.txtPrgGuidataTop.Size = New System.Drawing.Size(85, 16)
        Me.txtPrgGuidataTop.TabIndex = 27
        Me.txtPrgGuidataTop.Text = "Messaggio"
        '
        'lblProgSemplifSubTitleProg
        '
        Me.lblProgSemplifSubTitleProg.AutoSize = True
        Me.lblProgSemplifSubTitleProg.Font = New System.Drawing.Font("Neuropol X Free", 12.25!)
        Me.lblProgSemplifSubTitleProg.ForeColor = System.Drawing.Color.Beige
        Me.lblProgSemplifSubTitleProg.Location = New System.Drawing.Point(6, 36)
        Me.lblProgSemplifSubTitleProg.Name = "lblProgSemplifSubTitleProg"
        Me.lblProgSemplifSubTitleProg.Size = New System.Drawing.Size(80, 22)
        Me.lblProgSemplifSubTitleProg.TabIndex = 22
        Me.lblProgSemplifSubTitleProg.Text = "xxxxx"
        '
        'txtPrgGuidataBottom
        '
        Me.txtPrgGuidataBottom.AutoSize = True
        Me.txtPrgGuidataBottom.BackColor = System.Drawing.Color.Black
        Me.txtPrgGuidataBottom.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrgGuidataBottom.ForeColor = System.Drawing.Color.Beige
        Me.txtPrgGuidataBottom.Location = New System.Drawing.Point(11, 182)
        Me.txtPrgGuidataBottom.Name = "txtPrgGuidataBottom"
        Me.txtPrgGuidataBottom.Size = New System.Drawing.Size(85, 16)
        Me.txtPrgGuidataBottom.TabIndex = 37
        Me.txtPrgGuidataBottom.Text = "Messaggio"
        '
        'pboxImagePrgGuidata
        '
        Me.pboxImagePrgGuidata.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pboxImagePrgGuidata.Location = New System.Drawing.Point(613, 12)
        Me.pboxImagePrgGuidata.Margin = New System.Windows.Forms.Padding(4)
        Me.pboxImagePrgGuidata.Name = "pboxImagePrgGuidata"
        Me.pboxImagePrgGuidata.Size = New System.Drawing.Size(99, 91)
        Me.pboxImagePrgGuidata.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pboxImagePrgGuidata.TabIndex = 38
        Me.pboxImagePrgGuidata.TabStop = False
        '
        'lblProgSemplifSubTitleTypeProg
        '
        Me.lblProgSemplifSubTitleTypeProg.AutoSize = True
        Me.lblProgSemplifSubTitleTypeProg.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblProgSemplifSubTitleTypeProg.Font = New System.Drawing.Font("Neuropol X Free", 12.25!)
        Me.lblProgSemplifSubTitleTypeProg.ForeColor = System.Drawing.Color.Beige
        Me.lblProgSemplifSubTitleTypeProg.Location = New System.Drawing.Point(6, 62)
        Me.lblProgSemplifSubTitleTypeProg.Name = "lblProgSemplifSubTitleTypeProg"
        Me.lblProgSemplifSubTitleTypeProg.Size = New System.Drawing.Size(80, 22)
        Me.lblProgSemplifSubTitleTypeProg.TabIndex = 39
        Me.lblProgSemplifSubTitleTypeProg.Text = "xxxxx"
        '
        'btnLeft
        '
        Me.btnLeft.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLeft.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnLeft.Enabled = False
        Me.btnLeft.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnLeft.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnLeft.Location = New System.Drawing.Point(559, 146)
        Me.btnLeft.Name = "btnLeft"
        Me.btnLeft.Size = New System.Drawing.Size(75, 23)
        Me.btnLeft.TabIndex = 40
        Me.btnLeft.Text = "btnLeft"
        Me.btnLeft.UseVisualStyleBackColor = False
        '
        'lvwPrgSemplifDetails
        '
        Me.lvwPrgSemplifDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwPrgSemplifDetails.AutoArrange = False
        Me.lvwPrgSemplifDetails.BackColor = System.Drawing.Color.Black
        Me.lvwPrgSemplifDetails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.lvwPrgSemplifDetails.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lvwPrgSemplifDetails.ForeColor = System.Drawing.Color.DarkOrange
        Me.lvwPrgSemplifDetails.FullRowSelect = True
        Me.lvwPrgSemplifDetails.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwPrgSemplifDetails.Location = New System.Drawing.Point(7, 208)
        Me.lvwPrgSemplifDetails.MultiSelect = False
        Me.lvwPrgSemplifDetails.Name = "lvwPrgSemplifDetails"
        Me.lvwPrgSemplifDetails.ShowGroups = False
        Me.lvwPrgSemplifDetails.Size = New System.Drawing.Size(710, 166)
        Me.lvwPrgSemplifDetails.TabIndex = 23
        Me.lvwPrgSemplifDetails.UseCompatibleStateImageBehavior = False
        Me.lvwPrgSemplifDetails.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 1200
        '
        'pnlReportProgSemplif
        '
        Me.pnlReportProgSemplif.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlReportProgSemplif.Controls.Add(Me.lvwPrgSemplifReport)
        Me.pnlReportProgSemplif.Controls.Add(Me.btnEndPrgSemplif)
        Me.pnlReportProgSemplif.Controls.Add(Me.lblProgSemplifSubTitleReport)
        Me.pnlReportProgSemplif.Controls.Add(Me.lblProgSemplifTitleReport)
        Me.pnlReportProgSemplif.Controls.Add(Me.btnSaveLog)
        Me.pnlReportProgSemplif.Location = New System.Drawing.Point(0, 3)
        Me.pnlReportProgSemplif.Name = "pnlReportProgSemplif"
        Me.pnlReportProgSemplif.Size = New System.Drawing.Size(728, 381)
        Me.pnlReportProgSemplif.TabIndex = 48
        '
        'lvwPrgSemplifReport
        '
        Me.lvwPrgSemplifReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwPrgSemplifReport.AutoArrange = False
        Me.lvwPrgSemplifReport.BackColor = System.Drawing.Color.Black
        Me.lvwPrgSemplifReport.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.lvwPrgSemplifReport.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lvwPrgSemplifReport.ForeColor = System.Drawing.Color.DarkOrange
        Me.lvwPrgSemplifReport.FullRowSelect = True
        Me.lvwPrgSemplifReport.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwPrgSemplifReport.Location = New System.Drawing.Point(1, 70)
        Me.lvwPrgSemplifReport.MultiSelect = False
        Me.lvwPrgSemplifReport.Name = "lvwPrgSemplifReport"
        Me.lvwPrgSemplifReport.ShowGroups = False
        Me.lvwPrgSemplifReport.Size = New System.Drawing.Size(706, 234)
        Me.lvwPrgSemplifReport.TabIndex = 37
        Me.lvwPrgSemplifReport.UseCompatibleStateImageBehavior = False
        Me.lvwPrgSemplifReport.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 1200
        '
        'btnEndPrgSemplif
        '
        Me.btnEndPrgSemplif.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEndPrgSemplif.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnEndPrgSemplif.Enabled = False
        Me.btnEndPrgSemplif.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnEndPrgSemplif.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnEndPrgSemplif.Location = New System.Drawing.Point(320, 324)
        Me.btnEndPrgSemplif.Name = "btnEndPrgSemplif"
        Me.btnEndPrgSemplif.Size = New System.Drawing.Size(211, 36)
        Me.btnEndPrgSemplif.TabIndex = 38
        Me.btnEndPrgSemplif.Text = "xxx"
        Me.btnEndPrgSemplif.UseVisualStyleBackColor = False
        '
        'lblProgSemplifSubTitleReport
        '
        Me.lblProgSemplifSubTitleReport.AutoSize = True
        Me.lblProgSemplifSubTitleReport.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblProgSemplifSubTitleReport.Font = New System.Drawing.Font("Neuropol X Free", 12.25!)
        Me.lblProgSemplifSubTitleReport.ForeColor = System.Drawing.Color.Beige
        Me.lblProgSemplifSubTitleReport.Location = New System.Drawing.Point(6, 36)
        Me.lblProgSemplifSubTitleReport.Name = "lblProgSemplifSubTitleReport"
        Me.lblProgSemplifSubTitleReport.Size = New System.Drawing.Size(349, 22)
        Me.lblProgSemplifSubTitleReport.TabIndex = 36
        Me.lblProgSemplifSubTitleReport.Text = "Rapporto di programmazione"
        '
        'lblProgSemplifTitleReport
        '
        Me.lblProgSemplifTitleReport.AutoSize = True
        Me.lblProgSemplifTitleReport.Font = New System.Drawing.Font("Neuropol X Free", 14.25!)
        Me.lblProgSemplifTitleReport.ForeColor = System.Drawing.Color.MediumAquamarine
        Me.lblProgSemplifTitleReport.Location = New System.Drawing.Point(6, 12)
        Me.lblProgSemplifTitleReport.Name = "lblProgSemplifTitleReport"
        Me.lblProgSemplifTitleReport.Size = New System.Drawing.Size(586, 24)
        Me.lblProgSemplifTitleReport.TabIndex = 22
        Me.lblProgSemplifTitleReport.Text = "Programmazione semplificata da EasyConfig"
        '
        'btnSaveLog
        '
        Me.btnSaveLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveLog.BackColor = System.Drawing.Color.Black
        Me.btnSaveLog.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveLog.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnSaveLog.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveLog.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveLog.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSaveLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveLog.ForeColor = System.Drawing.Color.Snow
        Me.btnSaveLog.Image = CType(resources.GetObject("btnSaveLog.Image"), System.Drawing.Image)
        Me.btnSaveLog.Location = New System.Drawing.Point(174, 324)
        Me.btnSaveLog.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSaveLog.Name = "btnSaveLog"
        Me.btnSaveLog.Size = New System.Drawing.Size(35, 36)
        Me.btnSaveLog.TabIndex = 35
        Me.btnSaveLog.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSaveLog.UseVisualStyleBackColor = False
        '
        'pnlProgramPalette
        '
        Me.pnlProgramPalette.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlProgramPalette.Controls.Add(Me.btnPrgAllStart)
        Me.pnlProgramPalette.Controls.Add(Me.lblAllPrg)
        Me.pnlProgramPalette.Controls.Add(Me.lblPrg)
        Me.pnlProgramPalette.Controls.Add(Me.lblUidPrg)
        Me.pnlProgramPalette.Controls.Add(Me.lblProgSemplifProgramPageSubTitle)
        Me.pnlProgramPalette.Controls.Add(Me.btnPrgStart)
        Me.pnlProgramPalette.Controls.Add(Me.lblProgSemplifProgramPageTitle)
        Me.pnlProgramPalette.Controls.Add(Me.btnPrgUidStart)
        Me.pnlProgramPalette.Location = New System.Drawing.Point(1, 1)
        Me.pnlProgramPalette.Name = "pnlProgramPalette"
        Me.pnlProgramPalette.Size = New System.Drawing.Size(720, 391)
        Me.pnlProgramPalette.TabIndex = 62
        '
        'btnPrgAllStart
        '
        Me.btnPrgAllStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrgAllStart.BackColor = System.Drawing.Color.Black
        Me.btnPrgAllStart.BackgroundImage = My.Resources.Resources.Play3
        Me.btnPrgAllStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPrgAllStart.Enabled = False
        Me.btnPrgAllStart.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPrgAllStart.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgAllStart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgAllStart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgAllStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrgAllStart.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrgAllStart.Location = New System.Drawing.Point(25, 248)
        Me.btnPrgAllStart.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrgAllStart.Name = "btnPrgAllStart"
        Me.btnPrgAllStart.Size = New System.Drawing.Size(44, 44)
        Me.btnPrgAllStart.TabIndex = 68
        Me.btnPrgAllStart.TabStop = False
        Me.btnPrgAllStart.UseVisualStyleBackColor = False
        '
        'lblAllPrg
        '
        Me.lblAllPrg.AutoSize = True
        Me.lblAllPrg.Font = New System.Drawing.Font("Neuropol X Free", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllPrg.ForeColor = System.Drawing.Color.Beige
        Me.lblAllPrg.Location = New System.Drawing.Point(104, 262)
        Me.lblAllPrg.Name = "lblAllPrg"
        Me.lblAllPrg.Size = New System.Drawing.Size(63, 16)
        Me.lblAllPrg.TabIndex = 66
        Me.lblAllPrg.Text = "Label1"
        '
        'lblPrg
        '
        Me.lblPrg.AutoSize = True
        Me.lblPrg.Font = New System.Drawing.Font("Neuropol X Free", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrg.ForeColor = System.Drawing.Color.Beige
        Me.lblPrg.Location = New System.Drawing.Point(104, 183)
        Me.lblPrg.Name = "lblPrg"
        Me.lblPrg.Size = New System.Drawing.Size(63, 16)
        Me.lblPrg.TabIndex = 65
        Me.lblPrg.Text = "Label1"
        '
        'lblUidPrg
        '
        Me.lblUidPrg.AutoSize = True
        Me.lblUidPrg.Font = New System.Drawing.Font("Neuropol X Free", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUidPrg.ForeColor = System.Drawing.Color.Beige
        Me.lblUidPrg.Location = New System.Drawing.Point(104, 104)
        Me.lblUidPrg.Name = "lblUidPrg"
        Me.lblUidPrg.Size = New System.Drawing.Size(63, 16)
        Me.lblUidPrg.TabIndex = 64
        Me.lblUidPrg.Text = "Label1"
        '
        'lblProgSemplifProgramPageSubTitle
        '
        Me.lblProgSemplifProgramPageSubTitle.AutoSize = True
        Me.lblProgSemplifProgramPageSubTitle.Font = New System.Drawing.Font("Neuropol X Free", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgSemplifProgramPageSubTitle.ForeColor = System.Drawing.Color.Beige
        Me.lblProgSemplifProgramPageSubTitle.Location = New System.Drawing.Point(22, 47)
        Me.lblProgSemplifProgramPageSubTitle.Name = "lblProgSemplifProgramPageSubTitle"
        Me.lblProgSemplifProgramPageSubTitle.Size = New System.Drawing.Size(63, 16)
        Me.lblProgSemplifProgramPageSubTitle.TabIndex = 62
        Me.lblProgSemplifProgramPageSubTitle.Text = "Label1"
        '
        'btnPrgStart
        '
        Me.btnPrgStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrgStart.BackColor = System.Drawing.Color.Black
        Me.btnPrgStart.BackgroundImage = My.Resources.Resources.Play
        Me.btnPrgStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPrgStart.Enabled = False
        Me.btnPrgStart.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPrgStart.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgStart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgStart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrgStart.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrgStart.Location = New System.Drawing.Point(25, 166)
        Me.btnPrgStart.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrgStart.Name = "btnPrgStart"
        Me.btnPrgStart.Size = New System.Drawing.Size(44, 44)
        Me.btnPrgStart.TabIndex = 24
        Me.btnPrgStart.TabStop = False
        Me.btnPrgStart.UseVisualStyleBackColor = False
        Me.btnPrgStart.Visible = False
        '
        'lblProgSemplifProgramPageTitle
        '
        Me.lblProgSemplifProgramPageTitle.AutoSize = True
        Me.lblProgSemplifProgramPageTitle.Font = New System.Drawing.Font("Neuropol X Free", 14.25!)
        Me.lblProgSemplifProgramPageTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblProgSemplifProgramPageTitle.Location = New System.Drawing.Point(21, 14)
        Me.lblProgSemplifProgramPageTitle.Name = "lblProgSemplifProgramPageTitle"
        Me.lblProgSemplifProgramPageTitle.Size = New System.Drawing.Size(586, 24)
        Me.lblProgSemplifProgramPageTitle.TabIndex = 61
        Me.lblProgSemplifProgramPageTitle.Text = "Programmazione semplificata da EasyConfig"
        '
        'btnPrgUidStart
        '
        Me.btnPrgUidStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrgUidStart.BackColor = System.Drawing.Color.Black
        Me.btnPrgUidStart.BackgroundImage = My.Resources.Resources.Play21
        Me.btnPrgUidStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPrgUidStart.Enabled = False
        Me.btnPrgUidStart.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPrgUidStart.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgUidStart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgUidStart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgUidStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrgUidStart.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPrgUidStart.Image = CType(resources.GetObject("btnPrgUidStart.Image"), System.Drawing.Image)
        Me.btnPrgUidStart.Location = New System.Drawing.Point(25, 90)
        Me.btnPrgUidStart.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrgUidStart.Name = "btnPrgUidStart"
        Me.btnPrgUidStart.Size = New System.Drawing.Size(44, 44)
        Me.btnPrgUidStart.TabIndex = 34
        Me.btnPrgUidStart.TabStop = False
        Me.btnPrgUidStart.UseVisualStyleBackColor = False
        '
        'btnGoFilter
        '
        Me.btnGoFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGoFilter.BackColor = System.Drawing.Color.Black
        Me.btnGoFilter.BackgroundImage = My.Resources.Resources._Next
        Me.btnGoFilter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnGoFilter.Enabled = False
        Me.btnGoFilter.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnGoFilter.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGoFilter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGoFilter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGoFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGoFilter.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnGoFilter.Location = New System.Drawing.Point(673, 173)
        Me.btnGoFilter.Margin = New System.Windows.Forms.Padding(5)
        Me.btnGoFilter.Name = "btnGoFilter"
        Me.btnGoFilter.Size = New System.Drawing.Size(49, 44)
        Me.btnGoFilter.TabIndex = 49
        Me.btnGoFilter.UseVisualStyleBackColor = False
        '
        'lblSelAll
        '
        Me.lblSelAll.AutoSize = True
        Me.lblSelAll.Font = New System.Drawing.Font("Neuropol X Free", 8.25!)
        Me.lblSelAll.ForeColor = System.Drawing.Color.Beige
        Me.lblSelAll.Location = New System.Drawing.Point(34, 353)
        Me.lblSelAll.Name = "lblSelAll"
        Me.lblSelAll.Size = New System.Drawing.Size(53, 14)
        Me.lblSelAll.TabIndex = 52
        Me.lblSelAll.Text = "Label1"
        '
        'btnSelAll
        '
        Me.btnSelAll.Location = New System.Drawing.Point(12, 351)
        Me.btnSelAll.Name = "btnSelAll"
        Me.btnSelAll.Size = New System.Drawing.Size(17, 17)
        Me.btnSelAll.TabIndex = 51
        Me.btnSelAll.UseVisualStyleBackColor = True
        '
        'btnDeselAll
        '
        Me.btnDeselAll.Enabled = False
        Me.btnDeselAll.Location = New System.Drawing.Point(238, 352)
        Me.btnDeselAll.Name = "btnDeselAll"
        Me.btnDeselAll.Size = New System.Drawing.Size(17, 17)
        Me.btnDeselAll.TabIndex = 53
        Me.btnDeselAll.UseVisualStyleBackColor = True
        '
        'lblDeselAll
        '
        Me.lblDeselAll.AutoSize = True
        Me.lblDeselAll.Font = New System.Drawing.Font("Neuropol X Free", 8.25!)
        Me.lblDeselAll.ForeColor = System.Drawing.Color.Beige
        Me.lblDeselAll.Location = New System.Drawing.Point(261, 354)
        Me.lblDeselAll.Name = "lblDeselAll"
        Me.lblDeselAll.Size = New System.Drawing.Size(53, 14)
        Me.lblDeselAll.TabIndex = 54
        Me.lblDeselAll.Text = "Label1"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 1200
        '
        'lvwtMsgCheck
        '
        Me.lvwtMsgCheck.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwtMsgCheck.AutoArrange = False
        Me.lvwtMsgCheck.BackColor = System.Drawing.Color.Black
        Me.lvwtMsgCheck.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvwtMsgCheck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lvwtMsgCheck.ForeColor = System.Drawing.Color.Yellow
        Me.lvwtMsgCheck.FullRowSelect = True
        Me.lvwtMsgCheck.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwtMsgCheck.Location = New System.Drawing.Point(12, 68)
        Me.lvwtMsgCheck.MultiSelect = False
        Me.lvwtMsgCheck.Name = "lvwtMsgCheck"
        Me.lvwtMsgCheck.ShowGroups = False
        Me.lvwtMsgCheck.Size = New System.Drawing.Size(645, 271)
        Me.lvwtMsgCheck.TabIndex = 31
        Me.lvwtMsgCheck.UseCompatibleStateImageBehavior = False
        Me.lvwtMsgCheck.View = System.Windows.Forms.View.Details
        '
        'lvwtDevSelect
        '
        Me.lvwtDevSelect.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwtDevSelect.AutoArrange = False
        Me.lvwtDevSelect.BackColor = System.Drawing.Color.Black
        Me.lvwtDevSelect.CheckBoxes = True
        Me.lvwtDevSelect.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5})
        Me.lvwtDevSelect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lvwtDevSelect.ForeColor = System.Drawing.Color.Lime
        Me.lvwtDevSelect.FullRowSelect = True
        Me.lvwtDevSelect.GridLines = True
        Me.lvwtDevSelect.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvwtDevSelect.Location = New System.Drawing.Point(12, 65)
        Me.lvwtDevSelect.MultiSelect = False
        Me.lvwtDevSelect.Name = "lvwtDevSelect"
        Me.lvwtDevSelect.ShowGroups = False
        Me.lvwtDevSelect.Size = New System.Drawing.Size(645, 274)
        Me.lvwtDevSelect.TabIndex = 55
        Me.lvwtDevSelect.UseCompatibleStateImageBehavior = False
        Me.lvwtDevSelect.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "-"
        Me.ColumnHeader5.Width = 19
        '
        'lblSubTitleOpsType
        '
        Me.lblSubTitleOpsType.AutoSize = True
        Me.lblSubTitleOpsType.Font = New System.Drawing.Font("Neuropol X Free", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTitleOpsType.ForeColor = System.Drawing.Color.Beige
        Me.lblSubTitleOpsType.Location = New System.Drawing.Point(13, 42)
        Me.lblSubTitleOpsType.Name = "lblSubTitleOpsType"
        Me.lblSubTitleOpsType.Size = New System.Drawing.Size(63, 16)
        Me.lblSubTitleOpsType.TabIndex = 57
        Me.lblSubTitleOpsType.Text = "Label1"
        '
        'lblDevSelected
        '
        Me.lblDevSelected.AutoSize = True
        Me.lblDevSelected.Font = New System.Drawing.Font("Neuropol X Free", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevSelected.ForeColor = System.Drawing.Color.Lime
        Me.lblDevSelected.Location = New System.Drawing.Point(440, 354)
        Me.lblDevSelected.Name = "lblDevSelected"
        Me.lblDevSelected.Size = New System.Drawing.Size(58, 15)
        Me.lblDevSelected.TabIndex = 58
        Me.lblDevSelected.Text = "Label1"
        '
        'btnGoProgramPage
        '
        Me.btnGoProgramPage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGoProgramPage.BackColor = System.Drawing.Color.Black
        Me.btnGoProgramPage.BackgroundImage = My.Resources.Resources._Next
        Me.btnGoProgramPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnGoProgramPage.Enabled = False
        Me.btnGoProgramPage.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnGoProgramPage.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGoProgramPage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGoProgramPage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGoProgramPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGoProgramPage.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnGoProgramPage.Location = New System.Drawing.Point(673, 173)
        Me.btnGoProgramPage.Margin = New System.Windows.Forms.Padding(5)
        Me.btnGoProgramPage.Name = "btnGoProgramPage"
        Me.btnGoProgramPage.Size = New System.Drawing.Size(49, 44)
        Me.btnGoProgramPage.TabIndex = 61
        Me.btnGoProgramPage.UseVisualStyleBackColor = False
        '
        'frmProgSemplificata
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(726, 386)
        Me.Controls.Add(Me.pnlReportProgSemplif)
        Me.Controls.Add(Me.pnlProgramPalette)
        Me.Controls.Add(Me.pnlPrgSemplif)
        Me.Controls.Add(Me.lvwtDevSelect)
        Me.Controls.Add(Me.lblSelAll)
        Me.Controls.Add(Me.btnSelAll)
        Me.Controls.Add(Me.btnDeselAll)
        Me.Controls.Add(Me.lblDeselAll)
        Me.Controls.Add(Me.lblProgSemplifTitleOpnFile)
        Me.Controls.Add(Me.btnLoadPrgFile)
        Me.Controls.Add(Me.btnLoadFromSupervisor)
        Me.Controls.Add(Me.lvwtMsgCheck)
        Me.Controls.Add(Me.btnDeviceDiscoveryStart)
        Me.Controls.Add(Me.btnGoFilter)
        Me.Controls.Add(Me.lblDevSelected)
        Me.Controls.Add(Me.btnGoProgramPage)
        Me.Controls.Add(Me.lblSubTitleOpsType)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForeColor = System.Drawing.SystemColors.Info
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Location = New System.Drawing.Point(236, 174)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(742, 415)
        Me.Name = "frmProgSemplificata"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "xxx"
        Me.TopMost = True
        Me.pnlOptions.ResumeLayout(False)
        Me.pnlOptions.PerformLayout()
        Me.pnlPrgSemplif.ResumeLayout(False)
        Me.pnlPrgSemplif.PerformLayout()
        Me.pnlDeviceDiscovery.ResumeLayout(False)
        Me.pnlDeviceDiscovery.PerformLayout()
        CType(Me.pboxImagePrgGuidata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlReportProgSemplif.ResumeLayout(False)
        Me.pnlReportProgSemplif.PerformLayout()
        Me.pnlProgramPalette.ResumeLayout(False)
        Me.pnlProgramPalette.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
