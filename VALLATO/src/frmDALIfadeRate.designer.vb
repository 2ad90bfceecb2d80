<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDALIfadeRate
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDALIfadeRate))
        Me.lblFadeRatePage = New System.Windows.Forms.Label()
        Me.btnDALIfadeRateExit = New System.Windows.Forms.Button()
        Me.lblDALIFadeRateMessage = New System.Windows.Forms.Label()
        Me.pnlDALIFadeRate = New System.Windows.Forms.Panel()
        Me.btnUpdateFadeRateConf = New System.Windows.Forms.Button()
        Me.btnReloadFadeRateConf = New System.Windows.Forms.Button()
        Me.cmbfadeRateG0 = New System.Windows.Forms.ComboBox()
        Me.lblfadeRateG15 = New System.Windows.Forms.Label()
        Me.lblfadeRateG0 = New System.Windows.Forms.Label()
        Me.cmbfadeRateG15 = New System.Windows.Forms.ComboBox()
        Me.cmbfadeRateG8 = New System.Windows.Forms.ComboBox()
        Me.lblfadeRateG7 = New System.Windows.Forms.Label()
        Me.lblfadeRateG8 = New System.Windows.Forms.Label()
        Me.cmbfadeRateG7 = New System.Windows.Forms.ComboBox()
        Me.cmbfadeRateG1 = New System.Windows.Forms.ComboBox()
        Me.lblfadeRateG14 = New System.Windows.Forms.Label()
        Me.lblfadeRateG1 = New System.Windows.Forms.Label()
        Me.cmbfadeRateG14 = New System.Windows.Forms.ComboBox()
        Me.cmbfadeRateG9 = New System.Windows.Forms.ComboBox()
        Me.lblfadeRateG6 = New System.Windows.Forms.Label()
        Me.lblfadeRateG9 = New System.Windows.Forms.Label()
        Me.cmbfadeRateG6 = New System.Windows.Forms.ComboBox()
        Me.cmbfadeRateG2 = New System.Windows.Forms.ComboBox()
        Me.lblfadeRateG13 = New System.Windows.Forms.Label()
        Me.lblfadeRateG2 = New System.Windows.Forms.Label()
        Me.cmbfadeRateG13 = New System.Windows.Forms.ComboBox()
        Me.cmbfadeRateG10 = New System.Windows.Forms.ComboBox()
        Me.lblfadeRateG5 = New System.Windows.Forms.Label()
        Me.lblfadeRateG10 = New System.Windows.Forms.Label()
        Me.cmbfadeRateG5 = New System.Windows.Forms.ComboBox()
        Me.cmbfadeRateG3 = New System.Windows.Forms.ComboBox()
        Me.lblfadeRateG12 = New System.Windows.Forms.Label()
        Me.lblfadeRateG3 = New System.Windows.Forms.Label()
        Me.cmbfadeRateG12 = New System.Windows.Forms.ComboBox()
        Me.cmbfadeRateG11 = New System.Windows.Forms.ComboBox()
        Me.lblfadeRateG4 = New System.Windows.Forms.Label()
        Me.lblfadeRateG11 = New System.Windows.Forms.Label()
        Me.cmbfadeRateG4 = New System.Windows.Forms.ComboBox()
        Me.pnlDALIFadeRate.SuspendLayout
        Me.SuspendLayout
        '
        'lblFadeRatePage
        '
        Me.lblFadeRatePage.BackColor = System.Drawing.Color.Blue
        Me.lblFadeRatePage.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblFadeRatePage.ForeColor = System.Drawing.Color.Yellow
        Me.lblFadeRatePage.Location = New System.Drawing.Point(11, 373)
        Me.lblFadeRatePage.Name = "lblFadeRatePage"
        Me.lblFadeRatePage.Size = New System.Drawing.Size(728, 35)
        Me.lblFadeRatePage.TabIndex = 256
        Me.lblFadeRatePage.Text = "Fade Rate Gruppi DALI"
        Me.lblFadeRatePage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDALIfadeRateExit
        '
        Me.btnDALIfadeRateExit.BackColor = System.Drawing.Color.Black
        Me.btnDALIfadeRateExit.BackgroundImage = CType(resources.GetObject("btnDALIfadeRateExit.BackgroundImage"),System.Drawing.Image)
        Me.btnDALIfadeRateExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDALIfadeRateExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnDALIfadeRateExit.FlatAppearance.BorderSize = 0
        Me.btnDALIfadeRateExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btnDALIfadeRateExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btnDALIfadeRateExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDALIfadeRateExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDALIfadeRateExit.Location = New System.Drawing.Point(746, 368)
        Me.btnDALIfadeRateExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDALIfadeRateExit.Name = "btnDALIfadeRateExit"
        Me.btnDALIfadeRateExit.Size = New System.Drawing.Size(48, 48)
        Me.btnDALIfadeRateExit.TabIndex = 255
        Me.btnDALIfadeRateExit.UseVisualStyleBackColor = false
        '
        'lblDALIFadeRateMessage
        '
        Me.lblDALIFadeRateMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblDALIFadeRateMessage.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblDALIFadeRateMessage.ForeColor = System.Drawing.Color.Yellow
        Me.lblDALIFadeRateMessage.Location = New System.Drawing.Point(43, 342)
        Me.lblDALIFadeRateMessage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDALIFadeRateMessage.Name = "lblDALIFadeRateMessage"
        Me.lblDALIFadeRateMessage.Size = New System.Drawing.Size(724, 18)
        Me.lblDALIFadeRateMessage.TabIndex = 320
        Me.lblDALIFadeRateMessage.Text = "XXXXX"
        Me.lblDALIFadeRateMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlDALIFadeRate
        '
        Me.pnlDALIFadeRate.Controls.Add(Me.btnUpdateFadeRateConf)
        Me.pnlDALIFadeRate.Controls.Add(Me.btnReloadFadeRateConf)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG0)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG15)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG0)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG15)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG8)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG7)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG8)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG7)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG1)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG14)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG1)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG14)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG9)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG6)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG9)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG6)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG2)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG13)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG2)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG13)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG10)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG5)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG10)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG5)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG3)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG12)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG3)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG12)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG11)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG4)
        Me.pnlDALIFadeRate.Controls.Add(Me.lblfadeRateG11)
        Me.pnlDALIFadeRate.Controls.Add(Me.cmbfadeRateG4)
        Me.pnlDALIFadeRate.Location = New System.Drawing.Point(3, 12)
        Me.pnlDALIFadeRate.Name = "pnlDALIFadeRate"
        Me.pnlDALIFadeRate.Size = New System.Drawing.Size(804, 327)
        Me.pnlDALIFadeRate.TabIndex = 321
        '
        'btnUpdateFadeRateConf
        '
        Me.btnUpdateFadeRateConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(8,Byte),Integer), CType(CType(8,Byte),Integer), CType(CType(8,Byte),Integer))
        Me.btnUpdateFadeRateConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateFadeRateConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnUpdateFadeRateConf.ForeColor = System.Drawing.Color.Red
        Me.btnUpdateFadeRateConf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdateFadeRateConf.Location = New System.Drawing.Point(405, 268)
        Me.btnUpdateFadeRateConf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdateFadeRateConf.Name = "btnUpdateFadeRateConf"
        Me.btnUpdateFadeRateConf.Size = New System.Drawing.Size(148, 42)
        Me.btnUpdateFadeRateConf.TabIndex = 355
        Me.btnUpdateFadeRateConf.Text = "Scrivi configurazione "
        Me.btnUpdateFadeRateConf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUpdateFadeRateConf.UseVisualStyleBackColor = false
        '
        'btnReloadFadeRateConf
        '
        Me.btnReloadFadeRateConf.BackColor = System.Drawing.Color.FromArgb(CType(CType(8,Byte),Integer), CType(CType(8,Byte),Integer), CType(CType(8,Byte),Integer))
        Me.btnReloadFadeRateConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReloadFadeRateConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnReloadFadeRateConf.ForeColor = System.Drawing.Color.Lime
        Me.btnReloadFadeRateConf.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReloadFadeRateConf.Location = New System.Drawing.Point(251, 268)
        Me.btnReloadFadeRateConf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReloadFadeRateConf.Name = "btnReloadFadeRateConf"
        Me.btnReloadFadeRateConf.Size = New System.Drawing.Size(146, 43)
        Me.btnReloadFadeRateConf.TabIndex = 354
        Me.btnReloadFadeRateConf.Text = "Ricarica configurazione"
        Me.btnReloadFadeRateConf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReloadFadeRateConf.UseVisualStyleBackColor = false
        '
        'cmbfadeRateG0
        '
        Me.cmbfadeRateG0.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG0.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG0.FormattingEnabled = true
        Me.cmbfadeRateG0.Location = New System.Drawing.Point(292, 4)
        Me.cmbfadeRateG0.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG0.Name = "cmbfadeRateG0"
        Me.cmbfadeRateG0.Size = New System.Drawing.Size(106, 24)
        Me.cmbfadeRateG0.TabIndex = 322
        '
        'lblfadeRateG15
        '
        Me.lblfadeRateG15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG15.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG15.Location = New System.Drawing.Point(405, 227)
        Me.lblfadeRateG15.Name = "lblfadeRateG15"
        Me.lblfadeRateG15.Size = New System.Drawing.Size(286, 20)
        Me.lblfadeRateG15.TabIndex = 353
        Me.lblfadeRateG15.Text = "FADE RATE RAPPRESENTANTE GRUPPO 16"
        Me.lblfadeRateG15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblfadeRateG0
        '
        Me.lblfadeRateG0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG0.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG0.Location = New System.Drawing.Point(5, 5)
        Me.lblfadeRateG0.Name = "lblfadeRateG0"
        Me.lblfadeRateG0.Size = New System.Drawing.Size(280, 20)
        Me.lblfadeRateG0.TabIndex = 323
        Me.lblfadeRateG0.Text = "FADE RATE RAPPRESENTANTE GRUPPO 1"
        Me.lblfadeRateG0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbfadeRateG15
        '
        Me.cmbfadeRateG15.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG15.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG15.FormattingEnabled = true
        Me.cmbfadeRateG15.Location = New System.Drawing.Point(699, 226)
        Me.cmbfadeRateG15.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG15.Name = "cmbfadeRateG15"
        Me.cmbfadeRateG15.Size = New System.Drawing.Size(98, 24)
        Me.cmbfadeRateG15.TabIndex = 352
        '
        'cmbfadeRateG8
        '
        Me.cmbfadeRateG8.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG8.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG8.FormattingEnabled = true
        Me.cmbfadeRateG8.Location = New System.Drawing.Point(699, 4)
        Me.cmbfadeRateG8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG8.Name = "cmbfadeRateG8"
        Me.cmbfadeRateG8.Size = New System.Drawing.Size(98, 24)
        Me.cmbfadeRateG8.TabIndex = 324
        '
        'lblfadeRateG7
        '
        Me.lblfadeRateG7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG7.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG7.Location = New System.Drawing.Point(5, 227)
        Me.lblfadeRateG7.Name = "lblfadeRateG7"
        Me.lblfadeRateG7.Size = New System.Drawing.Size(280, 20)
        Me.lblfadeRateG7.TabIndex = 351
        Me.lblfadeRateG7.Text = "FADE RATE RAPPRESENTANTE GRUPPO 8"
        Me.lblfadeRateG7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblfadeRateG8
        '
        Me.lblfadeRateG8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG8.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG8.Location = New System.Drawing.Point(405, 5)
        Me.lblfadeRateG8.Name = "lblfadeRateG8"
        Me.lblfadeRateG8.Size = New System.Drawing.Size(286, 20)
        Me.lblfadeRateG8.TabIndex = 325
        Me.lblfadeRateG8.Text = "FADE RATE RAPPRESENTANTE GRUPPO 9"
        Me.lblfadeRateG8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbfadeRateG7
        '
        Me.cmbfadeRateG7.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG7.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG7.FormattingEnabled = true
        Me.cmbfadeRateG7.Location = New System.Drawing.Point(292, 226)
        Me.cmbfadeRateG7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG7.Name = "cmbfadeRateG7"
        Me.cmbfadeRateG7.Size = New System.Drawing.Size(106, 24)
        Me.cmbfadeRateG7.TabIndex = 350
        '
        'cmbfadeRateG1
        '
        Me.cmbfadeRateG1.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG1.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG1.FormattingEnabled = true
        Me.cmbfadeRateG1.Location = New System.Drawing.Point(292, 34)
        Me.cmbfadeRateG1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG1.Name = "cmbfadeRateG1"
        Me.cmbfadeRateG1.Size = New System.Drawing.Size(106, 24)
        Me.cmbfadeRateG1.TabIndex = 326
        '
        'lblfadeRateG14
        '
        Me.lblfadeRateG14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG14.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG14.Location = New System.Drawing.Point(405, 195)
        Me.lblfadeRateG14.Name = "lblfadeRateG14"
        Me.lblfadeRateG14.Size = New System.Drawing.Size(286, 20)
        Me.lblfadeRateG14.TabIndex = 349
        Me.lblfadeRateG14.Text = "FADE RATE RAPPRESENTANTE GRUPPO 15"
        Me.lblfadeRateG14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblfadeRateG1
        '
        Me.lblfadeRateG1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG1.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG1.Location = New System.Drawing.Point(5, 35)
        Me.lblfadeRateG1.Name = "lblfadeRateG1"
        Me.lblfadeRateG1.Size = New System.Drawing.Size(280, 20)
        Me.lblfadeRateG1.TabIndex = 327
        Me.lblfadeRateG1.Text = "FADE RATE RAPPRESENTANTE GRUPPO 2"
        Me.lblfadeRateG1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbfadeRateG14
        '
        Me.cmbfadeRateG14.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG14.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG14.FormattingEnabled = true
        Me.cmbfadeRateG14.Location = New System.Drawing.Point(699, 194)
        Me.cmbfadeRateG14.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG14.Name = "cmbfadeRateG14"
        Me.cmbfadeRateG14.Size = New System.Drawing.Size(98, 24)
        Me.cmbfadeRateG14.TabIndex = 348
        '
        'cmbfadeRateG9
        '
        Me.cmbfadeRateG9.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG9.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG9.FormattingEnabled = true
        Me.cmbfadeRateG9.Location = New System.Drawing.Point(699, 34)
        Me.cmbfadeRateG9.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG9.Name = "cmbfadeRateG9"
        Me.cmbfadeRateG9.Size = New System.Drawing.Size(98, 24)
        Me.cmbfadeRateG9.TabIndex = 328
        '
        'lblfadeRateG6
        '
        Me.lblfadeRateG6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG6.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG6.Location = New System.Drawing.Point(5, 195)
        Me.lblfadeRateG6.Name = "lblfadeRateG6"
        Me.lblfadeRateG6.Size = New System.Drawing.Size(280, 20)
        Me.lblfadeRateG6.TabIndex = 347
        Me.lblfadeRateG6.Text = "FADE RATE RAPPRESENTANTE GRUPPO 7"
        Me.lblfadeRateG6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblfadeRateG9
        '
        Me.lblfadeRateG9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG9.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG9.Location = New System.Drawing.Point(405, 35)
        Me.lblfadeRateG9.Name = "lblfadeRateG9"
        Me.lblfadeRateG9.Size = New System.Drawing.Size(286, 20)
        Me.lblfadeRateG9.TabIndex = 329
        Me.lblfadeRateG9.Text = "FADE RATE RAPPRESENTANTE GRUPPO 10"
        Me.lblfadeRateG9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbfadeRateG6
        '
        Me.cmbfadeRateG6.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG6.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG6.FormattingEnabled = true
        Me.cmbfadeRateG6.Location = New System.Drawing.Point(292, 194)
        Me.cmbfadeRateG6.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG6.Name = "cmbfadeRateG6"
        Me.cmbfadeRateG6.Size = New System.Drawing.Size(106, 24)
        Me.cmbfadeRateG6.TabIndex = 346
        '
        'cmbfadeRateG2
        '
        Me.cmbfadeRateG2.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG2.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG2.FormattingEnabled = true
        Me.cmbfadeRateG2.Location = New System.Drawing.Point(292, 66)
        Me.cmbfadeRateG2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG2.Name = "cmbfadeRateG2"
        Me.cmbfadeRateG2.Size = New System.Drawing.Size(106, 24)
        Me.cmbfadeRateG2.TabIndex = 330
        '
        'lblfadeRateG13
        '
        Me.lblfadeRateG13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG13.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG13.Location = New System.Drawing.Point(405, 163)
        Me.lblfadeRateG13.Name = "lblfadeRateG13"
        Me.lblfadeRateG13.Size = New System.Drawing.Size(286, 20)
        Me.lblfadeRateG13.TabIndex = 345
        Me.lblfadeRateG13.Text = "FADE RATE RAPPRESENTANTE GRUPPO 14"
        Me.lblfadeRateG13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblfadeRateG2
        '
        Me.lblfadeRateG2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG2.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG2.Location = New System.Drawing.Point(5, 67)
        Me.lblfadeRateG2.Name = "lblfadeRateG2"
        Me.lblfadeRateG2.Size = New System.Drawing.Size(280, 20)
        Me.lblfadeRateG2.TabIndex = 331
        Me.lblfadeRateG2.Text = "FADE RATE RAPPRESENTANTE GRUPPO 3"
        Me.lblfadeRateG2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbfadeRateG13
        '
        Me.cmbfadeRateG13.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG13.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG13.FormattingEnabled = true
        Me.cmbfadeRateG13.Location = New System.Drawing.Point(699, 162)
        Me.cmbfadeRateG13.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG13.Name = "cmbfadeRateG13"
        Me.cmbfadeRateG13.Size = New System.Drawing.Size(98, 24)
        Me.cmbfadeRateG13.TabIndex = 344
        '
        'cmbfadeRateG10
        '
        Me.cmbfadeRateG10.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG10.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG10.FormattingEnabled = true
        Me.cmbfadeRateG10.Location = New System.Drawing.Point(699, 66)
        Me.cmbfadeRateG10.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG10.Name = "cmbfadeRateG10"
        Me.cmbfadeRateG10.Size = New System.Drawing.Size(98, 24)
        Me.cmbfadeRateG10.TabIndex = 332
        '
        'lblfadeRateG5
        '
        Me.lblfadeRateG5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG5.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG5.Location = New System.Drawing.Point(5, 163)
        Me.lblfadeRateG5.Name = "lblfadeRateG5"
        Me.lblfadeRateG5.Size = New System.Drawing.Size(280, 20)
        Me.lblfadeRateG5.TabIndex = 343
        Me.lblfadeRateG5.Text = "FADE RATE RAPPRESENTANTE GRUPPO 6"
        Me.lblfadeRateG5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblfadeRateG10
        '
        Me.lblfadeRateG10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG10.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG10.Location = New System.Drawing.Point(405, 67)
        Me.lblfadeRateG10.Name = "lblfadeRateG10"
        Me.lblfadeRateG10.Size = New System.Drawing.Size(286, 20)
        Me.lblfadeRateG10.TabIndex = 333
        Me.lblfadeRateG10.Text = "FADE RATE RAPPRESENTANTE GRUPPO 11"
        Me.lblfadeRateG10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbfadeRateG5
        '
        Me.cmbfadeRateG5.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG5.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG5.FormattingEnabled = true
        Me.cmbfadeRateG5.Location = New System.Drawing.Point(292, 162)
        Me.cmbfadeRateG5.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG5.Name = "cmbfadeRateG5"
        Me.cmbfadeRateG5.Size = New System.Drawing.Size(106, 24)
        Me.cmbfadeRateG5.TabIndex = 342
        '
        'cmbfadeRateG3
        '
        Me.cmbfadeRateG3.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG3.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG3.FormattingEnabled = true
        Me.cmbfadeRateG3.Location = New System.Drawing.Point(292, 98)
        Me.cmbfadeRateG3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG3.Name = "cmbfadeRateG3"
        Me.cmbfadeRateG3.Size = New System.Drawing.Size(106, 24)
        Me.cmbfadeRateG3.TabIndex = 334
        '
        'lblfadeRateG12
        '
        Me.lblfadeRateG12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG12.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG12.Location = New System.Drawing.Point(405, 131)
        Me.lblfadeRateG12.Name = "lblfadeRateG12"
        Me.lblfadeRateG12.Size = New System.Drawing.Size(286, 20)
        Me.lblfadeRateG12.TabIndex = 341
        Me.lblfadeRateG12.Text = "FADE RATE RAPPRESENTANTE GRUPPO 13"
        Me.lblfadeRateG12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblfadeRateG3
        '
        Me.lblfadeRateG3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG3.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG3.Location = New System.Drawing.Point(5, 99)
        Me.lblfadeRateG3.Name = "lblfadeRateG3"
        Me.lblfadeRateG3.Size = New System.Drawing.Size(280, 20)
        Me.lblfadeRateG3.TabIndex = 335
        Me.lblfadeRateG3.Text = "FADE RATE RAPPRESENTANTE GRUPPO 4"
        Me.lblfadeRateG3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbfadeRateG12
        '
        Me.cmbfadeRateG12.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG12.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG12.FormattingEnabled = true
        Me.cmbfadeRateG12.Location = New System.Drawing.Point(699, 130)
        Me.cmbfadeRateG12.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG12.Name = "cmbfadeRateG12"
        Me.cmbfadeRateG12.Size = New System.Drawing.Size(98, 24)
        Me.cmbfadeRateG12.TabIndex = 340
        '
        'cmbfadeRateG11
        '
        Me.cmbfadeRateG11.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG11.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG11.FormattingEnabled = true
        Me.cmbfadeRateG11.Location = New System.Drawing.Point(699, 98)
        Me.cmbfadeRateG11.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG11.Name = "cmbfadeRateG11"
        Me.cmbfadeRateG11.Size = New System.Drawing.Size(98, 24)
        Me.cmbfadeRateG11.TabIndex = 336
        '
        'lblfadeRateG4
        '
        Me.lblfadeRateG4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG4.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG4.Location = New System.Drawing.Point(5, 131)
        Me.lblfadeRateG4.Name = "lblfadeRateG4"
        Me.lblfadeRateG4.Size = New System.Drawing.Size(280, 20)
        Me.lblfadeRateG4.TabIndex = 339
        Me.lblfadeRateG4.Text = "FADE RATE RAPPRESENTANTE GRUPPO 5"
        Me.lblfadeRateG4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblfadeRateG11
        '
        Me.lblfadeRateG11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblfadeRateG11.ForeColor = System.Drawing.Color.White
        Me.lblfadeRateG11.Location = New System.Drawing.Point(405, 99)
        Me.lblfadeRateG11.Name = "lblfadeRateG11"
        Me.lblfadeRateG11.Size = New System.Drawing.Size(286, 20)
        Me.lblfadeRateG11.TabIndex = 337
        Me.lblfadeRateG11.Text = "FADE RATE RAPPRESENTANTE GRUPPO 12"
        Me.lblfadeRateG11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbfadeRateG4
        '
        Me.cmbfadeRateG4.BackColor = System.Drawing.Color.Black
        Me.cmbfadeRateG4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbfadeRateG4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbfadeRateG4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cmbfadeRateG4.ForeColor = System.Drawing.Color.Lime
        Me.cmbfadeRateG4.FormattingEnabled = true
        Me.cmbfadeRateG4.Location = New System.Drawing.Point(292, 130)
        Me.cmbfadeRateG4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbfadeRateG4.Name = "cmbfadeRateG4"
        Me.cmbfadeRateG4.Size = New System.Drawing.Size(106, 24)
        Me.cmbfadeRateG4.TabIndex = 338
        '
        'frmDALIfadeRate
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(811, 417)
        Me.ControlBox = false
        Me.Controls.Add(Me.lblDALIFadeRateMessage)
        Me.Controls.Add(Me.lblFadeRatePage)
        Me.Controls.Add(Me.btnDALIfadeRateExit)
        Me.Controls.Add(Me.pnlDALIFadeRate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.MinimumSize = New System.Drawing.Size(813, 342)
        Me.Name = "frmDALIfadeRate"
        Me.ShowIcon = false
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Fade Rate Gruppi DALI"
        Me.pnlDALIFadeRate.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents lblFadeRatePage As System.Windows.Forms.Label
    Friend WithEvents btnDALIfadeRateExit As System.Windows.Forms.Button
    Friend WithEvents lblDALIFadeRateMessage As System.Windows.Forms.Label
    Friend WithEvents pnlDALIFadeRate As System.Windows.Forms.Panel
    Friend WithEvents btnUpdateFadeRateConf As System.Windows.Forms.Button
    Friend WithEvents btnReloadFadeRateConf As System.Windows.Forms.Button
    Friend WithEvents cmbfadeRateG0 As System.Windows.Forms.ComboBox
    Friend WithEvents lblfadeRateG15 As System.Windows.Forms.Label
    Friend WithEvents lblfadeRateG0 As System.Windows.Forms.Label
    Friend WithEvents cmbfadeRateG15 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbfadeRateG8 As System.Windows.Forms.ComboBox
    Friend WithEvents lblfadeRateG7 As System.Windows.Forms.Label
    Friend WithEvents lblfadeRateG8 As System.Windows.Forms.Label
    Friend WithEvents cmbfadeRateG7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbfadeRateG1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblfadeRateG14 As System.Windows.Forms.Label
    Friend WithEvents lblfadeRateG1 As System.Windows.Forms.Label
    Friend WithEvents cmbfadeRateG14 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbfadeRateG9 As System.Windows.Forms.ComboBox
    Friend WithEvents lblfadeRateG6 As System.Windows.Forms.Label
    Friend WithEvents lblfadeRateG9 As System.Windows.Forms.Label
    Friend WithEvents cmbfadeRateG6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbfadeRateG2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblfadeRateG13 As System.Windows.Forms.Label
    Friend WithEvents lblfadeRateG2 As System.Windows.Forms.Label
    Friend WithEvents cmbfadeRateG13 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbfadeRateG10 As System.Windows.Forms.ComboBox
    Friend WithEvents lblfadeRateG5 As System.Windows.Forms.Label
    Friend WithEvents lblfadeRateG10 As System.Windows.Forms.Label
    Friend WithEvents cmbfadeRateG5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbfadeRateG3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblfadeRateG12 As System.Windows.Forms.Label
    Friend WithEvents lblfadeRateG3 As System.Windows.Forms.Label
    Friend WithEvents cmbfadeRateG12 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbfadeRateG11 As System.Windows.Forms.ComboBox
    Friend WithEvents lblfadeRateG4 As System.Windows.Forms.Label
    Friend WithEvents lblfadeRateG11 As System.Windows.Forms.Label
    Friend WithEvents cmbfadeRateG4 As System.Windows.Forms.ComboBox
End Class
