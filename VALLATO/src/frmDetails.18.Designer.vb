Partial Class frmDetails
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetails))
        '
        'txbUid
        '
        Me.txbUid.ForeColor = System.Drawing.Color.Gold
        Me.txbUid.Location = New System.Drawing.Point(8, 154)
        Me.txbUid.MaxLength = 4
        Me.txbUid.Name = "txbUid"
        Me.txbUid.Size = New System.Drawing.Size(42, 26)
        Me.txbUid.TabIndex = 17
        Me.txbUid.Text = "----"
        Me.txbUid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txbUid.Visible = False
        '
        'lblUid
        '
        Me.lblUid.BackColor = System.Drawing.Color.Transparent
        Me.lblUid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUid.ForeColor = System.Drawing.Color.White
        Me.lblUid.Location = New System.Drawing.Point(-1, 134)
        Me.lblUid.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUid.Name = "lblUid"
        Me.lblUid.Size = New System.Drawing.Size(58, 20)
        Me.lblUid.TabIndex = 16
        Me.lblUid.Text = "UID"
        Me.lblUid.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblUid.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(3, 66)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 20)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Dispositivo"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDispositivo
        '
        Me.lblDispositivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblDispositivo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDispositivo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDispositivo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDispositivo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDispositivo.Location = New System.Drawing.Point(158, 65)
        Me.lblDispositivo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDispositivo.Name = "lblDispositivo"
        Me.lblDispositivo.Size = New System.Drawing.Size(112, 23)
        Me.lblDispositivo.TabIndex = 12
        Me.lblDispositivo.Text = "---"
        Me.lblDispositivo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFunzioni
        '
        Me.lblFunzioni.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblFunzioni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFunzioni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunzioni.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFunzioni.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.lblFunzioni.Location = New System.Drawing.Point(175, 154)
        Me.lblFunzioni.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFunzioni.Name = "lblFunzioni"
        Me.lblFunzioni.Size = New System.Drawing.Size(40, 23)
        Me.lblFunzioni.TabIndex = 11
        Me.lblFunzioni.Text = "---"
        Me.lblFunzioni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCanali
        '
        Me.lblCanali.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblCanali.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCanali.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCanali.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCanali.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.lblCanali.Location = New System.Drawing.Point(234, 154)
        Me.lblCanali.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCanali.Name = "lblCanali"
        Me.lblCanali.Size = New System.Drawing.Size(40, 23)
        Me.lblCanali.TabIndex = 10
        Me.lblCanali.Text = "---"
        Me.lblCanali.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblParametri
        '
        Me.lblParametri.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblParametri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblParametri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblParametri.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParametri.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.lblParametri.Location = New System.Drawing.Point(283, 154)
        Me.lblParametri.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblParametri.Name = "lblParametri"
        Me.lblParametri.Size = New System.Drawing.Size(61, 23)
        Me.lblParametri.TabIndex = 9
        Me.lblParametri.Text = "---"
        Me.lblParametri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUABC
        '
        Me.lblUABC.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblUABC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUABC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUABC.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.lblUABC.Location = New System.Drawing.Point(268, 99)
        Me.lblUABC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUABC.Name = "lblUABC"
        Me.lblUABC.Size = New System.Drawing.Size(77, 23)
        Me.lblUABC.TabIndex = 8
        Me.lblUABC.Text = "---"
        Me.lblUABC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTypeVal
        '
        Me.lblTypeVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblTypeVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTypeVal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTypeVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeVal.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.lblTypeVal.Location = New System.Drawing.Point(304, 65)
        Me.lblTypeVal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTypeVal.Name = "lblTypeVal"
        Me.lblTypeVal.Size = New System.Drawing.Size(40, 23)
        Me.lblTypeVal.TabIndex = 7
        Me.lblTypeVal.Text = "---"
        Me.lblTypeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTipoDesc
        '
        Me.lblTipoDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblTipoDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTipoDesc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTipoDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoDesc.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.lblTipoDesc.Location = New System.Drawing.Point(8, 33)
        Me.lblTipoDesc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoDesc.Name = "lblTipoDesc"
        Me.lblTipoDesc.Size = New System.Drawing.Size(336, 23)
        Me.lblTipoDesc.TabIndex = 6
        Me.lblTipoDesc.Text = "---"
        Me.lblTipoDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(114, 100)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Codigo inequivoco AVE"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(221, 134)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Channels"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(166, 134)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Funzioni"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 12)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(333, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Tipologia di appartenenza del dispositivo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(284, 134)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Param."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.Color.White
        Me.lblType.Location = New System.Drawing.Point(266, 66)
        Me.lblType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(36, 20)
        Me.lblType.TabIndex = 0
        Me.lblType.Text = "Tipo"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnProgUID
        '
        Me.btnProgUID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProgUID.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnProgUID.Location = New System.Drawing.Point(202, 148)
        Me.btnProgUID.Name = "btnProgUID"
        Me.btnProgUID.Size = New System.Drawing.Size(40, 20)
        Me.btnProgUID.TabIndex = 124
        Me.btnProgUID.Text = "UID"
        Me.btnProgUID.UseVisualStyleBackColor = True
        Me.btnProgUID.Visible = False
        '
        'pboxImage
        '
        Me.pboxImage.Location = New System.Drawing.Point(3, 23)
        Me.pboxImage.Margin = New System.Windows.Forms.Padding(4)
        Me.pboxImage.Name = "pboxImage"
        Me.pboxImage.Size = New System.Drawing.Size(184, 179)
        Me.pboxImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pboxImage.TabIndex = 0
        Me.pboxImage.TabStop = False
        '
        'dettagliToolTip
        '
        Me.dettagliToolTip.BackColor = System.Drawing.Color.Red
        Me.dettagliToolTip.ForeColor = System.Drawing.Color.Yellow
        Me.dettagliToolTip.IsBalloon = True
        Me.dettagliToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.dettagliToolTip.ToolTipTitle = "Informazioni supplementari"
        '
        'tbtL0
        '
        Me.tbtL0.BackColor = System.Drawing.Color.Black
        Me.tbtL0.Enabled = False
        Me.tbtL0.LargeChange = 2
        Me.tbtL0.Location = New System.Drawing.Point(6, 36)
        Me.tbtL0.Maximum = 15
        Me.tbtL0.Minimum = 1
        Me.tbtL0.Name = "tbtL0"
        Me.tbtL0.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbtL0.Size = New System.Drawing.Size(56, 164)
        Me.tbtL0.TabIndex = 0
        Me.tbtL0.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.dettagliToolTip.SetToolTip(Me.tbtL0, "tip")
        Me.tbtL0.Value = 1
        '
        'tbMinReg
        '
        Me.tbMinReg.AutoSize = False
        Me.tbMinReg.BackColor = System.Drawing.Color.Black
        Me.tbMinReg.LargeChange = 2
        Me.tbMinReg.Location = New System.Drawing.Point(369, 38)
        Me.tbMinReg.Maximum = 40
        Me.tbMinReg.Minimum = 10
        Me.tbMinReg.Name = "tbMinReg"
        Me.tbMinReg.Size = New System.Drawing.Size(220, 29)
        Me.tbMinReg.TabIndex = 2
        Me.tbMinReg.TickFrequency = 2
        Me.tbMinReg.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbMinReg.Value = 10
        '
        'tbRestart
        '
        Me.tbRestart.AutoSize = False
        Me.tbRestart.BackColor = System.Drawing.Color.Black
        Me.tbRestart.LargeChange = 2
        Me.tbRestart.Location = New System.Drawing.Point(369, 88)
        Me.tbRestart.Maximum = 100
        Me.tbRestart.Minimum = 10
        Me.tbRestart.Name = "tbRestart"
        Me.tbRestart.Size = New System.Drawing.Size(220, 29)
        Me.tbRestart.TabIndex = 6
        Me.tbRestart.TickFrequency = 5
        Me.tbRestart.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbRestart.Value = 10
        '
        'tbStairslight
        '
        Me.tbStairslight.AutoSize = False
        Me.tbStairslight.BackColor = System.Drawing.Color.Black
        Me.tbStairslight.LargeChange = 2
        Me.tbStairslight.Location = New System.Drawing.Point(370, 144)
        Me.tbStairslight.Maximum = 120
        Me.tbStairslight.Minimum = 2
        Me.tbStairslight.Name = "tbStairslight"
        Me.tbStairslight.Size = New System.Drawing.Size(219, 29)
        Me.tbStairslight.TabIndex = 4
        Me.tbStairslight.TickFrequency = 10
        Me.tbStairslight.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbStairslight.Value = 2
        '
        'tbRamp
        '
        Me.tbRamp.AutoSize = False
        Me.tbRamp.BackColor = System.Drawing.Color.Black
        Me.tbRamp.LargeChange = 1
        Me.tbRamp.Location = New System.Drawing.Point(191, 197)
        Me.tbRamp.Maximum = 15
        Me.tbRamp.Minimum = 1
        Me.tbRamp.Name = "tbRamp"
        Me.tbRamp.Size = New System.Drawing.Size(151, 29)
        Me.tbRamp.TabIndex = 9
        Me.tbRamp.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbRamp.Value = 1
        '
        'tbStairsCleaning
        '
        Me.tbStairsCleaning.AutoSize = False
        Me.tbStairsCleaning.BackColor = System.Drawing.Color.Black
        Me.tbStairsCleaning.LargeChange = 2
        Me.tbStairsCleaning.Location = New System.Drawing.Point(377, 197)
        Me.tbStairsCleaning.Maximum = 12
        Me.tbStairsCleaning.Minimum = 2
        Me.tbStairsCleaning.Name = "tbStairsCleaning"
        Me.tbStairsCleaning.Size = New System.Drawing.Size(212, 29)
        Me.tbStairsCleaning.TabIndex = 15
        Me.tbStairsCleaning.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbStairsCleaning.Value = 2
        '
        'tbRegSpeed
        '
        Me.tbRegSpeed.AutoSize = False
        Me.tbRegSpeed.BackColor = System.Drawing.Color.Black
        Me.tbRegSpeed.Enabled = False
        Me.tbRegSpeed.LargeChange = 2
        Me.tbRegSpeed.Location = New System.Drawing.Point(191, 41)
        Me.tbRegSpeed.Maximum = 7
        Me.tbRegSpeed.Minimum = 1
        Me.tbRegSpeed.Name = "tbRegSpeed"
        Me.tbRegSpeed.Size = New System.Drawing.Size(150, 29)
        Me.tbRegSpeed.TabIndex = 18
        Me.tbRegSpeed.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbRegSpeed.Value = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(2, 206)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'imgLED
        '
        Me.imgLED.ImageStream = CType(resources.GetObject("imgLED.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgLED.TransparentColor = System.Drawing.Color.Transparent
        Me.imgLED.Images.SetKeyName(0, "bBlue.png")
        Me.imgLED.Images.SetKeyName(1, "bDrkGrey.png")
        Me.imgLED.Images.SetKeyName(2, "cBlue.png")
        Me.imgLED.Images.SetKeyName(3, "cDrkGrey.png")
        Me.imgLED.Images.SetKeyName(4, "qLime.png")
        '
        'grp53ABAN02
        '
        Me.grp53ABAN02.Controls.Add(Me.lblvalM)
        Me.grp53ABAN02.Controls.Add(Me.lblvalL)
        Me.grp53ABAN02.Controls.Add(Me.lblvalH0)
        Me.grp53ABAN02.Controls.Add(Me.lblvalH)
        Me.grp53ABAN02.Controls.Add(Me.chKH0)
        Me.grp53ABAN02.Controls.Add(Me.chkH)
        Me.grp53ABAN02.Controls.Add(Me.chkM)
        Me.grp53ABAN02.Controls.Add(Me.chkL)
        Me.grp53ABAN02.Controls.Add(Me.lblvalL0)
        Me.grp53ABAN02.Controls.Add(Me.chkL0)
        Me.grp53ABAN02.Controls.Add(Me.cmbModeH)
        Me.grp53ABAN02.Controls.Add(Me.lblModeH)
        Me.grp53ABAN02.Controls.Add(Me.cmbModeL)
        Me.grp53ABAN02.Controls.Add(Me.lblModeL)
        Me.grp53ABAN02.Controls.Add(Me.lblModalita)
        Me.grp53ABAN02.Controls.Add(Me.lblComandi)
        Me.grp53ABAN02.Controls.Add(Me.chkBroad)
        Me.grp53ABAN02.Controls.Add(Me.numCmdAdd)
        Me.grp53ABAN02.Controls.Add(Me.cmbModeM)
        Me.grp53ABAN02.Controls.Add(Me.lblModeM)
        Me.grp53ABAN02.Controls.Add(Me.cmbDevice)
        Me.grp53ABAN02.Controls.Add(Me.lblDevice)
        Me.grp53ABAN02.Controls.Add(Me.cmbH)
        Me.grp53ABAN02.Controls.Add(Me.lblCmdH)
        Me.grp53ABAN02.Controls.Add(Me.cmbL)
        Me.grp53ABAN02.Controls.Add(Me.cmbM)
        Me.grp53ABAN02.Controls.Add(Me.lblCmdM)
        Me.grp53ABAN02.Controls.Add(Me.lblCmdL)
        Me.grp53ABAN02.Controls.Add(Me.lblHyst)
        Me.grp53ABAN02.Controls.Add(Me.lblvalHyst)
        Me.grp53ABAN02.Controls.Add(Me.tbHyst)
        Me.grp53ABAN02.Controls.Add(Me.lbltM)
        Me.grp53ABAN02.Controls.Add(Me.lbltL)
        Me.grp53ABAN02.Controls.Add(Me.lbltH0)
        Me.grp53ABAN02.Controls.Add(Me.lbltH)
        Me.grp53ABAN02.Controls.Add(Me.lbltL0)
        Me.grp53ABAN02.Controls.Add(Me.tbtM)
        Me.grp53ABAN02.Controls.Add(Me.tbtL)
        Me.grp53ABAN02.Controls.Add(Me.tbtH0)
        Me.grp53ABAN02.Controls.Add(Me.tbtH)
        Me.grp53ABAN02.Controls.Add(Me.tbtL0)
        Me.grp53ABAN02.Controls.Add(Me.lblCmdAdd)
        Me.grp53ABAN02.Controls.Add(Me.lblSoglie)
        Me.grp53ABAN02.ForeColor = System.Drawing.Color.Red
        Me.grp53ABAN02.Location = New System.Drawing.Point(549, 2)
        Me.grp53ABAN02.Name = "grp53ABAN02"
        Me.grp53ABAN02.Size = New System.Drawing.Size(620, 236)
        Me.grp53ABAN02.TabIndex = 9
        Me.grp53ABAN02.TabStop = False
        Me.grp53ABAN02.Text = "??"
        Me.grp53ABAN02.Visible = False
        '
        'lblvalM
        '
        Me.lblvalM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblvalM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvalM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblvalM.Location = New System.Drawing.Point(105, 207)
        Me.lblvalM.Name = "lblvalM"
        Me.lblvalM.Size = New System.Drawing.Size(46, 24)
        Me.lblvalM.TabIndex = 13
        Me.lblvalM.Text = "0"
        Me.lblvalM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblvalL
        '
        Me.lblvalL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblvalL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvalL.ForeColor = System.Drawing.Color.Yellow
        Me.lblvalL.Location = New System.Drawing.Point(55, 207)
        Me.lblvalL.Name = "lblvalL"
        Me.lblvalL.Size = New System.Drawing.Size(46, 24)
        Me.lblvalL.TabIndex = 10
        Me.lblvalL.Text = "0"
        Me.lblvalL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblvalH0
        '
        Me.lblvalH0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblvalH0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvalH0.ForeColor = System.Drawing.Color.Red
        Me.lblvalH0.Location = New System.Drawing.Point(205, 207)
        Me.lblvalH0.Name = "lblvalH0"
        Me.lblvalH0.Size = New System.Drawing.Size(46, 24)
        Me.lblvalH0.TabIndex = 7
        Me.lblvalH0.Text = "0"
        Me.lblvalH0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblvalH
        '
        Me.lblvalH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblvalH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvalH.ForeColor = System.Drawing.Color.Yellow
        Me.lblvalH.Location = New System.Drawing.Point(155, 207)
        Me.lblvalH.Name = "lblvalH"
        Me.lblvalH.Size = New System.Drawing.Size(46, 24)
        Me.lblvalH.TabIndex = 4
        Me.lblvalH.Text = "0"
        Me.lblvalH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chKH0
        '
        Me.chKH0.Checked = True
        Me.chKH0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chKH0.Location = New System.Drawing.Point(238, 176)
        Me.chKH0.Name = "chKH0"
        Me.chKH0.Size = New System.Drawing.Size(13, 23)
        Me.chKH0.TabIndex = 44
        Me.chKH0.UseVisualStyleBackColor = True
        '
        'chkH
        '
        Me.chkH.Checked = True
        Me.chkH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkH.Location = New System.Drawing.Point(188, 176)
        Me.chkH.Name = "chkH"
        Me.chkH.Size = New System.Drawing.Size(13, 23)
        Me.chkH.TabIndex = 43
        Me.chkH.UseVisualStyleBackColor = True
        '
        'chkM
        '
        Me.chkM.Checked = True
        Me.chkM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkM.Location = New System.Drawing.Point(138, 176)
        Me.chkM.Name = "chkM"
        Me.chkM.Size = New System.Drawing.Size(13, 23)
        Me.chkM.TabIndex = 42
        Me.chkM.UseVisualStyleBackColor = True
        '
        'chkL
        '
        Me.chkL.Checked = True
        Me.chkL.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkL.Location = New System.Drawing.Point(87, 176)
        Me.chkL.Name = "chkL"
        Me.chkL.Size = New System.Drawing.Size(13, 23)
        Me.chkL.TabIndex = 41
        Me.chkL.UseVisualStyleBackColor = True
        '
        'lblvalL0
        '
        Me.lblvalL0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblvalL0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvalL0.ForeColor = System.Drawing.Color.Cyan
        Me.lblvalL0.Location = New System.Drawing.Point(5, 207)
        Me.lblvalL0.Name = "lblvalL0"
        Me.lblvalL0.Size = New System.Drawing.Size(46, 24)
        Me.lblvalL0.TabIndex = 1
        Me.lblvalL0.Text = "0"
        Me.lblvalL0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkL0
        '
        Me.chkL0.Checked = True
        Me.chkL0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkL0.Location = New System.Drawing.Point(37, 176)
        Me.chkL0.Name = "chkL0"
        Me.chkL0.Size = New System.Drawing.Size(13, 23)
        Me.chkL0.TabIndex = 40
        Me.chkL0.UseVisualStyleBackColor = True
        '
        'cmbModeH
        '
        Me.cmbModeH.BackColor = System.Drawing.Color.Black
        Me.cmbModeH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModeH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbModeH.ForeColor = System.Drawing.Color.White
        Me.cmbModeH.FormattingEnabled = True
        Me.cmbModeH.Location = New System.Drawing.Point(467, 129)
        Me.cmbModeH.Name = "cmbModeH"
        Me.cmbModeH.Size = New System.Drawing.Size(147, 24)
        Me.cmbModeH.TabIndex = 39
        '
        'lblModeH
        '
        Me.lblModeH.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblModeH.ForeColor = System.Drawing.Color.DarkGray
        Me.lblModeH.Location = New System.Drawing.Point(467, 111)
        Me.lblModeH.Name = "lblModeH"
        Me.lblModeH.Size = New System.Drawing.Size(147, 17)
        Me.lblModeH.TabIndex = 38
        Me.lblModeH.Text = "Threshold High (H)"
        Me.lblModeH.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbModeL
        '
        Me.cmbModeL.BackColor = System.Drawing.Color.Black
        Me.cmbModeL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModeL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbModeL.ForeColor = System.Drawing.Color.White
        Me.cmbModeL.FormattingEnabled = True
        Me.cmbModeL.Location = New System.Drawing.Point(467, 45)
        Me.cmbModeL.Name = "cmbModeL"
        Me.cmbModeL.Size = New System.Drawing.Size(147, 24)
        Me.cmbModeL.TabIndex = 37
        '
        'lblModeL
        '
        Me.lblModeL.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblModeL.ForeColor = System.Drawing.Color.DarkGray
        Me.lblModeL.Location = New System.Drawing.Point(467, 27)
        Me.lblModeL.Name = "lblModeL"
        Me.lblModeL.Size = New System.Drawing.Size(147, 17)
        Me.lblModeL.TabIndex = 36
        Me.lblModeL.Text = "Threshold Low (L)"
        Me.lblModeL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblModalita
        '
        Me.lblModalita.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModalita.ForeColor = System.Drawing.Color.Yellow
        Me.lblModalita.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblModalita.Location = New System.Drawing.Point(466, 12)
        Me.lblModalita.Name = "lblModalita"
        Me.lblModalita.Size = New System.Drawing.Size(148, 15)
        Me.lblModalita.TabIndex = 34
        Me.lblModalita.Text = "Modo operativo"
        Me.lblModalita.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblComandi
        '
        Me.lblComandi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComandi.ForeColor = System.Drawing.Color.Yellow
        Me.lblComandi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblComandi.Location = New System.Drawing.Point(309, 12)
        Me.lblComandi.Name = "lblComandi"
        Me.lblComandi.Size = New System.Drawing.Size(147, 15)
        Me.lblComandi.TabIndex = 33
        Me.lblComandi.Text = "Comandi"
        Me.lblComandi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkBroad
        '
        Me.chkBroad.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.chkBroad.ForeColor = System.Drawing.Color.White
        Me.chkBroad.Location = New System.Drawing.Point(307, 210)
        Me.chkBroad.Name = "chkBroad"
        Me.chkBroad.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBroad.Size = New System.Drawing.Size(307, 19)
        Me.chkBroad.TabIndex = 31
        Me.chkBroad.Text = "Use the ""family"" addressing mode"
        Me.chkBroad.UseVisualStyleBackColor = True
        '
        'numCmdAdd
        '
        Me.numCmdAdd.BackColor = System.Drawing.Color.Black
        Me.numCmdAdd.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.numCmdAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.numCmdAdd.Hexadecimal = True
        Me.numCmdAdd.Location = New System.Drawing.Point(579, 163)
        Me.numCmdAdd.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numCmdAdd.Name = "numCmdAdd"
        Me.numCmdAdd.Size = New System.Drawing.Size(35, 34)
        Me.numCmdAdd.TabIndex = 30
        Me.numCmdAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbModeM
        '
        Me.cmbModeM.BackColor = System.Drawing.Color.Black
        Me.cmbModeM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModeM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbModeM.ForeColor = System.Drawing.Color.White
        Me.cmbModeM.FormattingEnabled = True
        Me.cmbModeM.Location = New System.Drawing.Point(467, 87)
        Me.cmbModeM.Name = "cmbModeM"
        Me.cmbModeM.Size = New System.Drawing.Size(147, 24)
        Me.cmbModeM.TabIndex = 29
        '
        'lblModeM
        '
        Me.lblModeM.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblModeM.ForeColor = System.Drawing.Color.DarkGray
        Me.lblModeM.Location = New System.Drawing.Point(467, 69)
        Me.lblModeM.Name = "lblModeM"
        Me.lblModeM.Size = New System.Drawing.Size(147, 17)
        Me.lblModeM.TabIndex = 28
        Me.lblModeM.Text = "Threshold Mid (M)"
        Me.lblModeM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbDevice
        '
        Me.cmbDevice.BackColor = System.Drawing.Color.Black
        Me.cmbDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDevice.ForeColor = System.Drawing.Color.White
        Me.cmbDevice.FormattingEnabled = True
        Me.cmbDevice.Location = New System.Drawing.Point(309, 171)
        Me.cmbDevice.Name = "cmbDevice"
        Me.cmbDevice.Size = New System.Drawing.Size(147, 24)
        Me.cmbDevice.TabIndex = 27
        '
        'lblDevice
        '
        Me.lblDevice.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblDevice.ForeColor = System.Drawing.Color.DarkGray
        Me.lblDevice.Location = New System.Drawing.Point(308, 153)
        Me.lblDevice.Name = "lblDevice"
        Me.lblDevice.Size = New System.Drawing.Size(148, 17)
        Me.lblDevice.TabIndex = 26
        Me.lblDevice.Text = "Device"
        Me.lblDevice.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbH
        '
        Me.cmbH.BackColor = System.Drawing.Color.Black
        Me.cmbH.DataSource = Me.cmdABAN02bindingH
        Me.cmbH.DisplayMember = "DescriptionL1"
        Me.cmbH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbH.ForeColor = System.Drawing.Color.White
        Me.cmbH.FormattingEnabled = True
        Me.cmbH.Location = New System.Drawing.Point(309, 129)
        Me.cmbH.Name = "cmbH"
        Me.cmbH.Size = New System.Drawing.Size(147, 24)
        Me.cmbH.TabIndex = 24
        Me.cmbH.ValueMember = "Command"
        '
        'cmdABAN02bindingH
        '
        Me.cmdABAN02bindingH.DataMember = "cmdABAN02"
        Me.cmdABAN02bindingH.DataSource = Me.AveBusDataSet
        Me.cmdABAN02bindingH.Filter = "Device = 4"
        '
        'AveBusDataSet
        '
        Me.AveBusDataSet.DataSetName = "AveBusDataSet"
        Me.AveBusDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblCmdH
        '
        Me.lblCmdH.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblCmdH.ForeColor = System.Drawing.Color.DarkGray
        Me.lblCmdH.Location = New System.Drawing.Point(309, 111)
        Me.lblCmdH.Name = "lblCmdH"
        Me.lblCmdH.Size = New System.Drawing.Size(147, 17)
        Me.lblCmdH.TabIndex = 25
        Me.lblCmdH.Text = "Threshold High (H)"
        Me.lblCmdH.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbL
        '
        Me.cmbL.BackColor = System.Drawing.Color.Black
        Me.cmbL.DataSource = Me.cmdABAN02bindingL
        Me.cmbL.DisplayMember = "DescriptionL1"
        Me.cmbL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbL.ForeColor = System.Drawing.Color.White
        Me.cmbL.FormattingEnabled = True
        Me.cmbL.Location = New System.Drawing.Point(309, 45)
        Me.cmbL.Name = "cmbL"
        Me.cmbL.Size = New System.Drawing.Size(147, 24)
        Me.cmbL.TabIndex = 23
        Me.cmbL.ValueMember = "Command"
        '
        'cmdABAN02bindingL
        '
        Me.cmdABAN02bindingL.DataMember = "cmdABAN02"
        Me.cmdABAN02bindingL.DataSource = Me.AveBusDataSet
        '
        'cmbM
        '
        Me.cmbM.BackColor = System.Drawing.Color.Black
        Me.cmbM.DataSource = Me.cmdABAN02bindingM
        Me.cmbM.DisplayMember = "DescriptionL1"
        Me.cmbM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbM.ForeColor = System.Drawing.Color.White
        Me.cmbM.FormattingEnabled = True
        Me.cmbM.Location = New System.Drawing.Point(309, 87)
        Me.cmbM.Name = "cmbM"
        Me.cmbM.Size = New System.Drawing.Size(147, 24)
        Me.cmbM.TabIndex = 21
        Me.cmbM.ValueMember = "Command"
        '
        'cmdABAN02bindingM
        '
        Me.cmdABAN02bindingM.DataMember = "cmdABAN02"
        Me.cmdABAN02bindingM.DataSource = Me.AveBusDataSet
        '
        'lblCmdM
        '
        Me.lblCmdM.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblCmdM.ForeColor = System.Drawing.Color.DarkGray
        Me.lblCmdM.Location = New System.Drawing.Point(309, 69)
        Me.lblCmdM.Name = "lblCmdM"
        Me.lblCmdM.Size = New System.Drawing.Size(147, 17)
        Me.lblCmdM.TabIndex = 22
        Me.lblCmdM.Text = "Threshold Mid (M)"
        Me.lblCmdM.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblCmdL
        '
        Me.lblCmdL.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblCmdL.ForeColor = System.Drawing.Color.DarkGray
        Me.lblCmdL.Location = New System.Drawing.Point(309, 27)
        Me.lblCmdL.Name = "lblCmdL"
        Me.lblCmdL.Size = New System.Drawing.Size(147, 17)
        Me.lblCmdL.TabIndex = 20
        Me.lblCmdL.Text = "Threshold Low (L)"
        Me.lblCmdL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHyst
        '
        Me.lblHyst.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHyst.ForeColor = System.Drawing.Color.Magenta
        Me.lblHyst.Location = New System.Drawing.Point(259, 26)
        Me.lblHyst.Name = "lblHyst"
        Me.lblHyst.Size = New System.Drawing.Size(39, 14)
        Me.lblHyst.TabIndex = 18
        Me.lblHyst.Text = "HYST"
        Me.lblHyst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblvalHyst
        '
        Me.lblvalHyst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblvalHyst.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvalHyst.ForeColor = System.Drawing.Color.Magenta
        Me.lblvalHyst.Location = New System.Drawing.Point(255, 207)
        Me.lblvalHyst.Name = "lblvalHyst"
        Me.lblvalHyst.Size = New System.Drawing.Size(46, 24)
        Me.lblvalHyst.TabIndex = 17
        Me.lblvalHyst.Text = "0.5"
        Me.lblvalHyst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbHyst
        '
        Me.tbHyst.LargeChange = 2
        Me.tbHyst.Location = New System.Drawing.Point(256, 36)
        Me.tbHyst.Maximum = 15
        Me.tbHyst.Name = "tbHyst"
        Me.tbHyst.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbHyst.Size = New System.Drawing.Size(56, 164)
        Me.tbHyst.TabIndex = 16
        Me.tbHyst.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'lbltM
        '
        Me.lbltM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbltM.Location = New System.Drawing.Point(109, 26)
        Me.lbltM.Name = "lbltM"
        Me.lbltM.Size = New System.Drawing.Size(39, 14)
        Me.lbltM.TabIndex = 14
        Me.lbltM.Text = "M"
        Me.lbltM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltL
        '
        Me.lbltL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltL.ForeColor = System.Drawing.Color.Yellow
        Me.lbltL.Location = New System.Drawing.Point(59, 26)
        Me.lbltL.Name = "lbltL"
        Me.lbltL.Size = New System.Drawing.Size(39, 14)
        Me.lbltL.TabIndex = 11
        Me.lbltL.Text = "L"
        Me.lbltL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltH0
        '
        Me.lbltH0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltH0.ForeColor = System.Drawing.Color.Red
        Me.lbltH0.Location = New System.Drawing.Point(209, 26)
        Me.lbltH0.Name = "lbltH0"
        Me.lbltH0.Size = New System.Drawing.Size(39, 14)
        Me.lbltH0.TabIndex = 8
        Me.lbltH0.Text = "H0"
        Me.lbltH0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltH
        '
        Me.lbltH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltH.ForeColor = System.Drawing.Color.Yellow
        Me.lbltH.Location = New System.Drawing.Point(159, 26)
        Me.lbltH.Name = "lbltH"
        Me.lbltH.Size = New System.Drawing.Size(39, 14)
        Me.lbltH.TabIndex = 5
        Me.lbltH.Text = "H"
        Me.lbltH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbltL0
        '
        Me.lbltL0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltL0.ForeColor = System.Drawing.Color.Cyan
        Me.lbltL0.Location = New System.Drawing.Point(9, 26)
        Me.lbltL0.Name = "lbltL0"
        Me.lbltL0.Size = New System.Drawing.Size(39, 14)
        Me.lbltL0.TabIndex = 2
        Me.lbltL0.Text = "L0"
        Me.lbltL0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbtM
        '
        Me.tbtM.LargeChange = 2
        Me.tbtM.Location = New System.Drawing.Point(106, 36)
        Me.tbtM.Maximum = 75
        Me.tbtM.Minimum = 25
        Me.tbtM.Name = "tbtM"
        Me.tbtM.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbtM.Size = New System.Drawing.Size(56, 164)
        Me.tbtM.TabIndex = 12
        Me.tbtM.TickFrequency = 2
        Me.tbtM.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbtM.Value = 25
        '
        'tbtL
        '
        Me.tbtL.LargeChange = 2
        Me.tbtL.Location = New System.Drawing.Point(56, 36)
        Me.tbtL.Maximum = 25
        Me.tbtL.Minimum = 1
        Me.tbtL.Name = "tbtL"
        Me.tbtL.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbtL.Size = New System.Drawing.Size(56, 164)
        Me.tbtL.TabIndex = 9
        Me.tbtL.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbtL.Value = 1
        '
        'tbtH0
        '
        Me.tbtH0.LargeChange = 2
        Me.tbtH0.Location = New System.Drawing.Point(206, 36)
        Me.tbtH0.Maximum = 99
        Me.tbtH0.Minimum = 85
        Me.tbtH0.Name = "tbtH0"
        Me.tbtH0.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbtH0.Size = New System.Drawing.Size(56, 164)
        Me.tbtH0.TabIndex = 6
        Me.tbtH0.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbtH0.Value = 85
        '
        'tbtH
        '
        Me.tbtH.LargeChange = 2
        Me.tbtH.Location = New System.Drawing.Point(156, 36)
        Me.tbtH.Maximum = 99
        Me.tbtH.Minimum = 75
        Me.tbtH.Name = "tbtH"
        Me.tbtH.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbtH.Size = New System.Drawing.Size(56, 164)
        Me.tbtH.TabIndex = 3
        Me.tbtH.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbtH.Value = 75
        '
        'lblCmdAdd
        '
        Me.lblCmdAdd.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblCmdAdd.ForeColor = System.Drawing.Color.DarkGray
        Me.lblCmdAdd.Location = New System.Drawing.Point(461, 161)
        Me.lblCmdAdd.Name = "lblCmdAdd"
        Me.lblCmdAdd.Size = New System.Drawing.Size(119, 32)
        Me.lblCmdAdd.TabIndex = 32
        Me.lblCmdAdd.Text = "LSD Address / Family definition"
        Me.lblCmdAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSoglie
        '
        Me.lblSoglie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoglie.ForeColor = System.Drawing.Color.Yellow
        Me.lblSoglie.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblSoglie.Location = New System.Drawing.Point(13, 11)
        Me.lblSoglie.Name = "lblSoglie"
        Me.lblSoglie.Size = New System.Drawing.Size(285, 15)
        Me.lblSoglie.TabIndex = 15
        Me.lblSoglie.Text = "Soglie operative ed Isteresi"
        Me.lblSoglie.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'grp44XABTM03B
        '
        Me.grp44XABTM03B.Controls.Add(Me.numIsteresiForThermoIot)
        Me.grp44XABTM03B.Controls.Add(Me.lblAbilSonde)
        Me.grp44XABTM03B.Controls.Add(Me.cmbAbilSonde)
        Me.grp44XABTM03B.Controls.Add(Me.lblRemoteCtrlWindow)
        Me.grp44XABTM03B.Controls.Add(Me.pbRemoteCtrlWindow)
        Me.grp44XABTM03B.Controls.Add(Me.OnOffInverno)
        Me.grp44XABTM03B.Controls.Add(Me.pbOnOffInverno)
        Me.grp44XABTM03B.Controls.Add(Me.lblOnOffEstate)
        Me.grp44XABTM03B.Controls.Add(Me.pbOnOffEstate)
        Me.grp44XABTM03B.Controls.Add(Me.lblIRSplitEst)
        Me.grp44XABTM03B.Controls.Add(Me.pbIRSplitEst)
        Me.grp44XABTM03B.Controls.Add(Me.lblIRSplitInv)
        Me.grp44XABTM03B.Controls.Add(Me.pbIRSplitInv)
        Me.grp44XABTM03B.Controls.Add(Me.lblLocaleRemoto)
        Me.grp44XABTM03B.Controls.Add(Me.pbLocaleRemoto)
        Me.grp44XABTM03B.Controls.Add(Me.lblVecchioNuovo)
        Me.grp44XABTM03B.Controls.Add(Me.pbVecchioNuovo)
        Me.grp44XABTM03B.Controls.Add(Me.pbUsaRidNot)
        Me.grp44XABTM03B.Controls.Add(Me.lblUsaRidNot)
        Me.grp44XABTM03B.Controls.Add(Me.pbOnOff)
        Me.grp44XABTM03B.Controls.Add(Me.lblOnOff)
        Me.grp44XABTM03B.Controls.Add(Me.Label13)
        Me.grp44XABTM03B.Controls.Add(Me.cmbTipoTermo)
        Me.grp44XABTM03B.Controls.Add(Me.lblTipoTermo)
        Me.grp44XABTM03B.Controls.Add(Me.cmbMaxVel)
        Me.grp44XABTM03B.Controls.Add(Me.lblMaxVel)
        Me.grp44XABTM03B.Controls.Add(Me.lblMaxVarLocale)
        Me.grp44XABTM03B.Controls.Add(Me.numMaxVarLocale)
        Me.grp44XABTM03B.Controls.Add(Me.pbFinestra)
        Me.grp44XABTM03B.Controls.Add(Me.lblFinestra)
        Me.grp44XABTM03B.Controls.Add(Me.Label12)
        Me.grp44XABTM03B.Controls.Add(Me.lblDeltaVel)
        Me.grp44XABTM03B.Controls.Add(Me.numDeltaVel)
        Me.grp44XABTM03B.Controls.Add(Me.Label11)
        Me.grp44XABTM03B.Controls.Add(Me.lblIsteresi)
        Me.grp44XABTM03B.Controls.Add(Me.numIsteresi)
        Me.grp44XABTM03B.Controls.Add(Me.Label10)
        Me.grp44XABTM03B.Controls.Add(Me.lblOffset)
        Me.grp44XABTM03B.Controls.Add(Me.numOffset)
        Me.grp44XABTM03B.Controls.Add(Me.Label9)
        Me.grp44XABTM03B.Controls.Add(Me.Label7)
        Me.grp44XABTM03B.Controls.Add(Me.pbStagione)
        Me.grp44XABTM03B.Controls.Add(Me.pbTastiera)
        Me.grp44XABTM03B.Controls.Add(Me.lblTastiera)
        Me.grp44XABTM03B.Controls.Add(Me.lblStagione)
        Me.grp44XABTM03B.Controls.Add(Me.lblAntigelo)
        Me.grp44XABTM03B.Controls.Add(Me.lblRidNot)
        Me.grp44XABTM03B.Controls.Add(Me.numAntigelo)
        Me.grp44XABTM03B.Controls.Add(Me.numRidNot)
        Me.grp44XABTM03B.ForeColor = System.Drawing.Color.Red
        Me.grp44XABTM03B.Location = New System.Drawing.Point(543, 2)
        Me.grp44XABTM03B.Name = "grp44XABTM03B"
        Me.grp44XABTM03B.Size = New System.Drawing.Size(621, 255)
        Me.grp44XABTM03B.TabIndex = 10
        Me.grp44XABTM03B.TabStop = False
        Me.grp44XABTM03B.Text = "44_ABTM03B"
        Me.grp44XABTM03B.Visible = False
        '
        'numIsteresiForThermoIot
        '
        Me.numIsteresiForThermoIot.BackColor = System.Drawing.Color.Black
        Me.numIsteresiForThermoIot.DecimalPlaces = 1
        Me.numIsteresiForThermoIot.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIsteresiForThermoIot.ForeColor = System.Drawing.Color.Magenta
        Me.numIsteresiForThermoIot.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numIsteresiForThermoIot.Location = New System.Drawing.Point(146, 66)
        Me.numIsteresiForThermoIot.Maximum = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.numIsteresiForThermoIot.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numIsteresiForThermoIot.Name = "numIsteresiForThermoIot"
        Me.numIsteresiForThermoIot.Size = New System.Drawing.Size(60, 29)
        Me.numIsteresiForThermoIot.TabIndex = 50
        Me.numIsteresiForThermoIot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numIsteresiForThermoIot.Value = New Decimal(New Integer() {2, 0, 0, 65536})
    End Sub

End Class
