<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProgGuidata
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProgGuidata))
        Me.pnlPrgSemplif = New System.Windows.Forms.Panel()
        Me.prgProgSemplif = New System.Windows.Forms.ProgressBar()
        Me.btnPgrDetailsView = New System.Windows.Forms.Button()
        Me.btnLeft = New System.Windows.Forms.Button()
        Me.lblPrgsSatusPerc = New System.Windows.Forms.Label()
        Me.txtPrgStatus = New System.Windows.Forms.Label()
        Me.lblProgSemplifTitleProg = New System.Windows.Forms.Label()
        Me.txtPrgGuidataTop = New System.Windows.Forms.Label()
        Me.lvwPrgSemplifDetails = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblProgSemplifSubTitleProg = New System.Windows.Forms.Label()
        Me.txtPrgGuidataBottom = New System.Windows.Forms.Label()
        Me.pboxImagePrgGuidata = New System.Windows.Forms.PictureBox()
        Me.lblProgSemplifSubTitleTypeProg = New System.Windows.Forms.Label()
        Me.pnlReporProgSemplif = New System.Windows.Forms.Panel()
        Me.btnEndPrgSemplif = New System.Windows.Forms.Button()
        Me.lblProgSemplifSubTitleReport = New System.Windows.Forms.Label()
        Me.lblProgSemplifTitleReport = New System.Windows.Forms.Label()
        Me.btnSaveLog = New System.Windows.Forms.Button()
        Me.lvwPrgSemplifReport = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblProgSemplifTitleOpnFile = New System.Windows.Forms.Label()
        Me.btnLoadPrgFile = New System.Windows.Forms.Button()
        Me.btnPrgStart = New System.Windows.Forms.Button()
        Me.lvwtMsgCheck = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnLoadFromSupervisor = New System.Windows.Forms.Button()
        Me.btnGoFilter = New System.Windows.Forms.Button()
        Me.lvwtDevSelect = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnSelAll = New System.Windows.Forms.Button()
        Me.lblSelAll = New System.Windows.Forms.Label()
        Me.lblDeselAll = New System.Windows.Forms.Label()
        Me.btnDeselAll = New System.Windows.Forms.Button()
        Me.pnlPrgSemplif.SuspendLayout()
        CType(Me.pboxImagePrgGuidata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReporProgSemplif.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlPrgSemplif
        '
        Me.pnlPrgSemplif.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPrgSemplif.BackColor = System.Drawing.SystemColors.ControlText
        Me.pnlPrgSemplif.Controls.Add(Me.prgProgSemplif)
        Me.pnlPrgSemplif.Controls.Add(Me.btnPgrDetailsView)
        Me.pnlPrgSemplif.Controls.Add(Me.btnLeft)
        Me.pnlPrgSemplif.Controls.Add(Me.lblPrgsSatusPerc)
        Me.pnlPrgSemplif.Controls.Add(Me.txtPrgStatus)
        Me.pnlPrgSemplif.Controls.Add(Me.lblProgSemplifTitleProg)
        Me.pnlPrgSemplif.Controls.Add(Me.txtPrgGuidataTop)
        Me.pnlPrgSemplif.Controls.Add(Me.lvwPrgSemplifDetails)
        Me.pnlPrgSemplif.Controls.Add(Me.lblProgSemplifSubTitleProg)
        Me.pnlPrgSemplif.Controls.Add(Me.txtPrgGuidataBottom)
        Me.pnlPrgSemplif.Controls.Add(Me.pboxImagePrgGuidata)
        Me.pnlPrgSemplif.Controls.Add(Me.lblProgSemplifSubTitleTypeProg)
        Me.pnlPrgSemplif.Location = New System.Drawing.Point(2, 2)
        Me.pnlPrgSemplif.Name = "pnlPrgSemplif"
        Me.pnlPrgSemplif.Size = New System.Drawing.Size(725, 364)
        Me.pnlPrgSemplif.TabIndex = 2
        '
        'prgProgSemplif
        '
        Me.prgProgSemplif.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prgProgSemplif.BackColor = System.Drawing.Color.Beige
        Me.prgProgSemplif.ForeColor = System.Drawing.Color.Lime
        Me.prgProgSemplif.Location = New System.Drawing.Point(14, 111)
        Me.prgProgSemplif.Name = "prgProgSemplif"
        Me.prgProgSemplif.Size = New System.Drawing.Size(705, 23)
        Me.prgProgSemplif.TabIndex = 34
        '
        'btnPgrDetailsView
        '
        Me.btnPgrDetailsView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPgrDetailsView.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPgrDetailsView.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnPgrDetailsView.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnPgrDetailsView.Location = New System.Drawing.Point(688, 179)
        Me.btnPgrDetailsView.Name = "btnPgrDetailsView"
        Me.btnPgrDetailsView.Size = New System.Drawing.Size(34, 23)
        Me.btnPgrDetailsView.TabIndex = 33
        Me.btnPgrDetailsView.Text = "-"
        Me.btnPgrDetailsView.UseVisualStyleBackColor = False
        '
        'btnLeft
        '
        Me.btnLeft.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLeft.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnLeft.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnLeft.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnLeft.Location = New System.Drawing.Point(647, 146)
        Me.btnLeft.Name = "btnLeft"
        Me.btnLeft.Size = New System.Drawing.Size(75, 23)
        Me.btnLeft.TabIndex = 32
        Me.btnLeft.Text = "Button1"
        Me.btnLeft.UseVisualStyleBackColor = False
        '
        'lblPrgsSatusPerc
        '
        Me.lblPrgsSatusPerc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPrgsSatusPerc.AutoSize = True
        Me.lblPrgsSatusPerc.BackColor = System.Drawing.Color.Black
        Me.lblPrgsSatusPerc.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblPrgsSatusPerc.ForeColor = System.Drawing.Color.Beige
        Me.lblPrgsSatusPerc.Location = New System.Drawing.Point(376, 83)
        Me.lblPrgsSatusPerc.Name = "lblPrgsSatusPerc"
        Me.lblPrgsSatusPerc.Size = New System.Drawing.Size(42, 16)
        Me.lblPrgsSatusPerc.TabIndex = 31
        Me.lblPrgsSatusPerc.Text = "100%"
        '
        'txtPrgStatus
        '
        Me.txtPrgStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrgStatus.AutoSize = True
        Me.txtPrgStatus.BackColor = System.Drawing.Color.Black
        Me.txtPrgStatus.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrgStatus.ForeColor = System.Drawing.Color.Beige
        Me.txtPrgStatus.Location = New System.Drawing.Point(287, 83)
        Me.txtPrgStatus.Name = "txtPrgStatus"
        Me.txtPrgStatus.Size = New System.Drawing.Size(45, 16)
        Me.txtPrgStatus.TabIndex = 30
        Me.txtPrgStatus.Text = "0 di 0"
        '
        'lblProgSemplifTitleProg
        '
        Me.lblProgSemplifTitleProg.AutoSize = True
        Me.lblProgSemplifTitleProg.Font = New System.Drawing.Font("Neuropol X Free", 14.25!)
        Me.lblProgSemplifTitleProg.ForeColor = System.Drawing.Color.Lime
        Me.lblProgSemplifTitleProg.Location = New System.Drawing.Point(6, 12)
        Me.lblProgSemplifTitleProg.Name = "lblProgSemplifTitleProg"
        Me.lblProgSemplifTitleProg.Size = New System.Drawing.Size(532, 24)
        Me.lblProgSemplifTitleProg.TabIndex = 21
        Me.lblProgSemplifTitleProg.Text = "Programmazione guidata da EasyConfig"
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
        Me.lvwPrgSemplifDetails.Location = New System.Drawing.Point(2, 208)
        Me.lvwPrgSemplifDetails.MultiSelect = False
        Me.lvwPrgSemplifDetails.Name = "lvwPrgSemplifDetails"
        Me.lvwPrgSemplifDetails.ShowGroups = False
        Me.lvwPrgSemplifDetails.Size = New System.Drawing.Size(720, 156)
        Me.lvwPrgSemplifDetails.TabIndex = 23
        Me.lvwPrgSemplifDetails.UseCompatibleStateImageBehavior = False
        Me.lvwPrgSemplifDetails.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 1200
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
        Me.pboxImagePrgGuidata.Location = New System.Drawing.Point(620, 12)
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
        'pnlReporProgSemplif
        '
        Me.pnlReporProgSemplif.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlReporProgSemplif.Controls.Add(Me.btnEndPrgSemplif)
        Me.pnlReporProgSemplif.Controls.Add(Me.lblProgSemplifSubTitleReport)
        Me.pnlReporProgSemplif.Controls.Add(Me.lblProgSemplifTitleReport)
        Me.pnlReporProgSemplif.Controls.Add(Me.btnSaveLog)
        Me.pnlReporProgSemplif.Controls.Add(Me.lvwPrgSemplifReport)
        Me.pnlReporProgSemplif.Location = New System.Drawing.Point(1, 2)
        Me.pnlReporProgSemplif.Name = "pnlReporProgSemplif"
        Me.pnlReporProgSemplif.Size = New System.Drawing.Size(727, 371)
        Me.pnlReporProgSemplif.TabIndex = 36
        '
        'btnEndPrgSemplif
        '
        Me.btnEndPrgSemplif.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEndPrgSemplif.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnEndPrgSemplif.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnEndPrgSemplif.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnEndPrgSemplif.Location = New System.Drawing.Point(341, 314)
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
        Me.lblProgSemplifTitleReport.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblProgSemplifTitleReport.Location = New System.Drawing.Point(6, 12)
        Me.lblProgSemplifTitleReport.Name = "lblProgSemplifTitleReport"
        Me.lblProgSemplifTitleReport.Size = New System.Drawing.Size(532, 24)
        Me.lblProgSemplifTitleReport.TabIndex = 22
        Me.lblProgSemplifTitleReport.Text = "Programmazione guidata da EasyConfig"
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
        Me.btnSaveLog.Location = New System.Drawing.Point(137, 314)
        Me.btnSaveLog.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSaveLog.Name = "btnSaveLog"
        Me.btnSaveLog.Size = New System.Drawing.Size(35, 36)
        Me.btnSaveLog.TabIndex = 35
        Me.btnSaveLog.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveLog.UseVisualStyleBackColor = False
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
        Me.lvwPrgSemplifReport.Location = New System.Drawing.Point(6, 69)
        Me.lvwPrgSemplifReport.MultiSelect = False
        Me.lvwPrgSemplifReport.Name = "lvwPrgSemplifReport"
        Me.lvwPrgSemplifReport.ShowGroups = False
        Me.lvwPrgSemplifReport.Size = New System.Drawing.Size(714, 224)
        Me.lvwPrgSemplifReport.TabIndex = 37
        Me.lvwPrgSemplifReport.UseCompatibleStateImageBehavior = False
        Me.lvwPrgSemplifReport.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 1200
        '
        'lblProgSemplifTitleOpnFile
        '
        Me.lblProgSemplifTitleOpnFile.AutoSize = True
        Me.lblProgSemplifTitleOpnFile.Font = New System.Drawing.Font("Neuropol X Free", 14.25!)
        Me.lblProgSemplifTitleOpnFile.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblProgSemplifTitleOpnFile.Location = New System.Drawing.Point(12, 9)
        Me.lblProgSemplifTitleOpnFile.Name = "lblProgSemplifTitleOpnFile"
        Me.lblProgSemplifTitleOpnFile.Size = New System.Drawing.Size(532, 24)
        Me.lblProgSemplifTitleOpnFile.TabIndex = 23
        Me.lblProgSemplifTitleOpnFile.Text = "Programmazione guidata da EasyConfig"
        '
        'btnLoadPrgFile
        '
        Me.btnLoadPrgFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoadPrgFile.BackColor = System.Drawing.Color.Black
        Me.btnLoadPrgFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLoadPrgFile.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnLoadPrgFile.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadPrgFile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadPrgFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadPrgFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadPrgFile.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnLoadPrgFile.Image = CType(resources.GetObject("btnLoadPrgFile.Image"), System.Drawing.Image)
        Me.btnLoadPrgFile.Location = New System.Drawing.Point(668, 138)
        Me.btnLoadPrgFile.Margin = New System.Windows.Forms.Padding(5)
        Me.btnLoadPrgFile.Name = "btnLoadPrgFile"
        Me.btnLoadPrgFile.Size = New System.Drawing.Size(44, 44)
        Me.btnLoadPrgFile.TabIndex = 21
        Me.btnLoadPrgFile.UseVisualStyleBackColor = False
        '
        'btnPrgStart
        '
        Me.btnPrgStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrgStart.BackColor = System.Drawing.Color.Black
        Me.btnPrgStart.BackgroundImage = My.Resources.Play
        Me.btnPrgStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPrgStart.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPrgStart.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgStart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgStart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrgStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrgStart.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnPrgStart.Location = New System.Drawing.Point(668, 217)
        Me.btnPrgStart.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrgStart.Name = "btnPrgStart"
        Me.btnPrgStart.Size = New System.Drawing.Size(44, 44)
        Me.btnPrgStart.TabIndex = 24
        Me.btnPrgStart.TabStop = False
        Me.btnPrgStart.UseVisualStyleBackColor = False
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
        Me.lvwtMsgCheck.Location = New System.Drawing.Point(12, 59)
        Me.lvwtMsgCheck.MultiSelect = False
        Me.lvwtMsgCheck.Name = "lvwtMsgCheck"
        Me.lvwtMsgCheck.ShowGroups = False
        Me.lvwtMsgCheck.Size = New System.Drawing.Size(649, 276)
        Me.lvwtMsgCheck.TabIndex = 31
        Me.lvwtMsgCheck.UseCompatibleStateImageBehavior = False
        Me.lvwtMsgCheck.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 1200
        '
        'btnLoadFromSupervisor
        '
        Me.btnLoadFromSupervisor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoadFromSupervisor.BackColor = System.Drawing.Color.Black
        Me.btnLoadFromSupervisor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLoadFromSupervisor.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnLoadFromSupervisor.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadFromSupervisor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadFromSupervisor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLoadFromSupervisor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadFromSupervisor.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnLoadFromSupervisor.Image = My.Resources.ReadYellow
        Me.btnLoadFromSupervisor.Location = New System.Drawing.Point(668, 59)
        Me.btnLoadFromSupervisor.Margin = New System.Windows.Forms.Padding(5)
        Me.btnLoadFromSupervisor.Name = "btnLoadFromSupervisor"
        Me.btnLoadFromSupervisor.Size = New System.Drawing.Size(44, 44)
        Me.btnLoadFromSupervisor.TabIndex = 33
        Me.btnLoadFromSupervisor.UseVisualStyleBackColor = False
        '
        'btnGoFilter
        '
        Me.btnGoFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGoFilter.BackColor = System.Drawing.Color.Black
        Me.btnGoFilter.BackgroundImage = My.Resources.PlayCont
        Me.btnGoFilter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnGoFilter.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnGoFilter.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGoFilter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGoFilter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnGoFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGoFilter.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnGoFilter.Location = New System.Drawing.Point(667, 218)
        Me.btnGoFilter.Margin = New System.Windows.Forms.Padding(5)
        Me.btnGoFilter.Name = "btnGoFilter"
        Me.btnGoFilter.Size = New System.Drawing.Size(49, 53)
        Me.btnGoFilter.TabIndex = 34
        Me.btnGoFilter.UseVisualStyleBackColor = False
        '
        'lvwtDevSelect
        '
        Me.lvwtDevSelect.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwtDevSelect.AutoArrange = False
        Me.lvwtDevSelect.BackColor = System.Drawing.Color.Black
        Me.lvwtDevSelect.CheckBoxes = True
        Me.lvwtDevSelect.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lvwtDevSelect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lvwtDevSelect.ForeColor = System.Drawing.Color.Lime
        Me.lvwtDevSelect.FullRowSelect = True
        Me.lvwtDevSelect.GridLines = True
        Me.lvwtDevSelect.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvwtDevSelect.Location = New System.Drawing.Point(13, 60)
        Me.lvwtDevSelect.MultiSelect = False
        Me.lvwtDevSelect.Name = "lvwtDevSelect"
        Me.lvwtDevSelect.ShowGroups = False
        Me.lvwtDevSelect.Size = New System.Drawing.Size(649, 275)
        Me.lvwtDevSelect.TabIndex = 35
        Me.lvwtDevSelect.UseCompatibleStateImageBehavior = False
        Me.lvwtDevSelect.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "-"
        Me.ColumnHeader4.Width = 19
        '
        'btnSelAll
        '
        Me.btnSelAll.Location = New System.Drawing.Point(16, 342)
        Me.btnSelAll.Name = "btnSelAll"
        Me.btnSelAll.Size = New System.Drawing.Size(17, 17)
        Me.btnSelAll.TabIndex = 36
        Me.btnSelAll.UseVisualStyleBackColor = True
        '
        'lblSelAll
        '
        Me.lblSelAll.AutoSize = True
        Me.lblSelAll.Font = New System.Drawing.Font("Neuropol X Free", 8.25!)
        Me.lblSelAll.ForeColor = System.Drawing.Color.Beige
        Me.lblSelAll.Location = New System.Drawing.Point(38, 344)
        Me.lblSelAll.Name = "lblSelAll"
        Me.lblSelAll.Size = New System.Drawing.Size(53, 14)
        Me.lblSelAll.TabIndex = 37
        Me.lblSelAll.Text = "Label1"
        '
        'lblDeselAll
        '
        Me.lblDeselAll.AutoSize = True
        Me.lblDeselAll.Font = New System.Drawing.Font("Neuropol X Free", 8.25!)
        Me.lblDeselAll.ForeColor = System.Drawing.Color.Beige
        Me.lblDeselAll.Location = New System.Drawing.Point(265, 345)
        Me.lblDeselAll.Name = "lblDeselAll"
        Me.lblDeselAll.Size = New System.Drawing.Size(53, 14)
        Me.lblDeselAll.TabIndex = 39
        Me.lblDeselAll.Text = "Label1"
        '
        'btnDeselAll
        '
        Me.btnDeselAll.Location = New System.Drawing.Point(243, 343)
        Me.btnDeselAll.Name = "btnDeselAll"
        Me.btnDeselAll.Size = New System.Drawing.Size(17, 17)
        Me.btnDeselAll.TabIndex = 38
        Me.btnDeselAll.UseVisualStyleBackColor = True
        '
        'frmProgGuidata
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(726, 376)
        Me.Controls.Add(Me.pnlReporProgSemplif)
        Me.Controls.Add(Me.pnlPrgSemplif)
        Me.Controls.Add(Me.lvwtDevSelect)
        Me.Controls.Add(Me.btnGoFilter)
        Me.Controls.Add(Me.lblProgSemplifTitleOpnFile)
        Me.Controls.Add(Me.btnPrgStart)
        Me.Controls.Add(Me.btnLoadPrgFile)
        Me.Controls.Add(Me.lvwtMsgCheck)
        Me.Controls.Add(Me.btnLoadFromSupervisor)
        Me.Controls.Add(Me.lblSelAll)
        Me.Controls.Add(Me.btnSelAll)
        Me.Controls.Add(Me.btnDeselAll)
        Me.Controls.Add(Me.lblDeselAll)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForeColor = System.Drawing.SystemColors.Info
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Location = New System.Drawing.Point(236, 174)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(742, 415)
        Me.Name = "frmProgGuidata"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "xxx"
        Me.TopMost = True
        Me.pnlPrgSemplif.ResumeLayout(False)
        Me.pnlPrgSemplif.PerformLayout()
        CType(Me.pboxImagePrgGuidata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlReporProgSemplif.ResumeLayout(False)
        Me.pnlReporProgSemplif.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlPrgSemplif As System.Windows.Forms.Panel
    Friend WithEvents txtPrgGuidataTop As System.Windows.Forms.Label
    Friend WithEvents lvwPrgSemplifDetails As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblProgSemplifSubTitleProg As System.Windows.Forms.Label
    Friend WithEvents lblProgSemplifTitleProg As System.Windows.Forms.Label
    Friend WithEvents lblProgSemplifTitleOpnFile As System.Windows.Forms.Label
    Friend WithEvents btnLoadPrgFile As System.Windows.Forms.Button
    Friend WithEvents btnPrgStart As System.Windows.Forms.Button
    Friend WithEvents lvwtMsgCheck As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblPrgsSatusPerc As System.Windows.Forms.Label
    Friend WithEvents txtPrgStatus As System.Windows.Forms.Label
    Friend WithEvents btnLeft As System.Windows.Forms.Button
    Friend WithEvents btnPgrDetailsView As System.Windows.Forms.Button
    Friend WithEvents prgProgSemplif As System.Windows.Forms.ProgressBar
    Friend WithEvents pnlReporProgSemplif As System.Windows.Forms.Panel
    Friend WithEvents btnEndPrgSemplif As System.Windows.Forms.Button
    Friend WithEvents lblProgSemplifSubTitleReport As System.Windows.Forms.Label
    Friend WithEvents lblProgSemplifTitleReport As System.Windows.Forms.Label
    Friend WithEvents btnSaveLog As System.Windows.Forms.Button
    Friend WithEvents lvwPrgSemplifReport As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtPrgGuidataBottom As System.Windows.Forms.Label
    Public WithEvents pboxImagePrgGuidata As System.Windows.Forms.PictureBox
    Friend WithEvents lblProgSemplifSubTitleTypeProg As System.Windows.Forms.Label
    Friend WithEvents btnLoadFromSupervisor As System.Windows.Forms.Button
    Friend WithEvents btnGoFilter As System.Windows.Forms.Button
    Friend WithEvents lvwtDevSelect As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnSelAll As System.Windows.Forms.Button
    Friend WithEvents lblSelAll As System.Windows.Forms.Label
    Friend WithEvents lblDeselAll As System.Windows.Forms.Label
    Friend WithEvents btnDeselAll As System.Windows.Forms.Button
End Class
