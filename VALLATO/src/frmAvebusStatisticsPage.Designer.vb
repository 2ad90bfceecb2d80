<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAvebusStatisticsPage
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAvebusStatisticsPage))
        Me.grpAvebusStatisticsPage = New System.Windows.Forms.GroupBox()
        Me.grpThermoIotOptionsPageSetDateTime = New System.Windows.Forms.GroupBox()
        Me.lblAvebusStatisticsResult = New System.Windows.Forms.Label()
        Me.btnAvebusStatisticsPagePageExit = New System.Windows.Forms.Button()
        Me.btnAvebusStatisticsDataReq = New System.Windows.Forms.Button()
        Me.grpThermoIotOptionsPageMap = New System.Windows.Forms.GroupBox()
        Me.ResetCounters = New System.Windows.Forms.CheckBox()
        Me.LabelPar13 = New System.Windows.Forms.Label()
        Me.LabelPar12 = New System.Windows.Forms.Label()
        Me.LabelPar11 = New System.Windows.Forms.Label()
        Me.LabelPar8 = New System.Windows.Forms.Label()
        Me.LabelPar10 = New System.Windows.Forms.Label()
        Me.LabelPar9 = New System.Windows.Forms.Label()
        Me.LabelPar6 = New System.Windows.Forms.Label()
        Me.LabelPar7 = New System.Windows.Forms.Label()
        Me.LabelPar5 = New System.Windows.Forms.Label()
        Me.LabelPar2 = New System.Windows.Forms.Label()
        Me.LabelPar3 = New System.Windows.Forms.Label()
        Me.LabelPar4 = New System.Windows.Forms.Label()
        Me.LabelPar1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAvebusStatisticsTitle = New System.Windows.Forms.Label()
        Me.grpAvebusStatisticsDevInfo = New System.Windows.Forms.GroupBox()
        Me.lblAvebusStatisticsUidValue = New System.Windows.Forms.Label()
        Me.lblAvebusStatisticsAveAddressValue = New System.Windows.Forms.Label()
        Me.lblAvebusStatisticsPageUabcValue = New System.Windows.Forms.Label()
        Me.lblAvebusStatisticsUidTitle = New System.Windows.Forms.Label()
        Me.lblAvebusStatisticsAveAddressTitle = New System.Windows.Forms.Label()
        Me.lblAvebusStatisticsUabcTitle = New System.Windows.Forms.Label()
        Me.grpAvebusStatisticsPage.SuspendLayout()
        Me.grpThermoIotOptionsPageMap.SuspendLayout()
        Me.grpAvebusStatisticsDevInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAvebusStatisticsPage
        '
        Me.grpAvebusStatisticsPage.BackColor = System.Drawing.Color.Transparent
        Me.grpAvebusStatisticsPage.Controls.Add(Me.grpThermoIotOptionsPageSetDateTime)
        Me.grpAvebusStatisticsPage.Controls.Add(Me.lblAvebusStatisticsResult)
        Me.grpAvebusStatisticsPage.Controls.Add(Me.btnAvebusStatisticsPagePageExit)
        Me.grpAvebusStatisticsPage.Controls.Add(Me.btnAvebusStatisticsDataReq)
        Me.grpAvebusStatisticsPage.Controls.Add(Me.grpThermoIotOptionsPageMap)
        Me.grpAvebusStatisticsPage.Controls.Add(Me.grpAvebusStatisticsDevInfo)
        Me.grpAvebusStatisticsPage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAvebusStatisticsPage.ForeColor = System.Drawing.Color.White
        Me.grpAvebusStatisticsPage.Location = New System.Drawing.Point(5, 3)
        Me.grpAvebusStatisticsPage.Margin = New System.Windows.Forms.Padding(4)
        Me.grpAvebusStatisticsPage.Name = "grpAvebusStatisticsPage"
        Me.grpAvebusStatisticsPage.Padding = New System.Windows.Forms.Padding(4)
        Me.grpAvebusStatisticsPage.Size = New System.Drawing.Size(919, 334)
        Me.grpAvebusStatisticsPage.TabIndex = 39
        Me.grpAvebusStatisticsPage.TabStop = False
        Me.grpAvebusStatisticsPage.Text = "Statistiche AveBus"
        '
        'grpThermoIotOptionsPageSetDateTime
        '
        Me.grpThermoIotOptionsPageSetDateTime.BackColor = System.Drawing.Color.Transparent
        Me.grpThermoIotOptionsPageSetDateTime.Enabled = False
        Me.grpThermoIotOptionsPageSetDateTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpThermoIotOptionsPageSetDateTime.ForeColor = System.Drawing.Color.White
        Me.grpThermoIotOptionsPageSetDateTime.Location = New System.Drawing.Point(8, 172)
        Me.grpThermoIotOptionsPageSetDateTime.Margin = New System.Windows.Forms.Padding(4)
        Me.grpThermoIotOptionsPageSetDateTime.Name = "grpThermoIotOptionsPageSetDateTime"
        Me.grpThermoIotOptionsPageSetDateTime.Padding = New System.Windows.Forms.Padding(4)
        Me.grpThermoIotOptionsPageSetDateTime.Size = New System.Drawing.Size(157, 154)
        Me.grpThermoIotOptionsPageSetDateTime.TabIndex = 38
        Me.grpThermoIotOptionsPageSetDateTime.TabStop = False
        '
        'lblAvebusStatisticsResult
        '
        Me.lblAvebusStatisticsResult.BackColor = System.Drawing.Color.Transparent
        Me.lblAvebusStatisticsResult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvebusStatisticsResult.ForeColor = System.Drawing.Color.Red
        Me.lblAvebusStatisticsResult.Location = New System.Drawing.Point(800, 18)
        Me.lblAvebusStatisticsResult.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAvebusStatisticsResult.Name = "lblAvebusStatisticsResult"
        Me.lblAvebusStatisticsResult.Size = New System.Drawing.Size(120, 18)
        Me.lblAvebusStatisticsResult.TabIndex = 41
        Me.lblAvebusStatisticsResult.Text = "XXXXX"
        Me.lblAvebusStatisticsResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAvebusStatisticsResult.Visible = False
        '
        'btnAvebusStatisticsPagePageExit
        '
        Me.btnAvebusStatisticsPagePageExit.BackColor = System.Drawing.Color.Black
        Me.btnAvebusStatisticsPagePageExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAvebusStatisticsPagePageExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAvebusStatisticsPagePageExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAvebusStatisticsPagePageExit.Image = CType(resources.GetObject("btnAvebusStatisticsPagePageExit.Image"), System.Drawing.Image)
        Me.btnAvebusStatisticsPagePageExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAvebusStatisticsPagePageExit.Location = New System.Drawing.Point(803, 252)
        Me.btnAvebusStatisticsPagePageExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAvebusStatisticsPagePageExit.Name = "btnAvebusStatisticsPagePageExit"
        Me.btnAvebusStatisticsPagePageExit.Size = New System.Drawing.Size(112, 64)
        Me.btnAvebusStatisticsPagePageExit.TabIndex = 40
        Me.btnAvebusStatisticsPagePageExit.Text = "Annulla (Esci)"
        Me.btnAvebusStatisticsPagePageExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAvebusStatisticsPagePageExit.UseVisualStyleBackColor = False
        '
        'btnAvebusStatisticsDataReq
        '
        Me.btnAvebusStatisticsDataReq.BackColor = System.Drawing.Color.Black
        Me.btnAvebusStatisticsDataReq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAvebusStatisticsDataReq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAvebusStatisticsDataReq.ForeColor = System.Drawing.Color.Yellow
        Me.btnAvebusStatisticsDataReq.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAvebusStatisticsDataReq.Location = New System.Drawing.Point(803, 185)
        Me.btnAvebusStatisticsDataReq.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAvebusStatisticsDataReq.Name = "btnAvebusStatisticsDataReq"
        Me.btnAvebusStatisticsDataReq.Size = New System.Drawing.Size(112, 64)
        Me.btnAvebusStatisticsDataReq.TabIndex = 38
        Me.btnAvebusStatisticsDataReq.Text = "Leggi dati da dispositivo"
        Me.btnAvebusStatisticsDataReq.UseVisualStyleBackColor = False
        '
        'grpThermoIotOptionsPageMap
        '
        Me.grpThermoIotOptionsPageMap.BackColor = System.Drawing.Color.Transparent
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.ResetCounters)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar13)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar12)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar11)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar8)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar10)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar9)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar6)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar7)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar5)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar2)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar3)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar4)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.LabelPar1)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label11)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label7)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label4)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label12)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label13)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label9)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label10)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label8)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label15)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label5)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label6)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label3)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label2)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.Label1)
        Me.grpThermoIotOptionsPageMap.Controls.Add(Me.lblAvebusStatisticsTitle)
        Me.grpThermoIotOptionsPageMap.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpThermoIotOptionsPageMap.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.grpThermoIotOptionsPageMap.Location = New System.Drawing.Point(173, 18)
        Me.grpThermoIotOptionsPageMap.Margin = New System.Windows.Forms.Padding(4)
        Me.grpThermoIotOptionsPageMap.Name = "grpThermoIotOptionsPageMap"
        Me.grpThermoIotOptionsPageMap.Padding = New System.Windows.Forms.Padding(4)
        Me.grpThermoIotOptionsPageMap.Size = New System.Drawing.Size(622, 308)
        Me.grpThermoIotOptionsPageMap.TabIndex = 12
        Me.grpThermoIotOptionsPageMap.TabStop = False
        '
        'ResetCounters
        '
        Me.ResetCounters.AutoSize = True
        Me.ResetCounters.ForeColor = System.Drawing.Color.Tomato
        Me.ResetCounters.Location = New System.Drawing.Point(289, 258)
        Me.ResetCounters.Name = "ResetCounters"
        Me.ResetCounters.Size = New System.Drawing.Size(221, 22)
        Me.ResetCounters.TabIndex = 87
        Me.ResetCounters.Text = "Reset Counters On Device"
        Me.ResetCounters.UseVisualStyleBackColor = True
        '
        'LabelPar13
        '
        Me.LabelPar13.AutoSize = True
        Me.LabelPar13.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar13.Location = New System.Drawing.Point(222, 194)
        Me.LabelPar13.Name = "LabelPar13"
        Me.LabelPar13.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar13.TabIndex = 86
        Me.LabelPar13.Text = "...."
        Me.LabelPar13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar12
        '
        Me.LabelPar12.AutoSize = True
        Me.LabelPar12.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar12.Location = New System.Drawing.Point(525, 229)
        Me.LabelPar12.Name = "LabelPar12"
        Me.LabelPar12.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar12.TabIndex = 85
        Me.LabelPar12.Text = "...."
        Me.LabelPar12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar11
        '
        Me.LabelPar11.AutoSize = True
        Me.LabelPar11.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar11.Location = New System.Drawing.Point(525, 197)
        Me.LabelPar11.Name = "LabelPar11"
        Me.LabelPar11.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar11.TabIndex = 84
        Me.LabelPar11.Text = "...."
        Me.LabelPar11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar8
        '
        Me.LabelPar8.AutoSize = True
        Me.LabelPar8.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar8.Location = New System.Drawing.Point(525, 98)
        Me.LabelPar8.Name = "LabelPar8"
        Me.LabelPar8.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar8.TabIndex = 83
        Me.LabelPar8.Text = "...."
        Me.LabelPar8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar10
        '
        Me.LabelPar10.AutoSize = True
        Me.LabelPar10.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar10.Location = New System.Drawing.Point(525, 165)
        Me.LabelPar10.Name = "LabelPar10"
        Me.LabelPar10.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar10.TabIndex = 82
        Me.LabelPar10.Text = "...."
        Me.LabelPar10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar9
        '
        Me.LabelPar9.AutoSize = True
        Me.LabelPar9.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar9.Location = New System.Drawing.Point(525, 133)
        Me.LabelPar9.Name = "LabelPar9"
        Me.LabelPar9.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar9.TabIndex = 80
        Me.LabelPar9.Text = "...."
        Me.LabelPar9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar6
        '
        Me.LabelPar6.AutoSize = True
        Me.LabelPar6.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar6.Location = New System.Drawing.Point(222, 258)
        Me.LabelPar6.Name = "LabelPar6"
        Me.LabelPar6.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar6.TabIndex = 79
        Me.LabelPar6.Text = "...."
        Me.LabelPar6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar7
        '
        Me.LabelPar7.AutoSize = True
        Me.LabelPar7.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar7.Location = New System.Drawing.Point(525, 66)
        Me.LabelPar7.Name = "LabelPar7"
        Me.LabelPar7.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar7.TabIndex = 78
        Me.LabelPar7.Text = "...."
        Me.LabelPar7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar5
        '
        Me.LabelPar5.AutoSize = True
        Me.LabelPar5.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar5.Location = New System.Drawing.Point(222, 226)
        Me.LabelPar5.Name = "LabelPar5"
        Me.LabelPar5.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar5.TabIndex = 77
        Me.LabelPar5.Text = "...."
        Me.LabelPar5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar2
        '
        Me.LabelPar2.AutoSize = True
        Me.LabelPar2.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar2.Location = New System.Drawing.Point(222, 98)
        Me.LabelPar2.Name = "LabelPar2"
        Me.LabelPar2.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar2.TabIndex = 76
        Me.LabelPar2.Text = "...."
        Me.LabelPar2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar3
        '
        Me.LabelPar3.AutoSize = True
        Me.LabelPar3.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar3.Location = New System.Drawing.Point(222, 130)
        Me.LabelPar3.Name = "LabelPar3"
        Me.LabelPar3.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar3.TabIndex = 75
        Me.LabelPar3.Text = "...."
        Me.LabelPar3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar4
        '
        Me.LabelPar4.AutoSize = True
        Me.LabelPar4.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar4.Location = New System.Drawing.Point(222, 162)
        Me.LabelPar4.Name = "LabelPar4"
        Me.LabelPar4.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar4.TabIndex = 74
        Me.LabelPar4.Text = "...."
        Me.LabelPar4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPar1
        '
        Me.LabelPar1.AutoSize = True
        Me.LabelPar1.ForeColor = System.Drawing.Color.Transparent
        Me.LabelPar1.Location = New System.Drawing.Point(222, 66)
        Me.LabelPar1.Name = "LabelPar1"
        Me.LabelPar1.Size = New System.Drawing.Size(24, 18)
        Me.LabelPar1.TabIndex = 73
        Me.LabelPar1.Text = "...."
        Me.LabelPar1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(52, 194)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(207, 18)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "Nr refused TX by 3 collision:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(287, 229)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(141, 18)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "Nr RX buffer error:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(287, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(287, 18)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Nr RX wrong number of bytes received:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(289, 66)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(114, 18)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "Nr bus silence:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(52, 258)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 18)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "Nr bus KO:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(52, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(163, 18)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Nr too many bus busy:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(52, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 18)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Nr bus busy:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(286, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(184, 18)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Nr RX circular buffer full:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(287, 165)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(237, 18)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "Nr RX 2nd byte lenght mismatch:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(287, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(121, 18)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Nr RX bad CRC:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(341, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 18)
        Me.Label6.TabIndex = 41
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(52, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 18)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Nr collision:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(52, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 18)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Nr frame sent:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(52, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 18)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Nr frame received:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAvebusStatisticsTitle
        '
        Me.lblAvebusStatisticsTitle.AutoSize = True
        Me.lblAvebusStatisticsTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvebusStatisticsTitle.ForeColor = System.Drawing.Color.Lime
        Me.lblAvebusStatisticsTitle.Location = New System.Drawing.Point(188, 18)
        Me.lblAvebusStatisticsTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAvebusStatisticsTitle.Name = "lblAvebusStatisticsTitle"
        Me.lblAvebusStatisticsTitle.Size = New System.Drawing.Size(271, 29)
        Me.lblAvebusStatisticsTitle.TabIndex = 33
        Me.lblAvebusStatisticsTitle.Text = "AVEBUS STATISTICS"
        Me.lblAvebusStatisticsTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpAvebusStatisticsDevInfo
        '
        Me.grpAvebusStatisticsDevInfo.BackColor = System.Drawing.Color.Transparent
        Me.grpAvebusStatisticsDevInfo.Controls.Add(Me.lblAvebusStatisticsUidValue)
        Me.grpAvebusStatisticsDevInfo.Controls.Add(Me.lblAvebusStatisticsAveAddressValue)
        Me.grpAvebusStatisticsDevInfo.Controls.Add(Me.lblAvebusStatisticsPageUabcValue)
        Me.grpAvebusStatisticsDevInfo.Controls.Add(Me.lblAvebusStatisticsUidTitle)
        Me.grpAvebusStatisticsDevInfo.Controls.Add(Me.lblAvebusStatisticsAveAddressTitle)
        Me.grpAvebusStatisticsDevInfo.Controls.Add(Me.lblAvebusStatisticsUabcTitle)
        Me.grpAvebusStatisticsDevInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAvebusStatisticsDevInfo.ForeColor = System.Drawing.Color.White
        Me.grpAvebusStatisticsDevInfo.Location = New System.Drawing.Point(8, 18)
        Me.grpAvebusStatisticsDevInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.grpAvebusStatisticsDevInfo.Name = "grpAvebusStatisticsDevInfo"
        Me.grpAvebusStatisticsDevInfo.Padding = New System.Windows.Forms.Padding(4)
        Me.grpAvebusStatisticsDevInfo.Size = New System.Drawing.Size(157, 146)
        Me.grpAvebusStatisticsDevInfo.TabIndex = 37
        Me.grpAvebusStatisticsDevInfo.TabStop = False
        Me.grpAvebusStatisticsDevInfo.Text = "Informazioni dispositivo"
        '
        'lblAvebusStatisticsUidValue
        '
        Me.lblAvebusStatisticsUidValue.AutoSize = True
        Me.lblAvebusStatisticsUidValue.Location = New System.Drawing.Point(8, 125)
        Me.lblAvebusStatisticsUidValue.Name = "lblAvebusStatisticsUidValue"
        Me.lblAvebusStatisticsUidValue.Size = New System.Drawing.Size(34, 18)
        Me.lblAvebusStatisticsUidValue.TabIndex = 5
        Me.lblAvebusStatisticsUidValue.Text = "UID"
        '
        'lblAvebusStatisticsAveAddressValue
        '
        Me.lblAvebusStatisticsAveAddressValue.AutoSize = True
        Me.lblAvebusStatisticsAveAddressValue.Location = New System.Drawing.Point(8, 80)
        Me.lblAvebusStatisticsAveAddressValue.Name = "lblAvebusStatisticsAveAddressValue"
        Me.lblAvebusStatisticsAveAddressValue.Size = New System.Drawing.Size(124, 18)
        Me.lblAvebusStatisticsAveAddressValue.TabIndex = 4
        Me.lblAvebusStatisticsAveAddressValue.Text = "Indirizzo Avebus"
        '
        'lblAvebusStatisticsPageUabcValue
        '
        Me.lblAvebusStatisticsPageUabcValue.AutoSize = True
        Me.lblAvebusStatisticsPageUabcValue.Location = New System.Drawing.Point(8, 35)
        Me.lblAvebusStatisticsPageUabcValue.Name = "lblAvebusStatisticsPageUabcValue"
        Me.lblAvebusStatisticsPageUabcValue.Size = New System.Drawing.Size(50, 18)
        Me.lblAvebusStatisticsPageUabcValue.TabIndex = 3
        Me.lblAvebusStatisticsPageUabcValue.Text = "UABC"
        '
        'lblAvebusStatisticsUidTitle
        '
        Me.lblAvebusStatisticsUidTitle.AutoSize = True
        Me.lblAvebusStatisticsUidTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblAvebusStatisticsUidTitle.Location = New System.Drawing.Point(8, 109)
        Me.lblAvebusStatisticsUidTitle.Name = "lblAvebusStatisticsUidTitle"
        Me.lblAvebusStatisticsUidTitle.Size = New System.Drawing.Size(38, 18)
        Me.lblAvebusStatisticsUidTitle.TabIndex = 2
        Me.lblAvebusStatisticsUidTitle.Text = "UID:"
        '
        'lblAvebusStatisticsAveAddressTitle
        '
        Me.lblAvebusStatisticsAveAddressTitle.AutoSize = True
        Me.lblAvebusStatisticsAveAddressTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblAvebusStatisticsAveAddressTitle.Location = New System.Drawing.Point(8, 63)
        Me.lblAvebusStatisticsAveAddressTitle.Name = "lblAvebusStatisticsAveAddressTitle"
        Me.lblAvebusStatisticsAveAddressTitle.Size = New System.Drawing.Size(128, 18)
        Me.lblAvebusStatisticsAveAddressTitle.TabIndex = 1
        Me.lblAvebusStatisticsAveAddressTitle.Text = "Indirizzo Avebus:"
        '
        'lblAvebusStatisticsUabcTitle
        '
        Me.lblAvebusStatisticsUabcTitle.AutoSize = True
        Me.lblAvebusStatisticsUabcTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblAvebusStatisticsUabcTitle.Location = New System.Drawing.Point(8, 19)
        Me.lblAvebusStatisticsUabcTitle.Name = "lblAvebusStatisticsUabcTitle"
        Me.lblAvebusStatisticsUabcTitle.Size = New System.Drawing.Size(54, 18)
        Me.lblAvebusStatisticsUabcTitle.TabIndex = 0
        Me.lblAvebusStatisticsUabcTitle.Text = "UABC:"
        '
        'frmAvebusStatisticsPage
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(930, 340)
        Me.Controls.Add(Me.grpAvebusStatisticsPage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 73)
        Me.MaximumSize = New System.Drawing.Size(930, 340)
        Me.MinimumSize = New System.Drawing.Size(930, 340)
        Me.Name = "frmAvebusStatisticsPage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Statistiche Avebus"
        Me.grpAvebusStatisticsPage.ResumeLayout(False)
        Me.grpThermoIotOptionsPageMap.ResumeLayout(False)
        Me.grpThermoIotOptionsPageMap.PerformLayout()
        Me.grpAvebusStatisticsDevInfo.ResumeLayout(False)
        Me.grpAvebusStatisticsDevInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpAvebusStatisticsPage As System.Windows.Forms.GroupBox
    Friend WithEvents grpThermoIotOptionsPageSetDateTime As System.Windows.Forms.GroupBox
    Friend WithEvents lblAvebusStatisticsResult As System.Windows.Forms.Label
    Friend WithEvents btnAvebusStatisticsPagePageExit As System.Windows.Forms.Button
    Friend WithEvents btnAvebusStatisticsDataReq As System.Windows.Forms.Button
    Friend WithEvents grpThermoIotOptionsPageMap As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAvebusStatisticsTitle As System.Windows.Forms.Label
    Friend WithEvents grpAvebusStatisticsDevInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblAvebusStatisticsUidValue As System.Windows.Forms.Label
    Friend WithEvents lblAvebusStatisticsAveAddressValue As System.Windows.Forms.Label
    Friend WithEvents lblAvebusStatisticsPageUabcValue As System.Windows.Forms.Label
    Friend WithEvents lblAvebusStatisticsUidTitle As System.Windows.Forms.Label
    Friend WithEvents lblAvebusStatisticsAveAddressTitle As System.Windows.Forms.Label
    Friend WithEvents lblAvebusStatisticsUabcTitle As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelPar2 As System.Windows.Forms.Label
    Friend WithEvents LabelPar3 As System.Windows.Forms.Label
    Friend WithEvents LabelPar4 As System.Windows.Forms.Label
    Friend WithEvents LabelPar1 As System.Windows.Forms.Label
    Friend WithEvents LabelPar13 As System.Windows.Forms.Label
    Friend WithEvents LabelPar12 As System.Windows.Forms.Label
    Friend WithEvents LabelPar11 As System.Windows.Forms.Label
    Friend WithEvents LabelPar8 As System.Windows.Forms.Label
    Friend WithEvents LabelPar10 As System.Windows.Forms.Label
    Friend WithEvents LabelPar9 As System.Windows.Forms.Label
    Friend WithEvents LabelPar6 As System.Windows.Forms.Label
    Friend WithEvents LabelPar7 As System.Windows.Forms.Label
    Friend WithEvents LabelPar5 As System.Windows.Forms.Label
    Friend WithEvents ResetCounters As System.Windows.Forms.CheckBox
End Class
