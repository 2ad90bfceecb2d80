<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEconomizer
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEconomizer))
        Me.btnCloseW = New System.Windows.Forms.Button()
        Me.tmrRepeat = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblEnergy = New System.Windows.Forms.Label()
        Me.gaugekVar = New AquaControls.AquaGauge()
        Me.chkRptE = New System.Windows.Forms.CheckBox()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.btnDelE = New System.Windows.Forms.Button()
        Me.btnReqE = New System.Windows.Forms.Button()
        Me.lblE3 = New System.Windows.Forms.Label()
        Me.lblE2 = New System.Windows.Forms.Label()
        Me.lblE1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.gaugekW = New AquaControls.AquaGauge()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblC4 = New System.Windows.Forms.Label()
        Me.lblC3 = New System.Windows.Forms.Label()
        Me.lblC2 = New System.Windows.Forms.Label()
        Me.lblC1 = New System.Windows.Forms.Label()
        Me.chkRptC = New System.Windows.Forms.CheckBox()
        Me.btnDelC = New System.Windows.Forms.Button()
        Me.btnReqC = New System.Windows.Forms.Button()
        Me.lblCount4 = New System.Windows.Forms.Label()
        Me.lblCount3 = New System.Windows.Forms.Label()
        Me.lblCount2 = New System.Windows.Forms.Label()
        Me.lblCount1 = New System.Windows.Forms.Label()
        Me.lblCounters = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.btnReqT = New System.Windows.Forms.Button()
        Me.chkRptT = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblTemperature = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAdd1 = New System.Windows.Forms.Label()
        Me.addH1 = New System.Windows.Forms.NumericUpDown()
        Me.addL1 = New System.Windows.Forms.NumericUpDown()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.addH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addL1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCloseW
        '
        Me.btnCloseW.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseW.BackColor = System.Drawing.Color.Black
        Me.btnCloseW.BackgroundImage = CType(resources.GetObject("btnCloseW.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCloseW.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseW.FlatAppearance.BorderSize = 0
        Me.btnCloseW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCloseW.Location = New System.Drawing.Point(814, 401)
        Me.btnCloseW.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseW.Name = "btnCloseW"
        Me.btnCloseW.Size = New System.Drawing.Size(48, 48)
        Me.btnCloseW.TabIndex = 26
        Me.btnCloseW.UseVisualStyleBackColor = False
        '
        'tmrRepeat
        '
        Me.tmrRepeat.Enabled = True
        Me.tmrRepeat.Interval = 200
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.VALLATO.My.Resources.Resources.classienergia
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(683, 239)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(179, 158)
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblEnergy)
        Me.Panel1.Controls.Add(Me.gaugekVar)
        Me.Panel1.Controls.Add(Me.chkRptE)
        Me.Panel1.Controls.Add(Me.lblP2)
        Me.Panel1.Controls.Add(Me.lblP1)
        Me.Panel1.Controls.Add(Me.btnDelE)
        Me.Panel1.Controls.Add(Me.btnReqE)
        Me.Panel1.Controls.Add(Me.lblE3)
        Me.Panel1.Controls.Add(Me.lblE2)
        Me.Panel1.Controls.Add(Me.lblE1)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.gaugekW)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.ForeColor = System.Drawing.Color.Red
        Me.Panel1.Location = New System.Drawing.Point(5, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 444)
        Me.Panel1.TabIndex = 37
        '
        'lblEnergy
        '
        Me.lblEnergy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEnergy.BackColor = System.Drawing.Color.Green
        Me.lblEnergy.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergy.ForeColor = System.Drawing.Color.Black
        Me.lblEnergy.Location = New System.Drawing.Point(-2, 0)
        Me.lblEnergy.Name = "lblEnergy"
        Me.lblEnergy.Size = New System.Drawing.Size(426, 21)
        Me.lblEnergy.TabIndex = 41
        Me.lblEnergy.Text = "POWER AND ENERGY"
        Me.lblEnergy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gaugekVar
        '
        Me.gaugekVar.BackColor = System.Drawing.Color.Transparent
        Me.gaugekVar.DecimalPlaces = 2
        Me.gaugekVar.DialAlpha = 255
        Me.gaugekVar.DialBorderColor = System.Drawing.Color.SlateGray
        Me.gaugekVar.DialColor = System.Drawing.Color.Black
        Me.gaugekVar.DialText = "kVAr"
        Me.gaugekVar.DialTextColor = System.Drawing.Color.Lime
        Me.gaugekVar.DialTextFont = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugekVar.DialTextVOffset = 2
        Me.gaugekVar.DigitalValue = 0!
        Me.gaugekVar.DigitalValueBackAlpha = 0
        Me.gaugekVar.DigitalValueBackColor = System.Drawing.Color.Transparent
        Me.gaugekVar.DigitalValueColor = System.Drawing.Color.Lime
        Me.gaugekVar.DigitalValueDecimalPlaces = 0
        Me.gaugekVar.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugekVar.ForeColor = System.Drawing.Color.Lime
        Me.gaugekVar.Glossiness = 0.0!
        Me.gaugekVar.Location = New System.Drawing.Point(3, 226)
        Me.gaugekVar.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.gaugekVar.MaxValue = 2.0!
        Me.gaugekVar.MinValue = -2.0!
        Me.gaugekVar.Name = "gaugekVar"
        Me.gaugekVar.NoOfSubDivisions = 9
        Me.gaugekVar.PointerColor = System.Drawing.Color.Red
        Me.gaugekVar.RimAlpha = 255
        Me.gaugekVar.RimColor = System.Drawing.Color.Yellow
        Me.gaugekVar.ScaleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gaugekVar.ScaleFontSizeDivider = 20
        Me.gaugekVar.Size = New System.Drawing.Size(209, 209)
        Me.gaugekVar.TabIndex = 56
        Me.gaugekVar.Threshold1Color = System.Drawing.Color.Aqua
        Me.gaugekVar.Threshold1Start = -2.0!
        Me.gaugekVar.Threshold1Stop = 0.0!
        Me.gaugekVar.Threshold2Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gaugekVar.Threshold2Start = 0.0!
        Me.gaugekVar.Threshold2Stop = 2.0!
        Me.gaugekVar.Value = 2.0!
        Me.gaugekVar.ValueToDigital = True
        '
        'chkRptE
        '
        Me.chkRptE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.chkRptE.Image = CType(resources.GetObject("chkRptE.Image"), System.Drawing.Image)
        Me.chkRptE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRptE.Location = New System.Drawing.Point(366, 397)
        Me.chkRptE.Name = "chkRptE"
        Me.chkRptE.Size = New System.Drawing.Size(46, 40)
        Me.chkRptE.TabIndex = 49
        Me.chkRptE.UseVisualStyleBackColor = True
        '
        'lblP2
        '
        Me.lblP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP2.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2.ForeColor = System.Drawing.Color.Lime
        Me.lblP2.Location = New System.Drawing.Point(226, 278)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(130, 48)
        Me.lblP2.TabIndex = 37
        Me.lblP2.Text = "---"
        Me.lblP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP1
        '
        Me.lblP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP1.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1.ForeColor = System.Drawing.Color.Lime
        Me.lblP1.Location = New System.Drawing.Point(226, 71)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(130, 48)
        Me.lblP1.TabIndex = 36
        Me.lblP1.Text = "---"
        Me.lblP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDelE
        '
        Me.btnDelE.BackColor = System.Drawing.Color.Black
        Me.btnDelE.BackgroundImage = CType(resources.GetObject("btnDelE.BackgroundImage"), System.Drawing.Image)
        Me.btnDelE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelE.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnDelE.FlatAppearance.BorderSize = 0
        Me.btnDelE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDelE.Location = New System.Drawing.Point(226, 397)
        Me.btnDelE.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDelE.Name = "btnDelE"
        Me.btnDelE.Size = New System.Drawing.Size(40, 40)
        Me.btnDelE.TabIndex = 48
        Me.btnDelE.UseVisualStyleBackColor = False
        '
        'btnReqE
        '
        Me.btnReqE.BackColor = System.Drawing.Color.Black
        Me.btnReqE.BackgroundImage = CType(resources.GetObject("btnReqE.BackgroundImage"), System.Drawing.Image)
        Me.btnReqE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnReqE.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnReqE.FlatAppearance.BorderSize = 0
        Me.btnReqE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReqE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReqE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReqE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnReqE.Location = New System.Drawing.Point(300, 397)
        Me.btnReqE.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReqE.Name = "btnReqE"
        Me.btnReqE.Size = New System.Drawing.Size(40, 40)
        Me.btnReqE.TabIndex = 47
        Me.btnReqE.UseVisualStyleBackColor = False
        '
        'lblE3
        '
        Me.lblE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblE3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblE3.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE3.ForeColor = System.Drawing.Color.Lime
        Me.lblE3.Location = New System.Drawing.Point(226, 201)
        Me.lblE3.Name = "lblE3"
        Me.lblE3.Size = New System.Drawing.Size(130, 48)
        Me.lblE3.TabIndex = 40
        Me.lblE3.Text = "---"
        Me.lblE3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblE2
        '
        Me.lblE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblE2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblE2.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE2.ForeColor = System.Drawing.Color.Lime
        Me.lblE2.Location = New System.Drawing.Point(226, 336)
        Me.lblE2.Name = "lblE2"
        Me.lblE2.Size = New System.Drawing.Size(130, 48)
        Me.lblE2.TabIndex = 39
        Me.lblE2.Text = "---"
        Me.lblE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblE1
        '
        Me.lblE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblE1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblE1.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE1.ForeColor = System.Drawing.Color.Lime
        Me.lblE1.Location = New System.Drawing.Point(226, 129)
        Me.lblE1.Name = "lblE1"
        Me.lblE1.Size = New System.Drawing.Size(130, 48)
        Me.lblE1.TabIndex = 38
        Me.lblE1.Text = "---"
        Me.lblE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Black
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Lime
        Me.Label18.Location = New System.Drawing.Point(355, 351)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 18)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "kVArh"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Lime
        Me.Label17.Location = New System.Drawing.Point(355, 293)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 18)
        Me.Label17.TabIndex = 43
        Me.Label17.Text = "kVAr"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'gaugekW
        '
        Me.gaugekW.BackColor = System.Drawing.Color.Transparent
        Me.gaugekW.Cursor = System.Windows.Forms.Cursors.Default
        Me.gaugekW.DecimalPlaces = 2
        Me.gaugekW.DialAlpha = 255
        Me.gaugekW.DialBorderColor = System.Drawing.Color.SlateGray
        Me.gaugekW.DialColor = System.Drawing.Color.Black
        Me.gaugekW.DialText = "kW"
        Me.gaugekW.DialTextColor = System.Drawing.Color.Lime
        Me.gaugekW.DialTextFont = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugekW.DialTextVOffset = 2
        Me.gaugekW.DigitalValue = 0!
        Me.gaugekW.DigitalValueBackAlpha = 0
        Me.gaugekW.DigitalValueBackColor = System.Drawing.Color.Transparent
        Me.gaugekW.DigitalValueColor = System.Drawing.Color.Lime
        Me.gaugekW.DigitalValueDecimalPlaces = 0
        Me.gaugekW.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugekW.Glossiness = 0.0!
        Me.gaugekW.Location = New System.Drawing.Point(3, 19)
        Me.gaugekW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gaugekW.MaxValue = 10.0!
        Me.gaugekW.MinValue = 0.0!
        Me.gaugekW.Name = "gaugekW"
        Me.gaugekW.NoOfSubDivisions = 9
        Me.gaugekW.PointerColor = System.Drawing.Color.Red
        Me.gaugekW.RimAlpha = 255
        Me.gaugekW.RimColor = System.Drawing.Color.Yellow
        Me.gaugekW.ScaleColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gaugekW.ScaleFontSizeDivider = 20
        Me.gaugekW.Size = New System.Drawing.Size(209, 209)
        Me.gaugekW.TabIndex = 57
        Me.gaugekW.Threshold1Color = System.Drawing.Color.Lime
        Me.gaugekW.Threshold1Start = 0.0!
        Me.gaugekW.Threshold1Stop = 2.5!
        Me.gaugekW.Threshold2Color = System.Drawing.Color.Red
        Me.gaugekW.Threshold2Start = 7.5!
        Me.gaugekW.Threshold2Stop = 10.0!
        Me.gaugekW.Value = 10.0!
        Me.gaugekW.ValueToDigital = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Lime
        Me.Label19.Location = New System.Drawing.Point(355, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 18)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "kWh"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Lime
        Me.Label16.Location = New System.Drawing.Point(355, 86)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 18)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "kW"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Lime
        Me.Label20.Location = New System.Drawing.Point(355, 216)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(57, 18)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "kVAh"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblC4)
        Me.Panel3.Controls.Add(Me.lblC3)
        Me.Panel3.Controls.Add(Me.lblC2)
        Me.Panel3.Controls.Add(Me.lblC1)
        Me.Panel3.Controls.Add(Me.chkRptC)
        Me.Panel3.Controls.Add(Me.btnDelC)
        Me.Panel3.Controls.Add(Me.btnReqC)
        Me.Panel3.Controls.Add(Me.lblCount4)
        Me.Panel3.Controls.Add(Me.lblCount3)
        Me.Panel3.Controls.Add(Me.lblCount2)
        Me.Panel3.Controls.Add(Me.lblCount1)
        Me.Panel3.Controls.Add(Me.lblCounters)
        Me.Panel3.Location = New System.Drawing.Point(431, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(246, 381)
        Me.Panel3.TabIndex = 39
        '
        'lblC4
        '
        Me.lblC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC4.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblC4.Location = New System.Drawing.Point(7, 238)
        Me.lblC4.Name = "lblC4"
        Me.lblC4.Size = New System.Drawing.Size(130, 48)
        Me.lblC4.TabIndex = 37
        Me.lblC4.Text = "---"
        Me.lblC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC3
        '
        Me.lblC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblC3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC3.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblC3.Location = New System.Drawing.Point(7, 168)
        Me.lblC3.Name = "lblC3"
        Me.lblC3.Size = New System.Drawing.Size(130, 48)
        Me.lblC3.TabIndex = 36
        Me.lblC3.Text = "---"
        Me.lblC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC2
        '
        Me.lblC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC2.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblC2.Location = New System.Drawing.Point(7, 98)
        Me.lblC2.Name = "lblC2"
        Me.lblC2.Size = New System.Drawing.Size(130, 48)
        Me.lblC2.TabIndex = 35
        Me.lblC2.Text = "---"
        Me.lblC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC1
        '
        Me.lblC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC1.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblC1.Location = New System.Drawing.Point(7, 28)
        Me.lblC1.Name = "lblC1"
        Me.lblC1.Size = New System.Drawing.Size(130, 48)
        Me.lblC1.TabIndex = 34
        Me.lblC1.Text = "---"
        Me.lblC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkRptC
        '
        Me.chkRptC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.chkRptC.Image = CType(resources.GetObject("chkRptC.Image"), System.Drawing.Image)
        Me.chkRptC.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRptC.Location = New System.Drawing.Point(172, 326)
        Me.chkRptC.Name = "chkRptC"
        Me.chkRptC.Size = New System.Drawing.Size(46, 40)
        Me.chkRptC.TabIndex = 45
        Me.chkRptC.UseVisualStyleBackColor = True
        '
        'btnDelC
        '
        Me.btnDelC.BackColor = System.Drawing.Color.Black
        Me.btnDelC.BackgroundImage = CType(resources.GetObject("btnDelC.BackgroundImage"), System.Drawing.Image)
        Me.btnDelC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDelC.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnDelC.FlatAppearance.BorderSize = 0
        Me.btnDelC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDelC.Location = New System.Drawing.Point(22, 326)
        Me.btnDelC.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDelC.Name = "btnDelC"
        Me.btnDelC.Size = New System.Drawing.Size(40, 40)
        Me.btnDelC.TabIndex = 44
        Me.btnDelC.TabStop = False
        Me.btnDelC.UseVisualStyleBackColor = False
        '
        'btnReqC
        '
        Me.btnReqC.BackColor = System.Drawing.Color.Black
        Me.btnReqC.BackgroundImage = CType(resources.GetObject("btnReqC.BackgroundImage"), System.Drawing.Image)
        Me.btnReqC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnReqC.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnReqC.FlatAppearance.BorderSize = 0
        Me.btnReqC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReqC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReqC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReqC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnReqC.Location = New System.Drawing.Point(97, 326)
        Me.btnReqC.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReqC.Name = "btnReqC"
        Me.btnReqC.Size = New System.Drawing.Size(40, 40)
        Me.btnReqC.TabIndex = 43
        Me.btnReqC.UseVisualStyleBackColor = False
        '
        'lblCount4
        '
        Me.lblCount4.BackColor = System.Drawing.Color.Black
        Me.lblCount4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblCount4.Location = New System.Drawing.Point(136, 253)
        Me.lblCount4.Name = "lblCount4"
        Me.lblCount4.Size = New System.Drawing.Size(99, 18)
        Me.lblCount4.TabIndex = 42
        Me.lblCount4.Text = "Pulses"
        Me.lblCount4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblCount3
        '
        Me.lblCount3.BackColor = System.Drawing.Color.Black
        Me.lblCount3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblCount3.Location = New System.Drawing.Point(136, 183)
        Me.lblCount3.Name = "lblCount3"
        Me.lblCount3.Size = New System.Drawing.Size(99, 18)
        Me.lblCount3.TabIndex = 41
        Me.lblCount3.Text = "Pulses"
        Me.lblCount3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblCount2
        '
        Me.lblCount2.BackColor = System.Drawing.Color.Black
        Me.lblCount2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblCount2.Location = New System.Drawing.Point(136, 113)
        Me.lblCount2.Name = "lblCount2"
        Me.lblCount2.Size = New System.Drawing.Size(99, 18)
        Me.lblCount2.TabIndex = 40
        Me.lblCount2.Text = "Impulsions"
        Me.lblCount2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblCount1
        '
        Me.lblCount1.BackColor = System.Drawing.Color.Black
        Me.lblCount1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblCount1.Location = New System.Drawing.Point(136, 43)
        Me.lblCount1.Name = "lblCount1"
        Me.lblCount1.Size = New System.Drawing.Size(99, 18)
        Me.lblCount1.TabIndex = 39
        Me.lblCount1.Text = "Pulses"
        Me.lblCount1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblCounters
        '
        Me.lblCounters.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCounters.BackColor = System.Drawing.Color.Teal
        Me.lblCounters.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounters.ForeColor = System.Drawing.Color.Black
        Me.lblCounters.Location = New System.Drawing.Point(-1, 0)
        Me.lblCounters.Name = "lblCounters"
        Me.lblCounters.Size = New System.Drawing.Size(246, 21)
        Me.lblCounters.TabIndex = 38
        Me.lblCounters.Text = "COUNTERS"
        Me.lblCounters.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblT2)
        Me.Panel2.Controls.Add(Me.lblT1)
        Me.Panel2.Controls.Add(Me.btnReqT)
        Me.Panel2.Controls.Add(Me.chkRptT)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.lblTemperature)
        Me.Panel2.Location = New System.Drawing.Point(683, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(179, 232)
        Me.Panel2.TabIndex = 40
        '
        'lblT2
        '
        Me.lblT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT2.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT2.ForeColor = System.Drawing.Color.Yellow
        Me.lblT2.Location = New System.Drawing.Point(8, 104)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(130, 48)
        Me.lblT2.TabIndex = 36
        Me.lblT2.Text = "---"
        Me.lblT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblT1
        '
        Me.lblT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblT1.Font = New System.Drawing.Font("LCDMono", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1.ForeColor = System.Drawing.Color.Yellow
        Me.lblT1.Location = New System.Drawing.Point(8, 28)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(130, 48)
        Me.lblT1.TabIndex = 35
        Me.lblT1.Text = "---"
        Me.lblT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReqT
        '
        Me.btnReqT.BackColor = System.Drawing.Color.Black
        Me.btnReqT.BackgroundImage = CType(resources.GetObject("btnReqT.BackgroundImage"), System.Drawing.Image)
        Me.btnReqT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnReqT.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnReqT.FlatAppearance.BorderSize = 0
        Me.btnReqT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReqT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReqT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReqT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnReqT.Location = New System.Drawing.Point(21, 173)
        Me.btnReqT.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReqT.Name = "btnReqT"
        Me.btnReqT.Size = New System.Drawing.Size(40, 40)
        Me.btnReqT.TabIndex = 41
        Me.btnReqT.UseVisualStyleBackColor = False
        '
        'chkRptT
        '
        Me.chkRptT.Image = CType(resources.GetObject("chkRptT.Image"), System.Drawing.Image)
        Me.chkRptT.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRptT.Location = New System.Drawing.Point(109, 173)
        Me.chkRptT.Name = "chkRptT"
        Me.chkRptT.Size = New System.Drawing.Size(46, 40)
        Me.chkRptT.TabIndex = 40
        Me.chkRptT.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Black
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(137, 119)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 18)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "°C"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Black
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Yellow
        Me.Label25.Location = New System.Drawing.Point(137, 51)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 18)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "°C"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblTemperature
        '
        Me.lblTemperature.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTemperature.BackColor = System.Drawing.Color.Olive
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.ForeColor = System.Drawing.Color.Black
        Me.lblTemperature.Location = New System.Drawing.Point(-1, 0)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(179, 21)
        Me.lblTemperature.TabIndex = 37
        Me.lblTemperature.Text = "TEMPERATURE"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.Font = New System.Drawing.Font("Neuropol X Free", 14.25!)
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label1.Location = New System.Drawing.Point(5, 450)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(857, 31)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "53AB-ECO Data"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdd1
        '
        Me.lblAdd1.BackColor = System.Drawing.Color.Black
        Me.lblAdd1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd1.ForeColor = System.Drawing.Color.Lime
        Me.lblAdd1.Location = New System.Drawing.Point(551, 411)
        Me.lblAdd1.Name = "lblAdd1"
        Me.lblAdd1.Size = New System.Drawing.Size(153, 26)
        Me.lblAdd1.TabIndex = 55
        Me.lblAdd1.Text = "Address"
        Me.lblAdd1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'addH1
        '
        Me.addH1.BackColor = System.Drawing.Color.Black
        Me.addH1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addH1.ForeColor = System.Drawing.Color.Lime
        Me.addH1.Hexadecimal = True
        Me.addH1.Location = New System.Drawing.Point(710, 410)
        Me.addH1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addH1.Name = "addH1"
        Me.addH1.Size = New System.Drawing.Size(41, 29)
        Me.addH1.TabIndex = 53
        Me.addH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.addH1.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'addL1
        '
        Me.addL1.BackColor = System.Drawing.Color.Black
        Me.addL1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addL1.ForeColor = System.Drawing.Color.Lime
        Me.addL1.Hexadecimal = True
        Me.addL1.Location = New System.Drawing.Point(756, 410)
        Me.addL1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addL1.Name = "addL1"
        Me.addL1.Size = New System.Drawing.Size(41, 29)
        Me.addL1.TabIndex = 54
        Me.addL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmEconomizer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(867, 485)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCloseW)
        Me.Controls.Add(Me.lblAdd1)
        Me.Controls.Add(Me.addH1)
        Me.Controls.Add(Me.addL1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmEconomizer"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "53AB-ECO message parser"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.addH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addL1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCloseW As System.Windows.Forms.Button
    Friend WithEvents tmrRepeat As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblP2 As System.Windows.Forms.Label
    Friend WithEvents lblP1 As System.Windows.Forms.Label
    Friend WithEvents chkRptE As System.Windows.Forms.CheckBox
    Friend WithEvents btnDelE As System.Windows.Forms.Button
    Friend WithEvents btnReqE As System.Windows.Forms.Button
    Friend WithEvents lblE3 As System.Windows.Forms.Label
    Friend WithEvents lblE2 As System.Windows.Forms.Label
    Friend WithEvents lblE1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblEnergy As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblC4 As System.Windows.Forms.Label
    Friend WithEvents lblC3 As System.Windows.Forms.Label
    Friend WithEvents lblC2 As System.Windows.Forms.Label
    Friend WithEvents lblC1 As System.Windows.Forms.Label
    Friend WithEvents chkRptC As System.Windows.Forms.CheckBox
    Friend WithEvents btnDelC As System.Windows.Forms.Button
    Friend WithEvents btnReqC As System.Windows.Forms.Button
    Friend WithEvents lblCount4 As System.Windows.Forms.Label
    Friend WithEvents lblCount3 As System.Windows.Forms.Label
    Friend WithEvents lblCount2 As System.Windows.Forms.Label
    Friend WithEvents lblCount1 As System.Windows.Forms.Label
    Friend WithEvents lblCounters As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents btnReqT As System.Windows.Forms.Button
    Friend WithEvents chkRptT As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblTemperature As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gaugekVar As AquaControls.AquaGauge
    Friend WithEvents lblAdd1 As System.Windows.Forms.Label
    Friend WithEvents addH1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gaugekW As AquaControls.AquaGauge
    Friend WithEvents addL1 As System.Windows.Forms.NumericUpDown
End Class
