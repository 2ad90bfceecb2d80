Partial Class frmDetails
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblStairsCleaning
        '
        Me.lblStairsCleaning.Text = "Stairs cleaning time (min)"
        Me.lblStairsCleaning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStairsCleaningV
        '
        Me.lblStairsCleaningV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStairsCleaningV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStairsCleaningV.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblStairsCleaningV.Location = New System.Drawing.Point(583, 200)
        Me.lblStairsCleaningV.Name = "lblStairsCleaningV"
        Me.lblStairsCleaningV.Size = New System.Drawing.Size(33, 24)
        Me.lblStairsCleaningV.TabIndex = 16
        Me.lblStairsCleaningV.Text = "10"
        Me.lblStairsCleaningV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRamp
        '
        Me.lblRamp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRamp.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblRamp.Location = New System.Drawing.Point(201, 179)
        Me.lblRamp.Name = "lblRamp"
        Me.lblRamp.Size = New System.Drawing.Size(152, 20)
        Me.lblRamp.TabIndex = 11
        Me.lblRamp.Text = "Ramp Time (s)"
        Me.lblRamp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStairslight
        '
        Me.lblStairslight.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStairslight.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblStairslight.Location = New System.Drawing.Point(354, 125)
        Me.lblStairslight.Name = "lblStairslight"
        Me.lblStairslight.Size = New System.Drawing.Size(264, 20)
        Me.lblStairslight.TabIndex = 14
        Me.lblStairslight.Text = "Stairs-light time (s)"
        Me.lblStairslight.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStairslightV
        '
        Me.lblStairslightV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStairslightV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStairslightV.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblStairslightV.Location = New System.Drawing.Point(583, 147)
        Me.lblStairslightV.Name = "lblStairslightV"
        Me.lblStairslightV.Size = New System.Drawing.Size(33, 24)
        Me.lblStairslightV.TabIndex = 13
        Me.lblStairslightV.Text = "10"
        Me.lblStairslightV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRestart
        '
        Me.lblRestart.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRestart.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblRestart.Location = New System.Drawing.Point(354, 67)
        Me.lblRestart.Name = "lblRestart"
        Me.lblRestart.Size = New System.Drawing.Size(264, 20)
        Me.lblRestart.TabIndex = 8
        Me.lblRestart.Text = "Restart value (%)"
        Me.lblRestart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRampV
        '
        Me.lblRampV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRampV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRampV.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblRampV.Location = New System.Drawing.Point(336, 201)
        Me.lblRampV.Name = "lblRampV"
        Me.lblRampV.Size = New System.Drawing.Size(33, 24)
        Me.lblRampV.TabIndex = 10
        Me.lblRampV.Text = "0.6"
        Me.lblRampV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRestartV
        '
        Me.lblRestartV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRestartV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRestartV.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblRestartV.Location = New System.Drawing.Point(583, 91)
        Me.lblRestartV.Name = "lblRestartV"
        Me.lblRestartV.Size = New System.Drawing.Size(33, 24)
        Me.lblRestartV.TabIndex = 7
        Me.lblRestartV.Text = "10"
        Me.lblRestartV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpRestart
        '
        Me.grpRestart.BackColor = System.Drawing.Color.Black
        Me.grpRestart.Controls.Add(Me.rbONfix)
        Me.grpRestart.Controls.Add(Me.rbONlast)
        Me.grpRestart.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRestart.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpRestart.Location = New System.Drawing.Point(5, 113)
        Me.grpRestart.Name = "grpRestart"
        Me.grpRestart.Size = New System.Drawing.Size(190, 58)
        Me.grpRestart.TabIndex = 5
        Me.grpRestart.TabStop = False
        Me.grpRestart.Text = "Restart mode"
        '
        'rbONfix
        '
        Me.rbONfix.AutoSize = True
        Me.rbONfix.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbONfix.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbONfix.Location = New System.Drawing.Point(4, 35)
        Me.rbONfix.Name = "rbONfix"
        Me.rbONfix.Size = New System.Drawing.Size(102, 21)
        Me.rbONfix.TabIndex = 1
        Me.rbONfix.Text = "Fixed value"
        Me.rbONfix.UseVisualStyleBackColor = True
        '
        'rbONlast
        '
        Me.rbONlast.AutoSize = True
        Me.rbONlast.Checked = True
        Me.rbONlast.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbONlast.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbONlast.Location = New System.Drawing.Point(4, 17)
        Me.rbONlast.Name = "rbONlast"
        Me.rbONlast.Size = New System.Drawing.Size(95, 21)
        Me.rbONlast.TabIndex = 0
        Me.rbONlast.TabStop = True
        Me.rbONlast.Text = "Last value"
        Me.rbONlast.UseVisualStyleBackColor = True
        '
        'lblMinReg
        '
        Me.lblMinReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinReg.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblMinReg.Location = New System.Drawing.Point(354, 17)
        Me.lblMinReg.Name = "lblMinReg"
        Me.lblMinReg.Size = New System.Drawing.Size(265, 20)
        Me.lblMinReg.TabIndex = 4
        Me.lblMinReg.Text = "Minimum regulation (%)"
        Me.lblMinReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinRegV
        '
        Me.lblMinRegV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinRegV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinRegV.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblMinRegV.Location = New System.Drawing.Point(583, 41)
        Me.lblMinRegV.Name = "lblMinRegV"
        Me.lblMinRegV.Size = New System.Drawing.Size(33, 24)
        Me.lblMinRegV.TabIndex = 3
        Me.lblMinRegV.Text = "10"
        Me.lblMinRegV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp442ABT2xx
        '
        Me.grp442ABT2xx.Controls.Add(Me.grpColor)
        Me.grp442ABT2xx.Controls.Add(Me.grpBrightness)
        Me.grp442ABT2xx.ForeColor = System.Drawing.Color.Red
        Me.grp442ABT2xx.Location = New System.Drawing.Point(542, 2)
        Me.grp442ABT2xx.Name = "grp442ABT2xx"
        Me.grp442ABT2xx.Size = New System.Drawing.Size(370, 161)
        Me.grp442ABT2xx.TabIndex = 22
        Me.grp442ABT2xx.TabStop = False
        Me.grp442ABT2xx.Text = "442ABT2xx"
        Me.grp442ABT2xx.Visible = False
        '
        'grpColor
        '
        Me.grpColor.Controls.Add(Me.rbColor48)
        Me.grpColor.Controls.Add(Me.rbColor32)
        Me.grpColor.Controls.Add(Me.rbColor16)
        Me.grpColor.Controls.Add(Me.rbColor00)
        Me.grpColor.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpColor.Location = New System.Drawing.Point(207, 21)
        Me.grpColor.Name = "grpColor"
        Me.grpColor.Size = New System.Drawing.Size(134, 124)
        Me.grpColor.TabIndex = 1
        Me.grpColor.TabStop = False
        Me.grpColor.Text = "Colore LED"
        '
        'rbColor48
        '
        Me.rbColor48.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rbColor48.ForeColor = System.Drawing.Color.Lime
        Me.rbColor48.Location = New System.Drawing.Point(14, 95)
        Me.rbColor48.Name = "rbColor48"
        Me.rbColor48.Size = New System.Drawing.Size(115, 19)
        Me.rbColor48.TabIndex = 5
        Me.rbColor48.TabStop = True
        Me.rbColor48.Text = "Verde"
        Me.rbColor48.UseVisualStyleBackColor = True
        '
        'rbColor32
        '
        Me.rbColor32.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rbColor32.ForeColor = System.Drawing.Color.White
        Me.rbColor32.Location = New System.Drawing.Point(14, 70)
        Me.rbColor32.Name = "rbColor32"
        Me.rbColor32.Size = New System.Drawing.Size(115, 19)
        Me.rbColor32.TabIndex = 4
        Me.rbColor32.TabStop = True
        Me.rbColor32.Text = "Bianco"
        Me.rbColor32.UseVisualStyleBackColor = True
        '
        'rbColor16
        '
        Me.rbColor16.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rbColor16.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbColor16.Location = New System.Drawing.Point(13, 45)
        Me.rbColor16.Name = "rbColor16"
        Me.rbColor16.Size = New System.Drawing.Size(115, 19)
        Me.rbColor16.TabIndex = 3
        Me.rbColor16.TabStop = True
        Me.rbColor16.Text = "Blu"
        Me.rbColor16.UseVisualStyleBackColor = True
        '
        'rbColor00
        '
        Me.rbColor00.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rbColor00.ForeColor = System.Drawing.Color.DimGray
        Me.rbColor00.Location = New System.Drawing.Point(13, 20)
        Me.rbColor00.Name = "rbColor00"
        Me.rbColor00.Size = New System.Drawing.Size(115, 19)
        Me.rbColor00.TabIndex = 2
        Me.rbColor00.TabStop = True
        Me.rbColor00.Text = "Spento"
        Me.rbColor00.UseVisualStyleBackColor = True
        '
        'grpBrightness
        '
        Me.grpBrightness.Controls.Add(Me.rbBright2)
        Me.grpBrightness.Controls.Add(Me.rbBright1)
        Me.grpBrightness.Controls.Add(Me.rbBright0)
        Me.grpBrightness.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpBrightness.Location = New System.Drawing.Point(13, 21)
        Me.grpBrightness.Name = "grpBrightness"
        Me.grpBrightness.Size = New System.Drawing.Size(176, 124)
        Me.grpBrightness.TabIndex = 0
        Me.grpBrightness.TabStop = False
        Me.grpBrightness.Text = "Luminosità LED"
        '
        'rbBright2
        '
        Me.rbBright2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rbBright2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbBright2.Location = New System.Drawing.Point(12, 81)
        Me.rbBright2.Name = "rbBright2"
        Me.rbBright2.Size = New System.Drawing.Size(153, 19)
        Me.rbBright2.TabIndex = 3
        Me.rbBright2.TabStop = True
        Me.rbBright2.Text = "Massima (Standard)"
        Me.rbBright2.UseVisualStyleBackColor = True
        '
        'rbBright1
        '
        Me.rbBright1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rbBright1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbBright1.Location = New System.Drawing.Point(12, 56)
        Me.rbBright1.Name = "rbBright1"
        Me.rbBright1.Size = New System.Drawing.Size(153, 19)
        Me.rbBright1.TabIndex = 1
        Me.rbBright1.TabStop = True
        Me.rbBright1.Text = "Intermedia"
        Me.rbBright1.UseVisualStyleBackColor = True
        '
        'rbBright0
        '
        Me.rbBright0.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rbBright0.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbBright0.Location = New System.Drawing.Point(12, 31)
        Me.rbBright0.Name = "rbBright0"
        Me.rbBright0.Size = New System.Drawing.Size(153, 19)
        Me.rbBright0.TabIndex = 0
        Me.rbBright0.TabStop = True
        Me.rbBright0.Text = "Minima"
        Me.rbBright0.UseVisualStyleBackColor = True
        '
        'grpABTC6_ABT6S
        '
        Me.grpABTC6_ABT6S.Controls.Add(Me.grpABTC6)
        Me.grpABTC6_ABT6S.Controls.Add(Me.lblConfGen)
        Me.grpABTC6_ABT6S.Controls.Add(Me.pnlABTC6)
        Me.grpABTC6_ABT6S.Controls.Add(Me.lblDefineKeys)
        Me.grpABTC6_ABT6S.Location = New System.Drawing.Point(548, 4)
        Me.grpABTC6_ABT6S.Name = "grpABTC6_ABT6S"
        Me.grpABTC6_ABT6S.Size = New System.Drawing.Size(620, 236)
        Me.grpABTC6_ABT6S.TabIndex = 23
        Me.grpABTC6_ABT6S.TabStop = False
        Me.grpABTC6_ABT6S.Visible = False
        '
        'grp44XABXLX
        '
        Me.grp44XABXLX.Controls.Add(Me.pnlLedtouch)
        Me.grp44XABXLX.Controls.Add(Me.Panel7)
        Me.grp44XABXLX.Controls.Add(Me.PnlReaderThermo)
        Me.grp44XABXLX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grp44XABXLX.ForeColor = System.Drawing.Color.Red
        Me.grp44XABXLX.Location = New System.Drawing.Point(553, 2)
        Me.grp44XABXLX.Name = "grp44XABXLX"
        Me.grp44XABXLX.Size = New System.Drawing.Size(611, 246)
        Me.grp44XABXLX.TabIndex = 24
        Me.grp44XABXLX.TabStop = False
        Me.grp44XABXLX.Text = "44xABXLx"
        Me.grp44XABXLX.Visible = False
        '
        'pnlLedtouch
        '
        Me.pnlLedtouch.BackColor = System.Drawing.Color.Black
        Me.pnlLedtouch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLedtouch.Controls.Add(Me.Label34)
        Me.pnlLedtouch.Controls.Add(Me.cmbLedTouchOnOFF)
        Me.pnlLedtouch.Controls.Add(Me.Label38)
        Me.pnlLedtouch.Location = New System.Drawing.Point(302, 17)
        Me.pnlLedtouch.Name = "pnlLedtouch"
        Me.pnlLedtouch.Size = New System.Drawing.Size(231, 48)
        Me.pnlLedtouch.TabIndex = 162
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label34.Location = New System.Drawing.Point(120, 1)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(107, 15)
        Me.Label34.TabIndex = 164
        Me.Label34.Text = "Status"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbLedTouchOnOFF
        '
        Me.cmbLedTouchOnOFF.BackColor = System.Drawing.Color.Black
        Me.cmbLedTouchOnOFF.DisplayMember = "CommandVal"
        Me.cmbLedTouchOnOFF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLedTouchOnOFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbLedTouchOnOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLedTouchOnOFF.ForeColor = System.Drawing.Color.White
        Me.cmbLedTouchOnOFF.FormattingEnabled = True
        Me.cmbLedTouchOnOFF.Location = New System.Drawing.Point(142, 20)
        Me.cmbLedTouchOnOFF.Name = "cmbLedTouchOnOFF"
        Me.cmbLedTouchOnOFF.Size = New System.Drawing.Size(69, 26)
        Me.cmbLedTouchOnOFF.TabIndex = 161
        Me.cmbLedTouchOnOFF.ValueMember = "CommandVal"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Yellow
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label38.Location = New System.Drawing.Point(2, 21)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(122, 21)
        Me.Label38.TabIndex = 158
        Me.Label38.Text = "LED CAMPANELLO"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label29)
        Me.Panel7.Controls.Add(Me.Label28)
        Me.Panel7.Controls.Add(Me.cmbRel2Time)
        Me.Panel7.Controls.Add(Me.cmbRel1Time)
        Me.Panel7.Controls.Add(Me.cmbRel2Type)
        Me.Panel7.Controls.Add(Me.lblIn2)
        Me.Panel7.Controls.Add(Me.lblIn1)
        Me.Panel7.Controls.Add(Me.cmbRel1Type)
        Me.Panel7.Location = New System.Drawing.Point(6, 16)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(291, 76)
        Me.Panel7.TabIndex = 161
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label29.Location = New System.Drawing.Point(147, 1)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(144, 15)
        Me.Label29.TabIndex = 164
        Me.Label29.Text = "Actuation Time"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label28.Location = New System.Drawing.Point(70, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 15)
        Me.Label28.TabIndex = 163
        Me.Label28.Text = "Type"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbRel2Time
        '
        Me.cmbRel2Time.BackColor = System.Drawing.Color.Black
        Me.cmbRel2Time.DisplayMember = "CommandVal"
        Me.cmbRel2Time.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRel2Time.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRel2Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRel2Time.ForeColor = System.Drawing.Color.White
        Me.cmbRel2Time.FormattingEnabled = True
        Me.cmbRel2Time.Location = New System.Drawing.Point(182, 47)
        Me.cmbRel2Time.Name = "cmbRel2Time"
        Me.cmbRel2Time.Size = New System.Drawing.Size(69, 26)
        Me.cmbRel2Time.TabIndex = 162
        Me.cmbRel2Time.ValueMember = "CommandVal"
        '
        'cmbRel1Time
        '
        Me.cmbRel1Time.BackColor = System.Drawing.Color.Black
        Me.cmbRel1Time.DisplayMember = "CommandVal"
        Me.cmbRel1Time.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRel1Time.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRel1Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRel1Time.ForeColor = System.Drawing.Color.White
        Me.cmbRel1Time.FormattingEnabled = True
        Me.cmbRel1Time.Location = New System.Drawing.Point(182, 20)
        Me.cmbRel1Time.Name = "cmbRel1Time"
        Me.cmbRel1Time.Size = New System.Drawing.Size(69, 26)
        Me.cmbRel1Time.TabIndex = 161
        Me.cmbRel1Time.ValueMember = "CommandVal"
        '
        'cmbRel2Type
        '
        Me.cmbRel2Type.BackColor = System.Drawing.Color.Black
        Me.cmbRel2Type.DisplayMember = "CommandVal"
        Me.cmbRel2Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRel2Type.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRel2Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRel2Type.ForeColor = System.Drawing.Color.White
        Me.cmbRel2Type.FormattingEnabled = True
        Me.cmbRel2Type.Location = New System.Drawing.Point(64, 48)
        Me.cmbRel2Type.Name = "cmbRel2Type"
        Me.cmbRel2Type.Size = New System.Drawing.Size(77, 26)
        Me.cmbRel2Type.TabIndex = 160
        Me.cmbRel2Type.ValueMember = "CommandVal"
        '
        'lblIn2
        '
        Me.lblIn2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIn2.ForeColor = System.Drawing.Color.Yellow
        Me.lblIn2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblIn2.Location = New System.Drawing.Point(2, 48)
        Me.lblIn2.Name = "lblIn2"
        Me.lblIn2.Size = New System.Drawing.Size(71, 21)
        Me.lblIn2.TabIndex = 159
        Me.lblIn2.Text = "RELAY 2"
        Me.lblIn2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIn1
        '
        Me.lblIn1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIn1.ForeColor = System.Drawing.Color.Yellow
        Me.lblIn1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblIn1.Location = New System.Drawing.Point(2, 21)
        Me.lblIn1.Name = "lblIn1"
        Me.lblIn1.Size = New System.Drawing.Size(61, 21)
        Me.lblIn1.TabIndex = 158
        Me.lblIn1.Text = "RELAY  1"
        Me.lblIn1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRel1Type
        '
        Me.cmbRel1Type.BackColor = System.Drawing.Color.Black
        Me.cmbRel1Type.DisplayMember = "CommandVal"
        Me.cmbRel1Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRel1Type.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbRel1Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRel1Type.ForeColor = System.Drawing.Color.White
        Me.cmbRel1Type.FormattingEnabled = True
        Me.cmbRel1Type.Location = New System.Drawing.Point(64, 21)
        Me.cmbRel1Type.Name = "cmbRel1Type"
        Me.cmbRel1Type.Size = New System.Drawing.Size(77, 26)
        Me.cmbRel1Type.TabIndex = 157
        Me.cmbRel1Type.ValueMember = "CommandVal"
        '
        'PnlReaderThermo
        '
        Me.PnlReaderThermo.BackColor = System.Drawing.Color.Black
        Me.PnlReaderThermo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlReaderThermo.Controls.Add(Me.cmbThermo2Add)
        Me.PnlReaderThermo.Controls.Add(Me.chkAbilReaderThermo1)
        Me.PnlReaderThermo.Controls.Add(Me.cmbThermo2RoomFreeSP)
        Me.PnlReaderThermo.Controls.Add(Me.cmbThermo2RoomOccupaySP)
        Me.PnlReaderThermo.Controls.Add(Me.Label30)
        Me.PnlReaderThermo.Controls.Add(Me.chkAbilReaderThermo2)
        Me.PnlReaderThermo.Controls.Add(Me.Label32)
        Me.PnlReaderThermo.Controls.Add(Me.Label31)
        Me.PnlReaderThermo.Controls.Add(Me.Address)
        Me.PnlReaderThermo.Controls.Add(Me.cmbThermo1Add)
        Me.PnlReaderThermo.Controls.Add(Me.cmbThermo1RoomOccupaySP)
        Me.PnlReaderThermo.Controls.Add(Me.cmbThermo1RoomFreeSP)
        Me.PnlReaderThermo.Controls.Add(Me.Label14)
        Me.PnlReaderThermo.Controls.Add(Me.Label22)
        Me.PnlReaderThermo.Location = New System.Drawing.Point(5, 131)
        Me.PnlReaderThermo.Name = "PnlReaderThermo"
        Me.PnlReaderThermo.Size = New System.Drawing.Size(370, 79)
        Me.PnlReaderThermo.TabIndex = 160
        Me.PnlReaderThermo.Visible = False
        '
        'cmbThermo2Add
        '
        Me.cmbThermo2Add.BackColor = System.Drawing.Color.Black
        Me.cmbThermo2Add.DisplayMember = "CommandVal"
        Me.cmbThermo2Add.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThermo2Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbThermo2Add.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbThermo2Add.ForeColor = System.Drawing.Color.White
        Me.cmbThermo2Add.FormattingEnabled = True
        Me.cmbThermo2Add.Location = New System.Drawing.Point(110, 53)
        Me.cmbThermo2Add.Name = "cmbThermo2Add"
        Me.cmbThermo2Add.Size = New System.Drawing.Size(63, 26)
        Me.cmbThermo2Add.TabIndex = 167
        Me.cmbThermo2Add.ValueMember = "CommandVal"
        '
        'chkAbilReaderThermo1
        '
        Me.chkAbilReaderThermo1.AutoSize = True
        Me.chkAbilReaderThermo1.Location = New System.Drawing.Point(80, 28)
        Me.chkAbilReaderThermo1.Name = "chkAbilReaderThermo1"
        Me.chkAbilReaderThermo1.Size = New System.Drawing.Size(18, 17)
        Me.chkAbilReaderThermo1.TabIndex = 173
        Me.chkAbilReaderThermo1.UseVisualStyleBackColor = True
        '
        'cmbThermo2RoomFreeSP
        '
        Me.cmbThermo2RoomFreeSP.BackColor = System.Drawing.Color.Black
        Me.cmbThermo2RoomFreeSP.DisplayMember = "CommandVal"
        Me.cmbThermo2RoomFreeSP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThermo2RoomFreeSP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbThermo2RoomFreeSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbThermo2RoomFreeSP.ForeColor = System.Drawing.Color.White
        Me.cmbThermo2RoomFreeSP.FormattingEnabled = True
        Me.cmbThermo2RoomFreeSP.Location = New System.Drawing.Point(194, 52)
        Me.cmbThermo2RoomFreeSP.Name = "cmbThermo2RoomFreeSP"
        Me.cmbThermo2RoomFreeSP.Size = New System.Drawing.Size(63, 26)
        Me.cmbThermo2RoomFreeSP.TabIndex = 163
        Me.cmbThermo2RoomFreeSP.ValueMember = "CommandVal"
        '
        'cmbThermo2RoomOccupaySP
        '
        Me.cmbThermo2RoomOccupaySP.BackColor = System.Drawing.Color.Black
        Me.cmbThermo2RoomOccupaySP.DisplayMember = "CommandVal"
        Me.cmbThermo2RoomOccupaySP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThermo2RoomOccupaySP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbThermo2RoomOccupaySP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbThermo2RoomOccupaySP.ForeColor = System.Drawing.Color.White
        Me.cmbThermo2RoomOccupaySP.FormattingEnabled = True
        Me.cmbThermo2RoomOccupaySP.Location = New System.Drawing.Point(292, 54)
        Me.cmbThermo2RoomOccupaySP.Name = "cmbThermo2RoomOccupaySP"
        Me.cmbThermo2RoomOccupaySP.Size = New System.Drawing.Size(63, 26)
        Me.cmbThermo2RoomOccupaySP.TabIndex = 165
        Me.cmbThermo2RoomOccupaySP.ValueMember = "CommandVal"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label30.Location = New System.Drawing.Point(67, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(39, 15)
        Me.Label30.TabIndex = 172
        Me.Label30.Text = "Abil."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkAbilReaderThermo2
        '
        Me.chkAbilReaderThermo2.AutoSize = True
        Me.chkAbilReaderThermo2.Location = New System.Drawing.Point(80, 57)
        Me.chkAbilReaderThermo2.Name = "chkAbilReaderThermo2"
        Me.chkAbilReaderThermo2.Size = New System.Drawing.Size(18, 17)
        Me.chkAbilReaderThermo2.TabIndex = 165
        Me.chkAbilReaderThermo2.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label32.Location = New System.Drawing.Point(263, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(108, 15)
        Me.Label32.TabIndex = 170
        Me.Label32.Text = "Room Occupy SP"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label31.Location = New System.Drawing.Point(176, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(87, 15)
        Me.Label31.TabIndex = 169
        Me.Label31.Text = "Room free SP"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Address
        '
        Me.Address.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.ForeColor = System.Drawing.Color.White
        Me.Address.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Address.Location = New System.Drawing.Point(105, 3)
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(59, 15)
        Me.Address.TabIndex = 168
        Me.Address.Text = "Address"
        Me.Address.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmbThermo1Add
        '
        Me.cmbThermo1Add.BackColor = System.Drawing.Color.Black
        Me.cmbThermo1Add.DisplayMember = "CommandVal"
        Me.cmbThermo1Add.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThermo1Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbThermo1Add.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbThermo1Add.ForeColor = System.Drawing.Color.White
        Me.cmbThermo1Add.FormattingEnabled = True
        Me.cmbThermo1Add.Location = New System.Drawing.Point(109, 23)
        Me.cmbThermo1Add.Name = "cmbThermo1Add"
        Me.cmbThermo1Add.Size = New System.Drawing.Size(63, 26)
        Me.cmbThermo1Add.TabIndex = 166
        Me.cmbThermo1Add.ValueMember = "CommandVal"
        '
        'cmbThermo1RoomOccupaySP
        '
        Me.cmbThermo1RoomOccupaySP.BackColor = System.Drawing.Color.Black
        Me.cmbThermo1RoomOccupaySP.DisplayMember = "CommandVal"
        Me.cmbThermo1RoomOccupaySP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThermo1RoomOccupaySP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbThermo1RoomOccupaySP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbThermo1RoomOccupaySP.ForeColor = System.Drawing.Color.White
        Me.cmbThermo1RoomOccupaySP.FormattingEnabled = True
        Me.cmbThermo1RoomOccupaySP.Location = New System.Drawing.Point(291, 23)
        Me.cmbThermo1RoomOccupaySP.Name = "cmbThermo1RoomOccupaySP"
        Me.cmbThermo1RoomOccupaySP.Size = New System.Drawing.Size(63, 26)
        Me.cmbThermo1RoomOccupaySP.TabIndex = 164
        Me.cmbThermo1RoomOccupaySP.ValueMember = "CommandVal"
        '
        'cmbThermo1RoomFreeSP
        '
        Me.cmbThermo1RoomFreeSP.BackColor = System.Drawing.Color.Black
        Me.cmbThermo1RoomFreeSP.DisplayMember = "CommandVal"
        Me.cmbThermo1RoomFreeSP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThermo1RoomFreeSP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbThermo1RoomFreeSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbThermo1RoomFreeSP.ForeColor = System.Drawing.Color.White
        Me.cmbThermo1RoomFreeSP.FormattingEnabled = True
        Me.cmbThermo1RoomFreeSP.Location = New System.Drawing.Point(193, 23)
        Me.cmbThermo1RoomFreeSP.Name = "cmbThermo1RoomFreeSP"
        Me.cmbThermo1RoomFreeSP.Size = New System.Drawing.Size(63, 26)
        Me.cmbThermo1RoomFreeSP.TabIndex = 162
        Me.cmbThermo1RoomFreeSP.ValueMember = "CommandVal"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label14.Location = New System.Drawing.Point(-4, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 15)
        Me.Label14.TabIndex = 161
        Me.Label14.Text = "Thermo 1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Yellow
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label22.Location = New System.Drawing.Point(-4, 55)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 15)
        Me.Label22.TabIndex = 160
        Me.Label22.Text = "Thermo 2"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(9, 20)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(310, 205)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'grpShutter
        '
        Me.grpShutter.Controls.Add(Me.magicPannelABR8)
        Me.grpShutter.Controls.Add(Me.grpShutterColoreLed)
        Me.grpShutter.Controls.Add(Me.grpShutterStatoLed)
        Me.grpShutter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpShutter.ForeColor = System.Drawing.Color.Red
        Me.grpShutter.Location = New System.Drawing.Point(545, 1)
        Me.grpShutter.Name = "grpShutter"
        Me.grpShutter.Size = New System.Drawing.Size(616, 256)
        Me.grpShutter.TabIndex = 119
        Me.grpShutter.TabStop = False
        Me.grpShutter.Text = "ABR8"
        Me.grpShutter.Visible = False
        '
        'magicPannelABR8
        '
        Me.magicPannelABR8.Controls.Add(Me.lblShutterReturnTimeOnClosingVal)
        Me.magicPannelABR8.Controls.Add(Me.lblshutterStepInAccompainedModeVal)
        Me.magicPannelABR8.Controls.Add(Me.lblShutterStepOffTimeVal)
        Me.magicPannelABR8.Controls.Add(Me.lblShutterReturnTimeOnClosing)
        Me.magicPannelABR8.Controls.Add(Me.tbShutterReturnTimeOnClosing)
        Me.magicPannelABR8.Controls.Add(Me.lblShutterStepInAccompainedMode)
        Me.magicPannelABR8.Controls.Add(Me.tbShutterStepInAccompainedMode)
        Me.magicPannelABR8.Controls.Add(Me.lblShutterStepOffTime)
        Me.magicPannelABR8.Controls.Add(Me.tbShutterStepOffTime)
        Me.magicPannelABR8.Controls.Add(Me.lblShutterStepOnTime)
        Me.magicPannelABR8.Controls.Add(Me.lblShutterStepOnTimeVal)
        Me.magicPannelABR8.Controls.Add(Me.tbShutterStepOnTime)
        Me.magicPannelABR8.Controls.Add(Me.lblPresetPosition2)
        Me.magicPannelABR8.Controls.Add(Me.lblPresetPosition2Val)
        Me.magicPannelABR8.Controls.Add(Me.tbPresetPosition2)
        Me.magicPannelABR8.Controls.Add(Me.lblPresetPosition1)
        Me.magicPannelABR8.Controls.Add(Me.lblPresetPosition1Val)
        Me.magicPannelABR8.Controls.Add(Me.tbPresetPosition1)
        Me.magicPannelABR8.Controls.Add(Me.lblStartDelay)
        Me.magicPannelABR8.Controls.Add(Me.lblStartDelayVal)
        Me.magicPannelABR8.Controls.Add(Me.tbStartDelay)
        Me.magicPannelABR8.Controls.Add(Me.lblCloseTime)
        Me.magicPannelABR8.Controls.Add(Me.lblCloseTimeVal)
        Me.magicPannelABR8.Controls.Add(Me.tbCloseTime)
        Me.magicPannelABR8.Controls.Add(Me.lblOpenTime)
        Me.magicPannelABR8.Controls.Add(Me.lblOpenTimeVal)
        Me.magicPannelABR8.Controls.Add(Me.tbOpenTime)
        Me.magicPannelABR8.Location = New System.Drawing.Point(11, 20)
        Me.magicPannelABR8.Name = "magicPannelABR8"
        Me.magicPannelABR8.Size = New System.Drawing.Size(451, 229)
        Me.magicPannelABR8.TabIndex = 124
        '
        'lblShutterReturnTimeOnClosingVal
        '
        Me.lblShutterReturnTimeOnClosingVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShutterReturnTimeOnClosingVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShutterReturnTimeOnClosingVal.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblShutterReturnTimeOnClosingVal.Location = New System.Drawing.Point(400, 168)
        Me.lblShutterReturnTimeOnClosingVal.Name = "lblShutterReturnTimeOnClosingVal"
        Me.lblShutterReturnTimeOnClosingVal.Size = New System.Drawing.Size(45, 18)
        Me.lblShutterReturnTimeOnClosingVal.TabIndex = 74
        Me.lblShutterReturnTimeOnClosingVal.Text = "10"
        Me.lblShutterReturnTimeOnClosingVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShutterReturnTimeOnClosingVal.Visible = False
        '
        'lblshutterStepInAccompainedModeVal
        '
        Me.lblshutterStepInAccompainedModeVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblshutterStepInAccompainedModeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblshutterStepInAccompainedModeVal.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblshutterStepInAccompainedModeVal.Location = New System.Drawing.Point(400, 125)
        Me.lblshutterStepInAccompainedModeVal.Name = "lblshutterStepInAccompainedModeVal"
        Me.lblshutterStepInAccompainedModeVal.Size = New System.Drawing.Size(45, 18)
        Me.lblshutterStepInAccompainedModeVal.TabIndex = 71
        Me.lblshutterStepInAccompainedModeVal.Text = "3"
        Me.lblshutterStepInAccompainedModeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblshutterStepInAccompainedModeVal.Visible = False
        '
        'lblShutterStepOffTimeVal
        '
        Me.lblShutterStepOffTimeVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShutterStepOffTimeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShutterStepOffTimeVal.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblShutterStepOffTimeVal.Location = New System.Drawing.Point(400, 80)
        Me.lblShutterStepOffTimeVal.Name = "lblShutterStepOffTimeVal"
        Me.lblShutterStepOffTimeVal.Size = New System.Drawing.Size(45, 18)
        Me.lblShutterStepOffTimeVal.TabIndex = 68
        Me.lblShutterStepOffTimeVal.Text = "50"
        Me.lblShutterStepOffTimeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShutterStepOffTimeVal.Visible = False
        '
        'lblShutterReturnTimeOnClosing
        '
        Me.lblShutterReturnTimeOnClosing.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblShutterReturnTimeOnClosing.ForeColor = System.Drawing.Color.Orange
        Me.lblShutterReturnTimeOnClosing.Location = New System.Drawing.Point(229, 139)
        Me.lblShutterReturnTimeOnClosing.Name = "lblShutterReturnTimeOnClosing"
        Me.lblShutterReturnTimeOnClosing.Size = New System.Drawing.Size(169, 20)
        Me.lblShutterReturnTimeOnClosing.TabIndex = 75
        Me.lblShutterReturnTimeOnClosing.Text = "Return time on Closing (ms)"
        Me.lblShutterReturnTimeOnClosing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShutterReturnTimeOnClosing.Visible = False
        '
        'tbShutterReturnTimeOnClosing
        '
        Me.tbShutterReturnTimeOnClosing.AutoSize = False
        Me.tbShutterReturnTimeOnClosing.BackColor = System.Drawing.Color.Black
        Me.tbShutterReturnTimeOnClosing.LargeChange = 1
        Me.tbShutterReturnTimeOnClosing.Location = New System.Drawing.Point(233, 160)
        Me.tbShutterReturnTimeOnClosing.Maximum = 250
        Me.tbShutterReturnTimeOnClosing.Name = "tbShutterReturnTimeOnClosing"
        Me.tbShutterReturnTimeOnClosing.Size = New System.Drawing.Size(169, 23)
        Me.tbShutterReturnTimeOnClosing.TabIndex = 73
        Me.tbShutterReturnTimeOnClosing.TickFrequency = 10
        Me.tbShutterReturnTimeOnClosing.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbShutterReturnTimeOnClosing.Value = 100
        Me.tbShutterReturnTimeOnClosing.Visible = False
        '
        'lblShutterStepInAccompainedMode
        '
        Me.lblShutterStepInAccompainedMode.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblShutterStepInAccompainedMode.ForeColor = System.Drawing.Color.Orange
        Me.lblShutterStepInAccompainedMode.Location = New System.Drawing.Point(229, 93)
        Me.lblShutterStepInAccompainedMode.Name = "lblShutterStepInAccompainedMode"
        Me.lblShutterStepInAccompainedMode.Size = New System.Drawing.Size(169, 20)
        Me.lblShutterStepInAccompainedMode.TabIndex = 72
        Me.lblShutterStepInAccompainedMode.Text = "Step in Accompained Mode "
        Me.lblShutterStepInAccompainedMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShutterStepInAccompainedMode.Visible = False
        '
        'tbShutterStepInAccompainedMode
        '
        Me.tbShutterStepInAccompainedMode.AutoSize = False
        Me.tbShutterStepInAccompainedMode.BackColor = System.Drawing.Color.Black
        Me.tbShutterStepInAccompainedMode.LargeChange = 1
        Me.tbShutterStepInAccompainedMode.Location = New System.Drawing.Point(233, 114)
        Me.tbShutterStepInAccompainedMode.Maximum = 30
        Me.tbShutterStepInAccompainedMode.Minimum = 3
        Me.tbShutterStepInAccompainedMode.Name = "tbShutterStepInAccompainedMode"
        Me.tbShutterStepInAccompainedMode.Size = New System.Drawing.Size(169, 23)
        Me.tbShutterStepInAccompainedMode.TabIndex = 70
        Me.tbShutterStepInAccompainedMode.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbShutterStepInAccompainedMode.Value = 7
        Me.tbShutterStepInAccompainedMode.Visible = False
        '
        'lblShutterStepOffTime
        '
        Me.lblShutterStepOffTime.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblShutterStepOffTime.ForeColor = System.Drawing.Color.Orange
        Me.lblShutterStepOffTime.Location = New System.Drawing.Point(229, 48)
        Me.lblShutterStepOffTime.Name = "lblShutterStepOffTime"
        Me.lblShutterStepOffTime.Size = New System.Drawing.Size(169, 20)
        Me.lblShutterStepOffTime.TabIndex = 69
        Me.lblShutterStepOffTime.Text = " Step Off time (ms)"
        Me.lblShutterStepOffTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShutterStepOffTime.Visible = False
        '
        'tbShutterStepOffTime
        '
        Me.tbShutterStepOffTime.AutoSize = False
        Me.tbShutterStepOffTime.BackColor = System.Drawing.Color.Black
        Me.tbShutterStepOffTime.LargeChange = 1
        Me.tbShutterStepOffTime.Location = New System.Drawing.Point(233, 67)
        Me.tbShutterStepOffTime.Maximum = 250
        Me.tbShutterStepOffTime.Minimum = 5
        Me.tbShutterStepOffTime.Name = "tbShutterStepOffTime"
        Me.tbShutterStepOffTime.Size = New System.Drawing.Size(169, 23)
        Me.tbShutterStepOffTime.TabIndex = 67
        Me.tbShutterStepOffTime.TickFrequency = 10
        Me.tbShutterStepOffTime.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbShutterStepOffTime.Value = 80
        Me.tbShutterStepOffTime.Visible = False
        '
        'lblShutterStepOnTime
        '
        Me.lblShutterStepOnTime.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblShutterStepOnTime.ForeColor = System.Drawing.Color.Orange
        Me.lblShutterStepOnTime.Location = New System.Drawing.Point(229, 2)
        Me.lblShutterStepOnTime.Name = "lblShutterStepOnTime"
        Me.lblShutterStepOnTime.Size = New System.Drawing.Size(169, 20)
        Me.lblShutterStepOnTime.TabIndex = 66
        Me.lblShutterStepOnTime.Text = "Step On time (ms)"
        Me.lblShutterStepOnTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShutterStepOnTime.Visible = False
        '
        'lblShutterStepOnTimeVal
        '
        Me.lblShutterStepOnTimeVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShutterStepOnTimeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShutterStepOnTimeVal.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblShutterStepOnTimeVal.Location = New System.Drawing.Point(400, 30)
        Me.lblShutterStepOnTimeVal.Name = "lblShutterStepOnTimeVal"
        Me.lblShutterStepOnTimeVal.Size = New System.Drawing.Size(45, 18)
        Me.lblShutterStepOnTimeVal.TabIndex = 65
        Me.lblShutterStepOnTimeVal.Text = "50"
        Me.lblShutterStepOnTimeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblShutterStepOnTimeVal.Visible = False
        '
        'tbShutterStepOnTime
        '
        Me.tbShutterStepOnTime.AutoSize = False
        Me.tbShutterStepOnTime.BackColor = System.Drawing.Color.Black
        Me.tbShutterStepOnTime.LargeChange = 1
        Me.tbShutterStepOnTime.Location = New System.Drawing.Point(233, 22)
        Me.tbShutterStepOnTime.Maximum = 250
        Me.tbShutterStepOnTime.Minimum = 5
        Me.tbShutterStepOnTime.Name = "tbShutterStepOnTime"
        Me.tbShutterStepOnTime.Size = New System.Drawing.Size(169, 23)
        Me.tbShutterStepOnTime.TabIndex = 64
        Me.tbShutterStepOnTime.TickFrequency = 10
        Me.tbShutterStepOnTime.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbShutterStepOnTime.Value = 15
        Me.tbShutterStepOnTime.Visible = False
        '
        'lblPresetPosition2
        '
        Me.lblPresetPosition2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblPresetPosition2.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblPresetPosition2.Location = New System.Drawing.Point(5, 183)
        Me.lblPresetPosition2.Name = "lblPresetPosition2"
        Me.lblPresetPosition2.Size = New System.Drawing.Size(169, 20)
        Me.lblPresetPosition2.TabIndex = 63
        Me.lblPresetPosition2.Text = "2nd preset position (%)"
        Me.lblPresetPosition2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPresetPosition2Val
        '
        Me.lblPresetPosition2Val.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPresetPosition2Val.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresetPosition2Val.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblPresetPosition2Val.Location = New System.Drawing.Point(169, 208)
        Me.lblPresetPosition2Val.Name = "lblPresetPosition2Val"
        Me.lblPresetPosition2Val.Size = New System.Drawing.Size(45, 18)
        Me.lblPresetPosition2Val.TabIndex = 62
        Me.lblPresetPosition2Val.Text = "0"
        Me.lblPresetPosition2Val.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbPresetPosition2
        '
        Me.tbPresetPosition2.AutoSize = False
        Me.tbPresetPosition2.BackColor = System.Drawing.Color.Black
        Me.tbPresetPosition2.LargeChange = 1
        Me.tbPresetPosition2.Location = New System.Drawing.Point(5, 202)
        Me.tbPresetPosition2.Maximum = 100
        Me.tbPresetPosition2.Name = "tbPresetPosition2"
        Me.tbPresetPosition2.Size = New System.Drawing.Size(169, 23)
        Me.tbPresetPosition2.TabIndex = 61
        Me.tbPresetPosition2.TickFrequency = 5
        Me.tbPresetPosition2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'lblPresetPosition1
        '
        Me.lblPresetPosition1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblPresetPosition1.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblPresetPosition1.Location = New System.Drawing.Point(5, 139)
        Me.lblPresetPosition1.Name = "lblPresetPosition1"
        Me.lblPresetPosition1.Size = New System.Drawing.Size(169, 20)
        Me.lblPresetPosition1.TabIndex = 60
        Me.lblPresetPosition1.Text = "1st preset position (%)"
        Me.lblPresetPosition1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPresetPosition1Val
        '
        Me.lblPresetPosition1Val.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
