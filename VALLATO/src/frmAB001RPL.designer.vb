<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAB001RPL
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAB001RPL))
        Me.grpAB001RPL = New System.Windows.Forms.GroupBox()
        Me.pnlCalibrationAB001RPL = New System.Windows.Forms.Panel()
        Me.pnlCalibrationWizard = New System.Windows.Forms.Panel()
        Me.lblErrorValue = New System.Windows.Forms.Label()
        Me.pnlCalibrationWizard2 = New System.Windows.Forms.Panel()
        Me.lblCalibrationWizardline6 = New System.Windows.Forms.Label()
        Me.lblCalibrationWizardline5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.calibMaxCopy = New System.Windows.Forms.TextBox()
        Me.rowMaxCopy = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.calibMinCopy = New System.Windows.Forms.TextBox()
        Me.rowMinCopy = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblCalibValue = New System.Windows.Forms.Label()
        Me.lblRowValue = New System.Windows.Forms.Label()
        Me.rowValue = New System.Windows.Forms.TextBox()
        Me.lblCalibrationWizardline4 = New System.Windows.Forms.Label()
        Me.calibValue = New System.Windows.Forms.TextBox()
        Me.lblCalibrationWizardline3 = New System.Windows.Forms.Label()
        Me.lblCalibrationWizardline2 = New System.Windows.Forms.Label()
        Me.lblCalibrationWizardline1 = New System.Windows.Forms.Label()
        Me.lblCalibrationWizardTitle = New System.Windows.Forms.Label()
        Me.btnSensorCalibrationCommand = New System.Windows.Forms.Button()
        Me.btnAB001RPLFirstPage = New System.Windows.Forms.Button()
        Me.lblABP001RPProgResult = New System.Windows.Forms.Label()
        Me.btnABP001RPPageExit = New System.Windows.Forms.Button()
        Me.btnABP001RPCommand = New System.Windows.Forms.Button()
        Me.btnABP001RPWInfoDataReq = New System.Windows.Forms.Button()
        Me.grpABP001RPLActuatorsData = New System.Windows.Forms.GroupBox()
        Me.pnlActuatorsABP001RPL = New System.Windows.Forms.Panel()
        Me.btnAB001RPLSecondPage = New System.Windows.Forms.Button()
        Me.cmbABP001RPOffset5 = New System.Windows.Forms.ComboBox()
        Me.cmbABP001RPAdr5 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbABP001RPOffset2 = New System.Windows.Forms.ComboBox()
        Me.cmbABP001RPOffset1 = New System.Windows.Forms.ComboBox()
        Me.cmbABP001RPOffset3 = New System.Windows.Forms.ComboBox()
        Me.cmbABP001RPOffset4 = New System.Windows.Forms.ComboBox()
        Me.lbABP001RPLDevOffsetTitle = New System.Windows.Forms.Label()
        Me.lblABP001RPLDevAdrTitle = New System.Windows.Forms.Label()
        Me.cmbABP001RPAdr2 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbABP001RPAdr1 = New System.Windows.Forms.ComboBox()
        Me.cmbABP001RPAdr3 = New System.Windows.Forms.ComboBox()
        Me.cmbABP001RPAdr4 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.grpABP001RPLDevInfo = New System.Windows.Forms.GroupBox()
        Me.lblABP001RPLUidValue = New System.Windows.Forms.Label()
        Me.lblABP001RPLAveAddressValue = New System.Windows.Forms.Label()
        Me.lblABP001RPLUabcValue = New System.Windows.Forms.Label()
        Me.lblABP001RPLUidTitle = New System.Windows.Forms.Label()
        Me.lblABP001RPLAveAddressTitle = New System.Windows.Forms.Label()
        Me.lblABP001RPLUabcTitle = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.grpAB001RPL.SuspendLayout()
        Me.pnlCalibrationAB001RPL.SuspendLayout()
        Me.pnlCalibrationWizard.SuspendLayout()
        Me.pnlCalibrationWizard2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpABP001RPLActuatorsData.SuspendLayout()
        Me.pnlActuatorsABP001RPL.SuspendLayout()
        Me.grpABP001RPLDevInfo.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpAB001RPL
        '
        Me.grpAB001RPL.BackColor = System.Drawing.Color.Transparent
        Me.grpAB001RPL.Controls.Add(Me.pnlCalibrationAB001RPL)
        Me.grpAB001RPL.Controls.Add(Me.lblABP001RPProgResult)
        Me.grpAB001RPL.Controls.Add(Me.btnABP001RPPageExit)
        Me.grpAB001RPL.Controls.Add(Me.btnABP001RPCommand)
        Me.grpAB001RPL.Controls.Add(Me.btnABP001RPWInfoDataReq)
        Me.grpAB001RPL.Controls.Add(Me.grpABP001RPLActuatorsData)
        Me.grpAB001RPL.Controls.Add(Me.grpABP001RPLDevInfo)
        Me.grpAB001RPL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAB001RPL.ForeColor = System.Drawing.Color.Lime
        Me.grpAB001RPL.Location = New System.Drawing.Point(1, 0)
        Me.grpAB001RPL.Margin = New System.Windows.Forms.Padding(4)
        Me.grpAB001RPL.MaximumSize = New System.Drawing.Size(923, 343)
        Me.grpAB001RPL.MinimumSize = New System.Drawing.Size(923, 343)
        Me.grpAB001RPL.Name = "grpAB001RPL"
        Me.grpAB001RPL.Padding = New System.Windows.Forms.Padding(4)
        Me.grpAB001RPL.Size = New System.Drawing.Size(923, 343)
        Me.grpAB001RPL.TabIndex = 39
        Me.grpAB001RPL.TabStop = False
        Me.grpAB001RPL.Text = "AB001RPL"
        '
        'pnlCalibrationAB001RPL
        '
        Me.pnlCalibrationAB001RPL.Controls.Add(Me.pnlCalibrationWizard)
        Me.pnlCalibrationAB001RPL.Controls.Add(Me.btnSensorCalibrationCommand)
        Me.pnlCalibrationAB001RPL.Controls.Add(Me.btnAB001RPLFirstPage)
        Me.pnlCalibrationAB001RPL.ForeColor = System.Drawing.Color.White
        Me.pnlCalibrationAB001RPL.Location = New System.Drawing.Point(144, 43)
        Me.pnlCalibrationAB001RPL.Name = "pnlCalibrationAB001RPL"
        Me.pnlCalibrationAB001RPL.Size = New System.Drawing.Size(645, 289)
        Me.pnlCalibrationAB001RPL.TabIndex = 154
        '
        'pnlCalibrationWizard
        '
        Me.pnlCalibrationWizard.Controls.Add(Me.lblErrorValue)
        Me.pnlCalibrationWizard.Controls.Add(Me.pnlCalibrationWizard2)
        Me.pnlCalibrationWizard.Controls.Add(Me.PictureBox1)
        Me.pnlCalibrationWizard.Controls.Add(Me.lblCalibValue)
        Me.pnlCalibrationWizard.Controls.Add(Me.lblRowValue)
        Me.pnlCalibrationWizard.Controls.Add(Me.rowValue)
        Me.pnlCalibrationWizard.Controls.Add(Me.lblCalibrationWizardline4)
        Me.pnlCalibrationWizard.Controls.Add(Me.calibValue)
        Me.pnlCalibrationWizard.Controls.Add(Me.lblCalibrationWizardline3)
        Me.pnlCalibrationWizard.Controls.Add(Me.lblCalibrationWizardline2)
        Me.pnlCalibrationWizard.Controls.Add(Me.lblCalibrationWizardline1)
        Me.pnlCalibrationWizard.Controls.Add(Me.lblCalibrationWizardTitle)
        Me.pnlCalibrationWizard.Location = New System.Drawing.Point(3, 7)
        Me.pnlCalibrationWizard.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlCalibrationWizard.Name = "pnlCalibrationWizard"
        Me.pnlCalibrationWizard.Size = New System.Drawing.Size(641, 250)
        Me.pnlCalibrationWizard.TabIndex = 156
        '
        'lblErrorValue
        '
        Me.lblErrorValue.AutoEllipsis = True
        Me.lblErrorValue.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblErrorValue.Location = New System.Drawing.Point(7, 92)
        Me.lblErrorValue.Name = "lblErrorValue"
        Me.lblErrorValue.Size = New System.Drawing.Size(627, 18)
        Me.lblErrorValue.TabIndex = 160
        Me.lblErrorValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblErrorValue.Visible = False
        '
        'pnlCalibrationWizard2
        '
        Me.pnlCalibrationWizard2.Controls.Add(Me.lblCalibrationWizardline6)
        Me.pnlCalibrationWizard2.Controls.Add(Me.lblCalibrationWizardline5)
        Me.pnlCalibrationWizard2.Controls.Add(Me.Label4)
        Me.pnlCalibrationWizard2.Controls.Add(Me.Label5)
        Me.pnlCalibrationWizard2.Controls.Add(Me.calibMaxCopy)
        Me.pnlCalibrationWizard2.Controls.Add(Me.rowMaxCopy)
        Me.pnlCalibrationWizard2.Controls.Add(Me.Label3)
        Me.pnlCalibrationWizard2.Controls.Add(Me.Label2)
        Me.pnlCalibrationWizard2.Controls.Add(Me.calibMinCopy)
        Me.pnlCalibrationWizard2.Controls.Add(Me.rowMinCopy)
        Me.pnlCalibrationWizard2.Controls.Add(Me.TextBox2)
        Me.pnlCalibrationWizard2.Location = New System.Drawing.Point(15, 20)
        Me.pnlCalibrationWizard2.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlCalibrationWizard2.Name = "pnlCalibrationWizard2"
        Me.pnlCalibrationWizard2.Size = New System.Drawing.Size(622, 171)
        Me.pnlCalibrationWizard2.TabIndex = 159
        Me.pnlCalibrationWizard2.Visible = False
        '
        'lblCalibrationWizardline6
        '
        Me.lblCalibrationWizardline6.AutoSize = True
        Me.lblCalibrationWizardline6.Location = New System.Drawing.Point(1, 137)
        Me.lblCalibrationWizardline6.Name = "lblCalibrationWizardline6"
        Me.lblCalibrationWizardline6.Size = New System.Drawing.Size(611, 15)
        Me.lblCalibrationWizardline6.TabIndex = 165
        Me.lblCalibrationWizardline6.Text = "-------------------------------------------------------------------------------------------------------------------------------------------------------"
        '
        'lblCalibrationWizardline5
        '
        Me.lblCalibrationWizardline5.AutoSize = True
        Me.lblCalibrationWizardline5.Location = New System.Drawing.Point(1, 111)
        Me.lblCalibrationWizardline5.Name = "lblCalibrationWizardline5"
        Me.lblCalibrationWizardline5.Size = New System.Drawing.Size(611, 15)
        Me.lblCalibrationWizardline5.TabIndex = 164
        Me.lblCalibrationWizardline5.Text = "-------------------------------------------------------------------------------------------------------------------------------------------------------"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(303, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(182, 15)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "Luminosità massima calibrata:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(303, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 15)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "Luminosità massima grezza:"
        '
        'calibMaxCopy
        '
        Me.calibMaxCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.calibMaxCopy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.calibMaxCopy.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calibMaxCopy.ForeColor = System.Drawing.Color.Lime
        Me.calibMaxCopy.Location = New System.Drawing.Point(490, 62)
        Me.calibMaxCopy.Margin = New System.Windows.Forms.Padding(4)
        Me.calibMaxCopy.MaxLength = 4
        Me.calibMaxCopy.Name = "calibMaxCopy"
        Me.calibMaxCopy.Size = New System.Drawing.Size(111, 24)
        Me.calibMaxCopy.TabIndex = 161
        Me.calibMaxCopy.Text = "0000"
        Me.calibMaxCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rowMaxCopy
        '
        Me.rowMaxCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.rowMaxCopy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rowMaxCopy.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowMaxCopy.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rowMaxCopy.Location = New System.Drawing.Point(490, 18)
        Me.rowMaxCopy.Margin = New System.Windows.Forms.Padding(4)
        Me.rowMaxCopy.MaxLength = 4
        Me.rowMaxCopy.Name = "rowMaxCopy"
        Me.rowMaxCopy.Size = New System.Drawing.Size(111, 24)
        Me.rowMaxCopy.TabIndex = 160
        Me.rowMaxCopy.Text = "0000"
        Me.rowMaxCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(171, 15)
        Me.Label3.TabIndex = 159
        Me.Label3.Text = "Luminosità minima calibrata:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 15)
        Me.Label2.TabIndex = 158
        Me.Label2.Text = "Luminosità minima grezza:"
        '
        'calibMinCopy
        '
        Me.calibMinCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.calibMinCopy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.calibMinCopy.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calibMinCopy.ForeColor = System.Drawing.Color.Lime
        Me.calibMinCopy.Location = New System.Drawing.Point(179, 62)
        Me.calibMinCopy.Margin = New System.Windows.Forms.Padding(4)
        Me.calibMinCopy.MaxLength = 4
        Me.calibMinCopy.Name = "calibMinCopy"
        Me.calibMinCopy.Size = New System.Drawing.Size(111, 24)
        Me.calibMinCopy.TabIndex = 157
        Me.calibMinCopy.Text = "0000"
        Me.calibMinCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rowMinCopy
        '
        Me.rowMinCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.rowMinCopy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rowMinCopy.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowMinCopy.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rowMinCopy.Location = New System.Drawing.Point(179, 18)
        Me.rowMinCopy.Margin = New System.Windows.Forms.Padding(4)
        Me.rowMinCopy.MaxLength = 4
        Me.rowMinCopy.Name = "rowMinCopy"
        Me.rowMinCopy.Size = New System.Drawing.Size(111, 24)
        Me.rowMinCopy.TabIndex = 156
        Me.rowMinCopy.Text = "0000"
        Me.rowMinCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Lime
        Me.TextBox2.Location = New System.Drawing.Point(297, 173)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.MaxLength = 4
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(198, 24)
        Me.TextBox2.TabIndex = 155
        Me.TextBox2.Text = "0000"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.luxmeter
        Me.PictureBox1.Location = New System.Drawing.Point(221, 105)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(198, 134)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 159
        Me.PictureBox1.TabStop = False
        '
        'lblCalibValue
        '
        Me.lblCalibValue.AutoSize = True
        Me.lblCalibValue.Location = New System.Drawing.Point(107, 178)
        Me.lblCalibValue.Name = "lblCalibValue"
        Me.lblCalibValue.Size = New System.Drawing.Size(0, 15)
        Me.lblCalibValue.TabIndex = 158
        '
        'lblRowValue
        '
        Me.lblRowValue.AutoSize = True
        Me.lblRowValue.Location = New System.Drawing.Point(106, 140)
        Me.lblRowValue.Name = "lblRowValue"
        Me.lblRowValue.Size = New System.Drawing.Size(0, 15)
        Me.lblRowValue.TabIndex = 157
        '
        'rowValue
        '
        Me.rowValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.rowValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rowValue.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowValue.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rowValue.Location = New System.Drawing.Point(296, 135)
        Me.rowValue.Margin = New System.Windows.Forms.Padding(4)
        Me.rowValue.MaxLength = 4
        Me.rowValue.Name = "rowValue"
        Me.rowValue.Size = New System.Drawing.Size(198, 24)
        Me.rowValue.TabIndex = 156
        Me.rowValue.Text = "0000"
        Me.rowValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rowValue.Visible = False
        '
        'lblCalibrationWizardline4
        '
        Me.lblCalibrationWizardline4.Location = New System.Drawing.Point(15, 89)
        Me.lblCalibrationWizardline4.Name = "lblCalibrationWizardline4"
        Me.lblCalibrationWizardline4.Size = New System.Drawing.Size(623, 15)
        Me.lblCalibrationWizardline4.TabIndex = 8
        Me.lblCalibrationWizardline4.Text = "----------------------------------------------------------------------------------------------------------------------------------------------------------"
        Me.lblCalibrationWizardline4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'calibValue
        '
        Me.calibValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.calibValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.calibValue.Enabled = False
        Me.calibValue.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calibValue.ForeColor = System.Drawing.Color.Lime
        Me.calibValue.Location = New System.Drawing.Point(297, 173)
        Me.calibValue.Margin = New System.Windows.Forms.Padding(4)
        Me.calibValue.MaxLength = 4
        Me.calibValue.Name = "calibValue"
        Me.calibValue.Size = New System.Drawing.Size(198, 24)
        Me.calibValue.TabIndex = 155
        Me.calibValue.Text = "0000"
        Me.calibValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.calibValue.Visible = False
        '
        'lblCalibrationWizardline3
        '
        Me.lblCalibrationWizardline3.Location = New System.Drawing.Point(16, 67)
        Me.lblCalibrationWizardline3.Name = "lblCalibrationWizardline3"
        Me.lblCalibrationWizardline3.Size = New System.Drawing.Size(623, 15)
        Me.lblCalibrationWizardline3.TabIndex = 7
        Me.lblCalibrationWizardline3.Text = "----------------------------------------------------------------------------------------------------------------------------------------------------------"
        Me.lblCalibrationWizardline3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalibrationWizardline2
        '
        Me.lblCalibrationWizardline2.Location = New System.Drawing.Point(16, 45)
        Me.lblCalibrationWizardline2.Name = "lblCalibrationWizardline2"
        Me.lblCalibrationWizardline2.Size = New System.Drawing.Size(623, 15)
        Me.lblCalibrationWizardline2.TabIndex = 6
        Me.lblCalibrationWizardline2.Text = "----------------------------------------------------------------------------------------------------------------------------------------------------------"
        Me.lblCalibrationWizardline2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalibrationWizardline1
        '
        Me.lblCalibrationWizardline1.BackColor = System.Drawing.Color.Transparent
        Me.lblCalibrationWizardline1.Location = New System.Drawing.Point(16, 23)
        Me.lblCalibrationWizardline1.Name = "lblCalibrationWizardline1"
        Me.lblCalibrationWizardline1.Size = New System.Drawing.Size(623, 15)
        Me.lblCalibrationWizardline1.TabIndex = 5
        Me.lblCalibrationWizardline1.Text = "----------------------------------------------------------------------------------------------------------------------------------------------------------"
        Me.lblCalibrationWizardline1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalibrationWizardTitle
        '
        Me.lblCalibrationWizardTitle.AutoEllipsis = True
        Me.lblCalibrationWizardTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblCalibrationWizardTitle.Location = New System.Drawing.Point(10, 0)
        Me.lblCalibrationWizardTitle.Name = "lblCalibrationWizardTitle"
        Me.lblCalibrationWizardTitle.Size = New System.Drawing.Size(627, 18)
        Me.lblCalibrationWizardTitle.TabIndex = 1
        Me.lblCalibrationWizardTitle.Text = "----------------------------------------------------------------"
        Me.lblCalibrationWizardTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSensorCalibrationCommand
        '
        Me.btnSensorCalibrationCommand.ForeColor = System.Drawing.Color.Black
        Me.btnSensorCalibrationCommand.Location = New System.Drawing.Point(100, 260)
        Me.btnSensorCalibrationCommand.Name = "btnSensorCalibrationCommand"
        Me.btnSensorCalibrationCommand.Size = New System.Drawing.Size(187, 23)
        Me.btnSensorCalibrationCommand.TabIndex = 154
        Me.btnSensorCalibrationCommand.Text = "Avvio Calibrazione"
        Me.btnSensorCalibrationCommand.UseVisualStyleBackColor = True
        '
        'btnAB001RPLFirstPage
        '
        Me.btnAB001RPLFirstPage.ForeColor = System.Drawing.Color.Black
        Me.btnAB001RPLFirstPage.Location = New System.Drawing.Point(366, 260)
        Me.btnAB001RPLFirstPage.Name = "btnAB001RPLFirstPage"
        Me.btnAB001RPLFirstPage.Size = New System.Drawing.Size(187, 23)
        Me.btnAB001RPLFirstPage.TabIndex = 153
        Me.btnAB001RPLFirstPage.Text = "ANNULLA"
        Me.btnAB001RPLFirstPage.UseVisualStyleBackColor = True
        '
        'lblABP001RPProgResult
        '
        Me.lblABP001RPProgResult.BackColor = System.Drawing.Color.Transparent
        Me.lblABP001RPProgResult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblABP001RPProgResult.ForeColor = System.Drawing.Color.Red
        Me.lblABP001RPProgResult.Location = New System.Drawing.Point(800, 18)
        Me.lblABP001RPProgResult.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblABP001RPProgResult.Name = "lblABP001RPProgResult"
        Me.lblABP001RPProgResult.Size = New System.Drawing.Size(120, 18)
        Me.lblABP001RPProgResult.TabIndex = 41
        Me.lblABP001RPProgResult.Text = "XXXXX"
        Me.lblABP001RPProgResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnABP001RPPageExit
        '
        Me.btnABP001RPPageExit.BackColor = System.Drawing.Color.Black
        Me.btnABP001RPPageExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnABP001RPPageExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnABP001RPPageExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnABP001RPPageExit.Image = CType(resources.GetObject("btnABP001RPPageExit.Image"), System.Drawing.Image)
        Me.btnABP001RPPageExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnABP001RPPageExit.Location = New System.Drawing.Point(803, 270)
        Me.btnABP001RPPageExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnABP001RPPageExit.Name = "btnABP001RPPageExit"
        Me.btnABP001RPPageExit.Size = New System.Drawing.Size(112, 64)
        Me.btnABP001RPPageExit.TabIndex = 40
        Me.btnABP001RPPageExit.Text = "Annulla (Esci)"
        Me.btnABP001RPPageExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnABP001RPPageExit.UseVisualStyleBackColor = False
        '
        'btnABP001RPCommand
        '
        Me.btnABP001RPCommand.BackColor = System.Drawing.Color.Black
        Me.btnABP001RPCommand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnABP001RPCommand.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnABP001RPCommand.ForeColor = System.Drawing.Color.LimeGreen
        Me.btnABP001RPCommand.Image = My.Resources.Resources.Program
        Me.btnABP001RPCommand.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnABP001RPCommand.Location = New System.Drawing.Point(803, 203)
        Me.btnABP001RPCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.btnABP001RPCommand.Name = "btnABP001RPCommand"
        Me.btnABP001RPCommand.Size = New System.Drawing.Size(112, 64)
        Me.btnABP001RPCommand.TabIndex = 39
        Me.btnABP001RPCommand.Text = "Programma"
        Me.btnABP001RPCommand.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnABP001RPCommand.UseVisualStyleBackColor = False
        '
        'btnABP001RPWInfoDataReq
        '
        Me.btnABP001RPWInfoDataReq.BackColor = System.Drawing.Color.Black
        Me.btnABP001RPWInfoDataReq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnABP001RPWInfoDataReq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnABP001RPWInfoDataReq.ForeColor = System.Drawing.Color.Yellow
        Me.btnABP001RPWInfoDataReq.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnABP001RPWInfoDataReq.Location = New System.Drawing.Point(803, 132)
        Me.btnABP001RPWInfoDataReq.Margin = New System.Windows.Forms.Padding(4)
        Me.btnABP001RPWInfoDataReq.Name = "btnABP001RPWInfoDataReq"
        Me.btnABP001RPWInfoDataReq.Size = New System.Drawing.Size(112, 64)
        Me.btnABP001RPWInfoDataReq.TabIndex = 38
        Me.btnABP001RPWInfoDataReq.Text = "Leggi configurazione da dispositivo"
        Me.btnABP001RPWInfoDataReq.UseVisualStyleBackColor = False
        '
        'grpABP001RPLActuatorsData
        '
        Me.grpABP001RPLActuatorsData.BackColor = System.Drawing.Color.Transparent
        Me.grpABP001RPLActuatorsData.Controls.Add(Me.pnlActuatorsABP001RPL)
        Me.grpABP001RPLActuatorsData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpABP001RPLActuatorsData.ForeColor = System.Drawing.Color.Lime
        Me.grpABP001RPLActuatorsData.Location = New System.Drawing.Point(137, 18)
        Me.grpABP001RPLActuatorsData.Margin = New System.Windows.Forms.Padding(4)
        Me.grpABP001RPLActuatorsData.Name = "grpABP001RPLActuatorsData"
        Me.grpABP001RPLActuatorsData.Padding = New System.Windows.Forms.Padding(4)
        Me.grpABP001RPLActuatorsData.Size = New System.Drawing.Size(658, 317)
        Me.grpABP001RPLActuatorsData.TabIndex = 12
        Me.grpABP001RPLActuatorsData.TabStop = False
        Me.grpABP001RPLActuatorsData.Text = "CONFIGURAZIONE ATTUATORI"
        '
        'pnlActuatorsABP001RPL
        '
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.btnAB001RPLSecondPage)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.cmbABP001RPOffset5)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.cmbABP001RPAdr5)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.Label1)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.cmbABP001RPOffset2)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.cmbABP001RPOffset1)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.cmbABP001RPOffset3)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.cmbABP001RPOffset4)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.lbABP001RPLDevOffsetTitle)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.lblABP001RPLDevAdrTitle)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.cmbABP001RPAdr2)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.Label14)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.cmbABP001RPAdr1)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.cmbABP001RPAdr3)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.cmbABP001RPAdr4)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.Label10)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.Label11)
        Me.pnlActuatorsABP001RPL.Controls.Add(Me.Label12)
        Me.pnlActuatorsABP001RPL.ForeColor = System.Drawing.Color.White
        Me.pnlActuatorsABP001RPL.Location = New System.Drawing.Point(7, 22)
        Me.pnlActuatorsABP001RPL.Name = "pnlActuatorsABP001RPL"
        Me.pnlActuatorsABP001RPL.Size = New System.Drawing.Size(645, 289)
        Me.pnlActuatorsABP001RPL.TabIndex = 89
        '
        'btnAB001RPLSecondPage
        '
        Me.btnAB001RPLSecondPage.ForeColor = System.Drawing.Color.Black
        Me.btnAB001RPLSecondPage.Location = New System.Drawing.Point(477, 264)
        Me.btnAB001RPLSecondPage.Name = "btnAB001RPLSecondPage"
        Me.btnAB001RPLSecondPage.Size = New System.Drawing.Size(165, 23)
        Me.btnAB001RPLSecondPage.TabIndex = 153
        Me.btnAB001RPLSecondPage.Text = "CALIBRAZIONE >"
        Me.btnAB001RPLSecondPage.UseVisualStyleBackColor = True
        '
        'cmbABP001RPOffset5
        '
        Me.cmbABP001RPOffset5.BackColor = System.Drawing.Color.Black
        Me.cmbABP001RPOffset5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbABP001RPOffset5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbABP001RPOffset5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbABP001RPOffset5.ForeColor = System.Drawing.Color.White
        Me.cmbABP001RPOffset5.FormattingEnabled = True
        Me.cmbABP001RPOffset5.Location = New System.Drawing.Point(270, 145)
        Me.cmbABP001RPOffset5.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbABP001RPOffset5.Name = "cmbABP001RPOffset5"
        Me.cmbABP001RPOffset5.Size = New System.Drawing.Size(119, 23)
        Me.cmbABP001RPOffset5.TabIndex = 152
        '
        'cmbABP001RPAdr5
        '
        Me.cmbABP001RPAdr5.BackColor = System.Drawing.Color.Black
        Me.cmbABP001RPAdr5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbABP001RPAdr5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbABP001RPAdr5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbABP001RPAdr5.ForeColor = System.Drawing.Color.White
        Me.cmbABP001RPAdr5.FormattingEnabled = True
        Me.cmbABP001RPAdr5.Location = New System.Drawing.Point(94, 145)
        Me.cmbABP001RPAdr5.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbABP001RPAdr5.Name = "cmbABP001RPAdr5"
        Me.cmbABP001RPAdr5.Size = New System.Drawing.Size(168, 23)
        Me.cmbABP001RPAdr5.TabIndex = 150
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(10, 147)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 15)
        Me.Label1.TabIndex = 151
        Me.Label1.Text = "Attuatore 5"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbABP001RPOffset2
        '
        Me.cmbABP001RPOffset2.BackColor = System.Drawing.Color.Black
        Me.cmbABP001RPOffset2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbABP001RPOffset2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbABP001RPOffset2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbABP001RPOffset2.ForeColor = System.Drawing.Color.White
        Me.cmbABP001RPOffset2.FormattingEnabled = True
        Me.cmbABP001RPOffset2.Location = New System.Drawing.Point(270, 68)
        Me.cmbABP001RPOffset2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbABP001RPOffset2.Name = "cmbABP001RPOffset2"
        Me.cmbABP001RPOffset2.Size = New System.Drawing.Size(119, 23)
        Me.cmbABP001RPOffset2.TabIndex = 149
        '
        'cmbABP001RPOffset1
        '
        Me.cmbABP001RPOffset1.BackColor = System.Drawing.Color.Black
        Me.cmbABP001RPOffset1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbABP001RPOffset1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbABP001RPOffset1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbABP001RPOffset1.ForeColor = System.Drawing.Color.White
        Me.cmbABP001RPOffset1.FormattingEnabled = True
        Me.cmbABP001RPOffset1.Location = New System.Drawing.Point(270, 42)
        Me.cmbABP001RPOffset1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbABP001RPOffset1.Name = "cmbABP001RPOffset1"
        Me.cmbABP001RPOffset1.Size = New System.Drawing.Size(119, 23)
        Me.cmbABP001RPOffset1.TabIndex = 146
        '
        'cmbABP001RPOffset3
        '
        Me.cmbABP001RPOffset3.BackColor = System.Drawing.Color.Black
        Me.cmbABP001RPOffset3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbABP001RPOffset3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbABP001RPOffset3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbABP001RPOffset3.ForeColor = System.Drawing.Color.White
        Me.cmbABP001RPOffset3.FormattingEnabled = True
        Me.cmbABP001RPOffset3.Location = New System.Drawing.Point(270, 94)
        Me.cmbABP001RPOffset3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbABP001RPOffset3.Name = "cmbABP001RPOffset3"
        Me.cmbABP001RPOffset3.Size = New System.Drawing.Size(119, 23)
        Me.cmbABP001RPOffset3.TabIndex = 147
        '
        'cmbABP001RPOffset4
        '
        Me.cmbABP001RPOffset4.BackColor = System.Drawing.Color.Black
        Me.cmbABP001RPOffset4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbABP001RPOffset4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbABP001RPOffset4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbABP001RPOffset4.ForeColor = System.Drawing.Color.White
        Me.cmbABP001RPOffset4.FormattingEnabled = True
        Me.cmbABP001RPOffset4.Location = New System.Drawing.Point(270, 119)
        Me.cmbABP001RPOffset4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbABP001RPOffset4.Name = "cmbABP001RPOffset4"
        Me.cmbABP001RPOffset4.Size = New System.Drawing.Size(119, 23)
        Me.cmbABP001RPOffset4.TabIndex = 148
        '
        'lbABP001RPLDevOffsetTitle
        '
        Me.lbABP001RPLDevOffsetTitle.AutoSize = True
        Me.lbABP001RPLDevOffsetTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbABP001RPLDevOffsetTitle.Location = New System.Drawing.Point(295, 12)
        Me.lbABP001RPLDevOffsetTitle.Name = "lbABP001RPLDevOffsetTitle"
        Me.lbABP001RPLDevOffsetTitle.Size = New System.Drawing.Size(70, 30)
        Me.lbABP001RPLDevOffsetTitle.TabIndex = 108
        Me.lbABP001RPLDevOffsetTitle.Text = "Offset " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luminosità"
        '
        'lblABP001RPLDevAdrTitle
        '
        Me.lblABP001RPLDevAdrTitle.AutoSize = True
        Me.lblABP001RPLDevAdrTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblABP001RPLDevAdrTitle.Location = New System.Drawing.Point(102, 12)
        Me.lblABP001RPLDevAdrTitle.Name = "lblABP001RPLDevAdrTitle"
        Me.lblABP001RPLDevAdrTitle.Size = New System.Drawing.Size(99, 15)
        Me.lblABP001RPLDevAdrTitle.TabIndex = 94
        Me.lblABP001RPLDevAdrTitle.Text = "Indirizzo Avebus"
        '
        'cmbABP001RPAdr2
        '
        Me.cmbABP001RPAdr2.BackColor = System.Drawing.Color.Black
        Me.cmbABP001RPAdr2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbABP001RPAdr2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbABP001RPAdr2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbABP001RPAdr2.ForeColor = System.Drawing.Color.White
        Me.cmbABP001RPAdr2.FormattingEnabled = True
        Me.cmbABP001RPAdr2.Location = New System.Drawing.Point(94, 69)
        Me.cmbABP001RPAdr2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbABP001RPAdr2.Name = "cmbABP001RPAdr2"
        Me.cmbABP001RPAdr2.Size = New System.Drawing.Size(168, 23)
        Me.cmbABP001RPAdr2.TabIndex = 105
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(10, 69)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 15)
        Me.Label14.TabIndex = 106
        Me.Label14.Text = "Attuatore 2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbABP001RPAdr1
        '
        Me.cmbABP001RPAdr1.BackColor = System.Drawing.Color.Black
        Me.cmbABP001RPAdr1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbABP001RPAdr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbABP001RPAdr1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbABP001RPAdr1.ForeColor = System.Drawing.Color.White
        Me.cmbABP001RPAdr1.FormattingEnabled = True
        Me.cmbABP001RPAdr1.Location = New System.Drawing.Point(94, 43)
        Me.cmbABP001RPAdr1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbABP001RPAdr1.Name = "cmbABP001RPAdr1"
        Me.cmbABP001RPAdr1.Size = New System.Drawing.Size(168, 23)
        Me.cmbABP001RPAdr1.TabIndex = 89
        '
        'cmbABP001RPAdr3
        '
        Me.cmbABP001RPAdr3.BackColor = System.Drawing.Color.Black
        Me.cmbABP001RPAdr3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbABP001RPAdr3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbABP001RPAdr3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbABP001RPAdr3.ForeColor = System.Drawing.Color.White
        Me.cmbABP001RPAdr3.FormattingEnabled = True
        Me.cmbABP001RPAdr3.Location = New System.Drawing.Point(94, 95)
        Me.cmbABP001RPAdr3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbABP001RPAdr3.Name = "cmbABP001RPAdr3"
        Me.cmbABP001RPAdr3.Size = New System.Drawing.Size(168, 23)
        Me.cmbABP001RPAdr3.TabIndex = 90
        '
        'cmbABP001RPAdr4
        '
        Me.cmbABP001RPAdr4.BackColor = System.Drawing.Color.Black
        Me.cmbABP001RPAdr4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbABP001RPAdr4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbABP001RPAdr4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbABP001RPAdr4.ForeColor = System.Drawing.Color.White
        Me.cmbABP001RPAdr4.FormattingEnabled = True
        Me.cmbABP001RPAdr4.Location = New System.Drawing.Point(94, 120)
        Me.cmbABP001RPAdr4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbABP001RPAdr4.Name = "cmbABP001RPAdr4"
        Me.cmbABP001RPAdr4.Size = New System.Drawing.Size(168, 23)
        Me.cmbABP001RPAdr4.TabIndex = 91
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(10, 121)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 15)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "Attuatore 4"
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
        Me.Label11.Size = New System.Drawing.Size(76, 15)
        Me.Label11.TabIndex = 96
        Me.Label11.Text = "Attuatore 3"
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
        Me.Label12.Size = New System.Drawing.Size(76, 15)
        Me.Label12.TabIndex = 95
        Me.Label12.Text = "Attuatore 1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpABP001RPLDevInfo
        '
        Me.grpABP001RPLDevInfo.BackColor = System.Drawing.Color.Transparent
        Me.grpABP001RPLDevInfo.Controls.Add(Me.lblABP001RPLUidValue)
        Me.grpABP001RPLDevInfo.Controls.Add(Me.lblABP001RPLAveAddressValue)
        Me.grpABP001RPLDevInfo.Controls.Add(Me.lblABP001RPLUabcValue)
        Me.grpABP001RPLDevInfo.Controls.Add(Me.lblABP001RPLUidTitle)
        Me.grpABP001RPLDevInfo.Controls.Add(Me.lblABP001RPLAveAddressTitle)
        Me.grpABP001RPLDevInfo.Controls.Add(Me.lblABP001RPLUabcTitle)
        Me.grpABP001RPLDevInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpABP001RPLDevInfo.ForeColor = System.Drawing.Color.White
        Me.grpABP001RPLDevInfo.Location = New System.Drawing.Point(8, 18)
        Me.grpABP001RPLDevInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.grpABP001RPLDevInfo.Name = "grpABP001RPLDevInfo"
        Me.grpABP001RPLDevInfo.Padding = New System.Windows.Forms.Padding(4)
        Me.grpABP001RPLDevInfo.Size = New System.Drawing.Size(121, 317)
        Me.grpABP001RPLDevInfo.TabIndex = 37
        Me.grpABP001RPLDevInfo.TabStop = False
        Me.grpABP001RPLDevInfo.Text = "Informazioni dispositivo"
        '
        'lblABP001RPLUidValue
        '
        Me.lblABP001RPLUidValue.AutoSize = True
        Me.lblABP001RPLUidValue.Location = New System.Drawing.Point(10, 148)
        Me.lblABP001RPLUidValue.Name = "lblABP001RPLUidValue"
        Me.lblABP001RPLUidValue.Size = New System.Drawing.Size(26, 15)
        Me.lblABP001RPLUidValue.TabIndex = 5
        Me.lblABP001RPLUidValue.Text = "UID"
        '
        'lblABP001RPLAveAddressValue
        '
        Me.lblABP001RPLAveAddressValue.AutoSize = True
        Me.lblABP001RPLAveAddressValue.Location = New System.Drawing.Point(10, 103)
        Me.lblABP001RPLAveAddressValue.Name = "lblABP001RPLAveAddressValue"
        Me.lblABP001RPLAveAddressValue.Size = New System.Drawing.Size(99, 15)
        Me.lblABP001RPLAveAddressValue.TabIndex = 4
        Me.lblABP001RPLAveAddressValue.Text = "Indirizzo Avebus"
        '
        'lblABP001RPLUabcValue
        '
        Me.lblABP001RPLUabcValue.AutoSize = True
        Me.lblABP001RPLUabcValue.Location = New System.Drawing.Point(10, 58)
        Me.lblABP001RPLUabcValue.Name = "lblABP001RPLUabcValue"
        Me.lblABP001RPLUabcValue.Size = New System.Drawing.Size(39, 15)
        Me.lblABP001RPLUabcValue.TabIndex = 3
        Me.lblABP001RPLUabcValue.Text = "UABC"
        '
        'lblABP001RPLUidTitle
        '
        Me.lblABP001RPLUidTitle.AutoSize = True
        Me.lblABP001RPLUidTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblABP001RPLUidTitle.Location = New System.Drawing.Point(10, 132)
        Me.lblABP001RPLUidTitle.Name = "lblABP001RPLUidTitle"
        Me.lblABP001RPLUidTitle.Size = New System.Drawing.Size(29, 15)
        Me.lblABP001RPLUidTitle.TabIndex = 2
        Me.lblABP001RPLUidTitle.Text = "UID:"
        '
        'lblABP001RPLAveAddressTitle
        '
        Me.lblABP001RPLAveAddressTitle.AutoSize = True
        Me.lblABP001RPLAveAddressTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblABP001RPLAveAddressTitle.Location = New System.Drawing.Point(10, 86)
        Me.lblABP001RPLAveAddressTitle.Name = "lblABP001RPLAveAddressTitle"
        Me.lblABP001RPLAveAddressTitle.Size = New System.Drawing.Size(102, 15)
        Me.lblABP001RPLAveAddressTitle.TabIndex = 1
        Me.lblABP001RPLAveAddressTitle.Text = "Indirizzo Avebus:"
        '
        'lblABP001RPLUabcTitle
        '
        Me.lblABP001RPLUabcTitle.AutoSize = True
        Me.lblABP001RPLUabcTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblABP001RPLUabcTitle.Location = New System.Drawing.Point(10, 42)
        Me.lblABP001RPLUabcTitle.Name = "lblABP001RPLUabcTitle"
        Me.lblABP001RPLUabcTitle.Size = New System.Drawing.Size(42, 15)
        Me.lblABP001RPLUabcTitle.TabIndex = 0
        Me.lblABP001RPLUabcTitle.Text = "UABC:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.luxmeter
        Me.PictureBox2.Location = New System.Drawing.Point(622, 186)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(163, 110)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 160
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'frmAB001RPL
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(930, 340)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.grpAB001RPL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 73)
        Me.MaximumSize = New System.Drawing.Size(930, 540)
        Me.MinimumSize = New System.Drawing.Size(930, 340)
        Me.Name = "frmAB001RPL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Configurazione Attuatori"
        Me.grpAB001RPL.ResumeLayout(False)
        Me.pnlCalibrationAB001RPL.ResumeLayout(False)
        Me.pnlCalibrationWizard.ResumeLayout(False)
        Me.pnlCalibrationWizard.PerformLayout()
        Me.pnlCalibrationWizard2.ResumeLayout(False)
        Me.pnlCalibrationWizard2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpABP001RPLActuatorsData.ResumeLayout(False)
        Me.pnlActuatorsABP001RPL.ResumeLayout(False)
        Me.pnlActuatorsABP001RPL.PerformLayout()
        Me.grpABP001RPLDevInfo.ResumeLayout(False)
        Me.grpABP001RPLDevInfo.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpAB001RPL As System.Windows.Forms.GroupBox
    Friend WithEvents lblABP001RPProgResult As System.Windows.Forms.Label
    Friend WithEvents btnABP001RPPageExit As System.Windows.Forms.Button
    Friend WithEvents btnABP001RPCommand As System.Windows.Forms.Button
    Friend WithEvents btnABP001RPWInfoDataReq As System.Windows.Forms.Button
    Friend WithEvents grpABP001RPLActuatorsData As System.Windows.Forms.GroupBox
    Friend WithEvents grpABP001RPLDevInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblABP001RPLUidValue As System.Windows.Forms.Label
    Friend WithEvents lblABP001RPLAveAddressValue As System.Windows.Forms.Label
    Friend WithEvents lblABP001RPLUabcValue As System.Windows.Forms.Label
    Friend WithEvents lblABP001RPLUidTitle As System.Windows.Forms.Label
    Friend WithEvents lblABP001RPLAveAddressTitle As System.Windows.Forms.Label
    Friend WithEvents lblABP001RPLUabcTitle As System.Windows.Forms.Label
    Friend WithEvents pnlActuatorsABP001RPL As System.Windows.Forms.Panel
    Friend WithEvents lbABP001RPLDevOffsetTitle As System.Windows.Forms.Label
    Friend WithEvents lblABP001RPLDevAdrTitle As System.Windows.Forms.Label
    Friend WithEvents cmbABP001RPAdr2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbABP001RPAdr1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbABP001RPAdr3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbABP001RPAdr4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbABP001RPOffset2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbABP001RPOffset1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbABP001RPOffset3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbABP001RPOffset4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbABP001RPOffset5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbABP001RPAdr5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAB001RPLSecondPage As System.Windows.Forms.Button
    Friend WithEvents pnlCalibrationAB001RPL As System.Windows.Forms.Panel
    Friend WithEvents btnAB001RPLFirstPage As System.Windows.Forms.Button
    Friend WithEvents btnSensorCalibrationCommand As System.Windows.Forms.Button
    Friend WithEvents calibValue As System.Windows.Forms.TextBox
    Friend WithEvents pnlCalibrationWizard As System.Windows.Forms.Panel
    Friend WithEvents lblCalibrationWizardline4 As System.Windows.Forms.Label
    Friend WithEvents lblCalibrationWizardline3 As System.Windows.Forms.Label
    Friend WithEvents lblCalibrationWizardline2 As System.Windows.Forms.Label
    Friend WithEvents lblCalibrationWizardline1 As System.Windows.Forms.Label
    Friend WithEvents lblCalibrationWizardTitle As System.Windows.Forms.Label
    Friend WithEvents lblCalibValue As System.Windows.Forms.Label
    Friend WithEvents lblRowValue As System.Windows.Forms.Label
    Friend WithEvents rowValue As System.Windows.Forms.TextBox
    Friend WithEvents pnlCalibrationWizard2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents calibMaxCopy As System.Windows.Forms.TextBox
    Friend WithEvents rowMaxCopy As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents calibMinCopy As System.Windows.Forms.TextBox
    Friend WithEvents rowMinCopy As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents lblCalibrationWizardline5 As System.Windows.Forms.Label
    Friend WithEvents lblCalibrationWizardline6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblErrorValue As System.Windows.Forms.Label
End Class
