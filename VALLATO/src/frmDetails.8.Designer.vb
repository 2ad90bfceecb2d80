Partial Class frmDetails
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'lbtEcoAvebusImmediateOpen
        '
        Me.lbtEcoAvebusImmediateOpen.Size = New System.Drawing.Size(182, 20)
        Me.lbtEcoAvebusImmediateOpen.TabIndex = 135
        Me.lbtEcoAvebusImmediateOpen.Text = "Soglia distacco immediato(%)"
        Me.lbtEcoAvebusImmediateOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEcoAvebusImmediateOpenVal
        '
        Me.lblEcoAvebusImmediateOpenVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEcoAvebusImmediateOpenVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoAvebusImmediateOpenVal.ForeColor = System.Drawing.Color.Lime
        Me.lblEcoAvebusImmediateOpenVal.Location = New System.Drawing.Point(213, 131)
        Me.lblEcoAvebusImmediateOpenVal.Name = "lblEcoAvebusImmediateOpenVal"
        Me.lblEcoAvebusImmediateOpenVal.Size = New System.Drawing.Size(45, 18)
        Me.lblEcoAvebusImmediateOpenVal.TabIndex = 134
        Me.lblEcoAvebusImmediateOpenVal.Text = "1.5"
        Me.lblEcoAvebusImmediateOpenVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbEcoAvebusImmediateOpen
        '
        Me.tbEcoAvebusImmediateOpen.AutoSize = False
        Me.tbEcoAvebusImmediateOpen.BackColor = System.Drawing.Color.Black
        Me.tbEcoAvebusImmediateOpen.LargeChange = 1
        Me.tbEcoAvebusImmediateOpen.Location = New System.Drawing.Point(37, 126)
        Me.tbEcoAvebusImmediateOpen.Maximum = 15
        Me.tbEcoAvebusImmediateOpen.Name = "tbEcoAvebusImmediateOpen"
        Me.tbEcoAvebusImmediateOpen.Size = New System.Drawing.Size(179, 23)
        Me.tbEcoAvebusImmediateOpen.TabIndex = 133
        Me.tbEcoAvebusImmediateOpen.TickFrequency = 5
        Me.tbEcoAvebusImmediateOpen.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbEcoAvebusImmediateOpen.Value = 5
        '
        'lbEcoAvebusNetPower
        '
        Me.lbEcoAvebusNetPower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEcoAvebusNetPower.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lbEcoAvebusNetPower.Location = New System.Drawing.Point(46, 64)
        Me.lbEcoAvebusNetPower.Name = "lbEcoAvebusNetPower"
        Me.lbEcoAvebusNetPower.Size = New System.Drawing.Size(182, 20)
        Me.lbEcoAvebusNetPower.TabIndex = 132
        Me.lbEcoAvebusNetPower.Text = "Soglia potenza impianto (kW)"
        Me.lbEcoAvebusNetPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEcoAvebusNetPowerVal
        '
        Me.lblEcoAvebusNetPowerVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEcoAvebusNetPowerVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoAvebusNetPowerVal.ForeColor = System.Drawing.Color.Lime
        Me.lblEcoAvebusNetPowerVal.Location = New System.Drawing.Point(213, 84)
        Me.lblEcoAvebusNetPowerVal.Name = "lblEcoAvebusNetPowerVal"
        Me.lblEcoAvebusNetPowerVal.Size = New System.Drawing.Size(45, 18)
        Me.lblEcoAvebusNetPowerVal.TabIndex = 131
        Me.lblEcoAvebusNetPowerVal.Text = "1.5"
        Me.lblEcoAvebusNetPowerVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbEcoAvebusNetPower
        '
        Me.tbEcoAvebusNetPower.AutoSize = False
        Me.tbEcoAvebusNetPower.BackColor = System.Drawing.Color.Black
        Me.tbEcoAvebusNetPower.LargeChange = 1
        Me.tbEcoAvebusNetPower.Location = New System.Drawing.Point(37, 81)
        Me.tbEcoAvebusNetPower.Maximum = 200
        Me.tbEcoAvebusNetPower.Minimum = 4
        Me.tbEcoAvebusNetPower.Name = "tbEcoAvebusNetPower"
        Me.tbEcoAvebusNetPower.Size = New System.Drawing.Size(179, 23)
        Me.tbEcoAvebusNetPower.TabIndex = 130
        Me.tbEcoAvebusNetPower.TickFrequency = 20
        Me.tbEcoAvebusNetPower.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbEcoAvebusNetPower.Value = 12
        '
        'grp53ABC3S_Trifase
        '
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriPlantPowerProtL1Val)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriPlantPowerProtL1Txt)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriPlantPowerProtL1)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriPlantPowerProtL2Txt)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriPlantPowerProtL3Val)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriPlantPowerProtL2)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriPlantPowerProtL2Val)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriPlantPowerProtL3)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriPlantPowerProtL3Txt)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.Label18)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.cmbAlgorith)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.Label54)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.cmbTriAddTrifase)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.Label53)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.cmbTriAddrL2)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.Label52)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.cmbTriAddrL1)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.Label26)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.cmbTriAddrL3)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriImmediateSwitchOffMonoTxt)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriIsteresisMonoVal)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriImmediateSwitchOffMono)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriAutoLockMonoVal)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriAutoLockMonoTxt)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriAutoLockMono)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriImmediateSwitchOffMonoVal)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriIsteresisMono)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriIsteresisMonoTxt)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriAutoLockTriVal)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriAutoLockTriTxt)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriAutoLockTri)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriIsteresisTriVal)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriIsteresisTri)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriIsteresisTriTxt)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriImmediateSwitchOffTriTxt)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriImmediateSwitchOffTriVal)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriImmediateSwitchOffTri)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.lblTriPlantPowerTxt)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.lblTriPlantPowerVal)
        Me.grp53ABC3S_Trifase.Controls.Add(Me.tbTriPlantPower)
        Me.grp53ABC3S_Trifase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53ABC3S_Trifase.ForeColor = System.Drawing.Color.Red
        Me.grp53ABC3S_Trifase.Location = New System.Drawing.Point(542, 0)
        Me.grp53ABC3S_Trifase.Name = "grp53ABC3S_Trifase"
        Me.grp53ABC3S_Trifase.Size = New System.Drawing.Size(624, 250)
        Me.grp53ABC3S_Trifase.TabIndex = 126
        Me.grp53ABC3S_Trifase.TabStop = False
        Me.grp53ABC3S_Trifase.Text = "53ABC3S"
        Me.grp53ABC3S_Trifase.Visible = False
        '
        'tbTriPlantPowerProtL1Val
        '
        Me.tbTriPlantPowerProtL1Val.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTriPlantPowerProtL1Val.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriPlantPowerProtL1Val.ForeColor = System.Drawing.Color.Lime
        Me.tbTriPlantPowerProtL1Val.Location = New System.Drawing.Point(178, 43)
        Me.tbTriPlantPowerProtL1Val.Name = "tbTriPlantPowerProtL1Val"
        Me.tbTriPlantPowerProtL1Val.Size = New System.Drawing.Size(45, 18)
        Me.tbTriPlantPowerProtL1Val.TabIndex = 150
        Me.tbTriPlantPowerProtL1Val.Text = "1"
        Me.tbTriPlantPowerProtL1Val.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriPlantPowerProtL1Txt
        '
        Me.tbTriPlantPowerProtL1Txt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriPlantPowerProtL1Txt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.tbTriPlantPowerProtL1Txt.Location = New System.Drawing.Point(4, 18)
        Me.tbTriPlantPowerProtL1Txt.Name = "tbTriPlantPowerProtL1Txt"
        Me.tbTriPlantPowerProtL1Txt.Size = New System.Drawing.Size(219, 20)
        Me.tbTriPlantPowerProtL1Txt.TabIndex = 192
        Me.tbTriPlantPowerProtL1Txt.Text = "Soglia protezione L1 (kW)"
        Me.tbTriPlantPowerProtL1Txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriPlantPowerProtL1
        '
        Me.tbTriPlantPowerProtL1.AutoSize = False
        Me.tbTriPlantPowerProtL1.BackColor = System.Drawing.Color.Black
        Me.tbTriPlantPowerProtL1.LargeChange = 1
        Me.tbTriPlantPowerProtL1.Location = New System.Drawing.Point(5, 35)
        Me.tbTriPlantPowerProtL1.Maximum = 160
        Me.tbTriPlantPowerProtL1.Minimum = 4
        Me.tbTriPlantPowerProtL1.Name = "tbTriPlantPowerProtL1"
        Me.tbTriPlantPowerProtL1.Size = New System.Drawing.Size(179, 23)
        Me.tbTriPlantPowerProtL1.TabIndex = 191
        Me.tbTriPlantPowerProtL1.TickFrequency = 20
        Me.tbTriPlantPowerProtL1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbTriPlantPowerProtL1.Value = 12
        '
        'tbTriPlantPowerProtL2Txt
        '
        Me.tbTriPlantPowerProtL2Txt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriPlantPowerProtL2Txt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.tbTriPlantPowerProtL2Txt.Location = New System.Drawing.Point(223, 18)
        Me.tbTriPlantPowerProtL2Txt.Name = "tbTriPlantPowerProtL2Txt"
        Me.tbTriPlantPowerProtL2Txt.Size = New System.Drawing.Size(236, 20)
        Me.tbTriPlantPowerProtL2Txt.TabIndex = 190
        Me.tbTriPlantPowerProtL2Txt.Text = "Soglia protezione L2 (kW)"
        Me.tbTriPlantPowerProtL2Txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriPlantPowerProtL3Val
        '
        Me.tbTriPlantPowerProtL3Val.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTriPlantPowerProtL3Val.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriPlantPowerProtL3Val.ForeColor = System.Drawing.Color.Lime
        Me.tbTriPlantPowerProtL3Val.Location = New System.Drawing.Point(414, 92)
        Me.tbTriPlantPowerProtL3Val.Name = "tbTriPlantPowerProtL3Val"
        Me.tbTriPlantPowerProtL3Val.Size = New System.Drawing.Size(45, 18)
        Me.tbTriPlantPowerProtL3Val.TabIndex = 189
        Me.tbTriPlantPowerProtL3Val.Text = "1.5"
        Me.tbTriPlantPowerProtL3Val.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriPlantPowerProtL2
        '
        Me.tbTriPlantPowerProtL2.AutoSize = False
        Me.tbTriPlantPowerProtL2.BackColor = System.Drawing.Color.Black
        Me.tbTriPlantPowerProtL2.LargeChange = 1
        Me.tbTriPlantPowerProtL2.Location = New System.Drawing.Point(235, 35)
        Me.tbTriPlantPowerProtL2.Maximum = 160
        Me.tbTriPlantPowerProtL2.Minimum = 4
        Me.tbTriPlantPowerProtL2.Name = "tbTriPlantPowerProtL2"
        Me.tbTriPlantPowerProtL2.Size = New System.Drawing.Size(179, 23)
        Me.tbTriPlantPowerProtL2.TabIndex = 188
        Me.tbTriPlantPowerProtL2.TickFrequency = 20
        Me.tbTriPlantPowerProtL2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbTriPlantPowerProtL2.Value = 5
        '
        'tbTriPlantPowerProtL2Val
        '
        Me.tbTriPlantPowerProtL2Val.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTriPlantPowerProtL2Val.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriPlantPowerProtL2Val.ForeColor = System.Drawing.Color.Lime
        Me.tbTriPlantPowerProtL2Val.Location = New System.Drawing.Point(414, 41)
        Me.tbTriPlantPowerProtL2Val.Name = "tbTriPlantPowerProtL2Val"
        Me.tbTriPlantPowerProtL2Val.Size = New System.Drawing.Size(45, 18)
        Me.tbTriPlantPowerProtL2Val.TabIndex = 185
        Me.tbTriPlantPowerProtL2Val.Text = "1"
        Me.tbTriPlantPowerProtL2Val.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriPlantPowerProtL3
        '
        Me.tbTriPlantPowerProtL3.AutoSize = False
        Me.tbTriPlantPowerProtL3.BackColor = System.Drawing.Color.Black
        Me.tbTriPlantPowerProtL3.LargeChange = 1
        Me.tbTriPlantPowerProtL3.Location = New System.Drawing.Point(235, 85)
        Me.tbTriPlantPowerProtL3.Maximum = 160
        Me.tbTriPlantPowerProtL3.Minimum = 4
        Me.tbTriPlantPowerProtL3.Name = "tbTriPlantPowerProtL3"
        Me.tbTriPlantPowerProtL3.Size = New System.Drawing.Size(179, 23)
        Me.tbTriPlantPowerProtL3.TabIndex = 186
        Me.tbTriPlantPowerProtL3.TickFrequency = 10
        Me.tbTriPlantPowerProtL3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbTriPlantPowerProtL3.Value = 90
        '
        'tbTriPlantPowerProtL3Txt
        '
        Me.tbTriPlantPowerProtL3Txt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriPlantPowerProtL3Txt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.tbTriPlantPowerProtL3Txt.Location = New System.Drawing.Point(232, 64)
        Me.tbTriPlantPowerProtL3Txt.Name = "tbTriPlantPowerProtL3Txt"
        Me.tbTriPlantPowerProtL3Txt.Size = New System.Drawing.Size(219, 20)
        Me.tbTriPlantPowerProtL3Txt.TabIndex = 187
        Me.tbTriPlantPowerProtL3Txt.Text = "Soglia protezione L3 (kW)"
        Me.tbTriPlantPowerProtL3Txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.Label18.Location = New System.Drawing.Point(466, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 20)
        Me.Label18.TabIndex = 183
        Me.Label18.Text = "Algoritmo avanzato"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Visible = False
        '
        'cmbAlgorith
        '
        Me.cmbAlgorith.BackColor = System.Drawing.Color.Black
        Me.cmbAlgorith.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlgorith.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAlgorith.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAlgorith.ForeColor = System.Drawing.Color.Lime
        Me.cmbAlgorith.FormattingEnabled = True
        Me.cmbAlgorith.Location = New System.Drawing.Point(482, 40)
        Me.cmbAlgorith.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbAlgorith.Name = "cmbAlgorith"
        Me.cmbAlgorith.Size = New System.Drawing.Size(120, 25)
        Me.cmbAlgorith.TabIndex = 184
        Me.cmbAlgorith.Visible = False
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.Label54.Location = New System.Drawing.Point(458, 203)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(169, 20)
        Me.Label54.TabIndex = 181
        Me.Label54.Text = "Ind. misuratore remoto trifase"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbTriAddTrifase
        '
        Me.cmbTriAddTrifase.BackColor = System.Drawing.Color.Black
        Me.cmbTriAddTrifase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTriAddTrifase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTriAddTrifase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTriAddTrifase.ForeColor = System.Drawing.Color.Lime
        Me.cmbTriAddTrifase.FormattingEnabled = True
        Me.cmbTriAddTrifase.Location = New System.Drawing.Point(482, 223)
        Me.cmbTriAddTrifase.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbTriAddTrifase.Name = "cmbTriAddTrifase"
        Me.cmbTriAddTrifase.Size = New System.Drawing.Size(120, 25)
        Me.cmbTriAddTrifase.TabIndex = 182
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.Label53.Location = New System.Drawing.Point(466, 112)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(153, 20)
        Me.Label53.TabIndex = 179
        Me.Label53.Text = "Ind. misuratore remoto L2"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbTriAddrL2
        '
        Me.cmbTriAddrL2.BackColor = System.Drawing.Color.Black
        Me.cmbTriAddrL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTriAddrL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTriAddrL2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTriAddrL2.ForeColor = System.Drawing.Color.Lime
        Me.cmbTriAddrL2.FormattingEnabled = True
        Me.cmbTriAddrL2.Location = New System.Drawing.Point(482, 134)
        Me.cmbTriAddrL2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbTriAddrL2.Name = "cmbTriAddrL2"
        Me.cmbTriAddrL2.Size = New System.Drawing.Size(120, 25)
        Me.cmbTriAddrL2.TabIndex = 180
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.Label52.Location = New System.Drawing.Point(466, 64)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(153, 20)
        Me.Label52.TabIndex = 177
        Me.Label52.Text = "Ind. misuratore remoto L1"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbTriAddrL1
        '
        Me.cmbTriAddrL1.BackColor = System.Drawing.Color.Black
        Me.cmbTriAddrL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTriAddrL1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTriAddrL1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTriAddrL1.ForeColor = System.Drawing.Color.Lime
        Me.cmbTriAddrL1.FormattingEnabled = True
        Me.cmbTriAddrL1.Location = New System.Drawing.Point(482, 87)
        Me.cmbTriAddrL1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbTriAddrL1.Name = "cmbTriAddrL1"
        Me.cmbTriAddrL1.Size = New System.Drawing.Size(120, 25)
        Me.cmbTriAddrL1.TabIndex = 178
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.Label26.Location = New System.Drawing.Point(466, 159)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(153, 20)
        Me.Label26.TabIndex = 173
        Me.Label26.Text = "Ind. misuratore remoto L3"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbTriAddrL3
        '
        Me.cmbTriAddrL3.BackColor = System.Drawing.Color.Black
        Me.cmbTriAddrL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTriAddrL3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTriAddrL3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTriAddrL3.ForeColor = System.Drawing.Color.Lime
        Me.cmbTriAddrL3.FormattingEnabled = True
        Me.cmbTriAddrL3.Location = New System.Drawing.Point(482, 180)
        Me.cmbTriAddrL3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbTriAddrL3.Name = "cmbTriAddrL3"
        Me.cmbTriAddrL3.Size = New System.Drawing.Size(120, 25)
        Me.cmbTriAddrL3.TabIndex = 174
        '
        'tbTriImmediateSwitchOffMonoTxt
        '
        Me.tbTriImmediateSwitchOffMonoTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriImmediateSwitchOffMonoTxt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.tbTriImmediateSwitchOffMonoTxt.Location = New System.Drawing.Point(225, 111)
        Me.tbTriImmediateSwitchOffMonoTxt.Name = "tbTriImmediateSwitchOffMonoTxt"
        Me.tbTriImmediateSwitchOffMonoTxt.Size = New System.Drawing.Size(236, 20)
        Me.tbTriImmediateSwitchOffMonoTxt.TabIndex = 172
        Me.tbTriImmediateSwitchOffMonoTxt.Text = "Soglia distacco immediato sulla fase(%)"
        Me.tbTriImmediateSwitchOffMonoTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriIsteresisMonoVal
        '
        Me.tbTriIsteresisMonoVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTriIsteresisMonoVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriIsteresisMonoVal.ForeColor = System.Drawing.Color.Lime
        Me.tbTriIsteresisMonoVal.Location = New System.Drawing.Point(414, 186)
        Me.tbTriIsteresisMonoVal.Name = "tbTriIsteresisMonoVal"
        Me.tbTriIsteresisMonoVal.Size = New System.Drawing.Size(45, 18)
        Me.tbTriIsteresisMonoVal.TabIndex = 171
        Me.tbTriIsteresisMonoVal.Text = "1.5"
        Me.tbTriIsteresisMonoVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriImmediateSwitchOffMono
        '
        Me.tbTriImmediateSwitchOffMono.AutoSize = False
        Me.tbTriImmediateSwitchOffMono.BackColor = System.Drawing.Color.Black
        Me.tbTriImmediateSwitchOffMono.LargeChange = 1
        Me.tbTriImmediateSwitchOffMono.Location = New System.Drawing.Point(235, 126)
        Me.tbTriImmediateSwitchOffMono.Maximum = 15
        Me.tbTriImmediateSwitchOffMono.Name = "tbTriImmediateSwitchOffMono"
        Me.tbTriImmediateSwitchOffMono.Size = New System.Drawing.Size(179, 23)
        Me.tbTriImmediateSwitchOffMono.TabIndex = 170
        Me.tbTriImmediateSwitchOffMono.TickFrequency = 5
        Me.tbTriImmediateSwitchOffMono.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbTriImmediateSwitchOffMono.Value = 5
        '
        'tbTriAutoLockMonoVal
        '
        Me.tbTriAutoLockMonoVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTriAutoLockMonoVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriAutoLockMonoVal.ForeColor = System.Drawing.Color.Lime
        Me.tbTriAutoLockMonoVal.Location = New System.Drawing.Point(414, 228)
        Me.tbTriAutoLockMonoVal.Name = "tbTriAutoLockMonoVal"
        Me.tbTriAutoLockMonoVal.Size = New System.Drawing.Size(45, 18)
        Me.tbTriAutoLockMonoVal.TabIndex = 167
        Me.tbTriAutoLockMonoVal.Text = "0"
        Me.tbTriAutoLockMonoVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriAutoLockMonoTxt
        '
        Me.tbTriAutoLockMonoTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriAutoLockMonoTxt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.tbTriAutoLockMonoTxt.Location = New System.Drawing.Point(232, 203)
        Me.tbTriAutoLockMonoTxt.Name = "tbTriAutoLockMonoTxt"
        Me.tbTriAutoLockMonoTxt.Size = New System.Drawing.Size(222, 20)
        Me.tbTriAutoLockMonoTxt.TabIndex = 168
        Me.tbTriAutoLockMonoTxt.Text = "Potenza auto lucchetto monofase (W)"
        Me.tbTriAutoLockMonoTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriAutoLockMono
        '
        Me.tbTriAutoLockMono.AutoSize = False
        Me.tbTriAutoLockMono.BackColor = System.Drawing.Color.Black
        Me.tbTriAutoLockMono.LargeChange = 1
        Me.tbTriAutoLockMono.Location = New System.Drawing.Point(235, 218)
        Me.tbTriAutoLockMono.Maximum = 250
        Me.tbTriAutoLockMono.Name = "tbTriAutoLockMono"
        Me.tbTriAutoLockMono.Size = New System.Drawing.Size(179, 23)
        Me.tbTriAutoLockMono.TabIndex = 169
        Me.tbTriAutoLockMono.TickFrequency = 250
        Me.tbTriAutoLockMono.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'tbTriImmediateSwitchOffMonoVal
        '
        Me.tbTriImmediateSwitchOffMonoVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTriImmediateSwitchOffMonoVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriImmediateSwitchOffMonoVal.ForeColor = System.Drawing.Color.Lime
        Me.tbTriImmediateSwitchOffMonoVal.Location = New System.Drawing.Point(414, 135)
        Me.tbTriImmediateSwitchOffMonoVal.Name = "tbTriImmediateSwitchOffMonoVal"
        Me.tbTriImmediateSwitchOffMonoVal.Size = New System.Drawing.Size(45, 18)
        Me.tbTriImmediateSwitchOffMonoVal.TabIndex = 164
        Me.tbTriImmediateSwitchOffMonoVal.Text = "10"
        Me.tbTriImmediateSwitchOffMonoVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriIsteresisMono
        '
        Me.tbTriIsteresisMono.AutoSize = False
        Me.tbTriIsteresisMono.BackColor = System.Drawing.Color.Black
        Me.tbTriIsteresisMono.LargeChange = 1
        Me.tbTriIsteresisMono.Location = New System.Drawing.Point(235, 179)
        Me.tbTriIsteresisMono.Maximum = 90
        Me.tbTriIsteresisMono.Minimum = 10
        Me.tbTriIsteresisMono.Name = "tbTriIsteresisMono"
        Me.tbTriIsteresisMono.Size = New System.Drawing.Size(179, 23)
        Me.tbTriIsteresisMono.TabIndex = 165
        Me.tbTriIsteresisMono.TickFrequency = 10
        Me.tbTriIsteresisMono.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbTriIsteresisMono.Value = 90
        '
        'tbTriIsteresisMonoTxt
        '
        Me.tbTriIsteresisMonoTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriIsteresisMonoTxt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.tbTriIsteresisMonoTxt.Location = New System.Drawing.Point(234, 156)
        Me.tbTriIsteresisMonoTxt.Name = "tbTriIsteresisMonoTxt"
        Me.tbTriIsteresisMonoTxt.Size = New System.Drawing.Size(219, 20)
        Me.tbTriIsteresisMonoTxt.TabIndex = 166
        Me.tbTriIsteresisMonoTxt.Text = "Isteresi ricollegamento sulla fase (%)"
        Me.tbTriIsteresisMonoTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriAutoLockTriVal
        '
        Me.tbTriAutoLockTriVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTriAutoLockTriVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriAutoLockTriVal.ForeColor = System.Drawing.Color.Lime
        Me.tbTriAutoLockTriVal.Location = New System.Drawing.Point(178, 225)
        Me.tbTriAutoLockTriVal.Name = "tbTriAutoLockTriVal"
        Me.tbTriAutoLockTriVal.Size = New System.Drawing.Size(45, 18)
        Me.tbTriAutoLockTriVal.TabIndex = 139
        Me.tbTriAutoLockTriVal.Text = "0"
        Me.tbTriAutoLockTriVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriAutoLockTriTxt
        '
        Me.tbTriAutoLockTriTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriAutoLockTriTxt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.tbTriAutoLockTriTxt.Location = New System.Drawing.Point(4, 202)
        Me.tbTriAutoLockTriTxt.Name = "tbTriAutoLockTriTxt"
        Me.tbTriAutoLockTriTxt.Size = New System.Drawing.Size(214, 20)
        Me.tbTriAutoLockTriTxt.TabIndex = 140
        Me.tbTriAutoLockTriTxt.Text = "Potenza auto lucchetto trifase (W)"
        Me.tbTriAutoLockTriTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriAutoLockTri
        '
        Me.tbTriAutoLockTri.AutoSize = False
        Me.tbTriAutoLockTri.BackColor = System.Drawing.Color.Black
        Me.tbTriAutoLockTri.LargeChange = 1
        Me.tbTriAutoLockTri.Location = New System.Drawing.Point(3, 218)
        Me.tbTriAutoLockTri.Maximum = 250
        Me.tbTriAutoLockTri.Name = "tbTriAutoLockTri"
        Me.tbTriAutoLockTri.Size = New System.Drawing.Size(179, 23)
        Me.tbTriAutoLockTri.TabIndex = 141
        Me.tbTriAutoLockTri.TickFrequency = 250
        Me.tbTriAutoLockTri.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'tbTriIsteresisTriVal
        '
        Me.tbTriIsteresisTriVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTriIsteresisTriVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriIsteresisTriVal.ForeColor = System.Drawing.Color.Lime
        Me.tbTriIsteresisTriVal.Location = New System.Drawing.Point(178, 187)
        Me.tbTriIsteresisTriVal.Name = "tbTriIsteresisTriVal"
        Me.tbTriIsteresisTriVal.Size = New System.Drawing.Size(45, 18)
        Me.tbTriIsteresisTriVal.TabIndex = 136
        Me.tbTriIsteresisTriVal.Text = "45"
        Me.tbTriIsteresisTriVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriIsteresisTri
        '
        Me.tbTriIsteresisTri.AutoSize = False
        Me.tbTriIsteresisTri.BackColor = System.Drawing.Color.Black
        Me.tbTriIsteresisTri.LargeChange = 1
        Me.tbTriIsteresisTri.Location = New System.Drawing.Point(3, 179)
        Me.tbTriIsteresisTri.Maximum = 90
        Me.tbTriIsteresisTri.Minimum = 10
        Me.tbTriIsteresisTri.Name = "tbTriIsteresisTri"
        Me.tbTriIsteresisTri.Size = New System.Drawing.Size(179, 23)
        Me.tbTriIsteresisTri.TabIndex = 137
        Me.tbTriIsteresisTri.TickFrequency = 10
        Me.tbTriIsteresisTri.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbTriIsteresisTri.Value = 90
        '
        'tbTriIsteresisTriTxt
        '
        Me.tbTriIsteresisTriTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriIsteresisTriTxt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.tbTriIsteresisTriTxt.Location = New System.Drawing.Point(2, 156)
        Me.tbTriIsteresisTriTxt.Name = "tbTriIsteresisTriTxt"
        Me.tbTriIsteresisTriTxt.Size = New System.Drawing.Size(219, 20)
        Me.tbTriIsteresisTriTxt.TabIndex = 138
        Me.tbTriIsteresisTriTxt.Text = "Isteresi ricollegamento (%)"
        Me.tbTriIsteresisTriTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriImmediateSwitchOffTriTxt
        '
        Me.tbTriImmediateSwitchOffTriTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriImmediateSwitchOffTriTxt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.tbTriImmediateSwitchOffTriTxt.Location = New System.Drawing.Point(7, 110)
        Me.tbTriImmediateSwitchOffTriTxt.Name = "tbTriImmediateSwitchOffTriTxt"
        Me.tbTriImmediateSwitchOffTriTxt.Size = New System.Drawing.Size(209, 20)
        Me.tbTriImmediateSwitchOffTriTxt.TabIndex = 135
        Me.tbTriImmediateSwitchOffTriTxt.Text = "Soglia distacco immediato (%)"
        Me.tbTriImmediateSwitchOffTriTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriImmediateSwitchOffTriVal
        '
        Me.tbTriImmediateSwitchOffTriVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTriImmediateSwitchOffTriVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTriImmediateSwitchOffTriVal.ForeColor = System.Drawing.Color.Lime
        Me.tbTriImmediateSwitchOffTriVal.Location = New System.Drawing.Point(178, 133)
        Me.tbTriImmediateSwitchOffTriVal.Name = "tbTriImmediateSwitchOffTriVal"
        Me.tbTriImmediateSwitchOffTriVal.Size = New System.Drawing.Size(45, 18)
        Me.tbTriImmediateSwitchOffTriVal.TabIndex = 134
        Me.tbTriImmediateSwitchOffTriVal.Text = "1.5"
        Me.tbTriImmediateSwitchOffTriVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriImmediateSwitchOffTri
        '
        Me.tbTriImmediateSwitchOffTri.AutoSize = False
        Me.tbTriImmediateSwitchOffTri.BackColor = System.Drawing.Color.Black
        Me.tbTriImmediateSwitchOffTri.LargeChange = 1
        Me.tbTriImmediateSwitchOffTri.Location = New System.Drawing.Point(3, 126)
        Me.tbTriImmediateSwitchOffTri.Maximum = 15
        Me.tbTriImmediateSwitchOffTri.Name = "tbTriImmediateSwitchOffTri"
        Me.tbTriImmediateSwitchOffTri.Size = New System.Drawing.Size(179, 23)
        Me.tbTriImmediateSwitchOffTri.TabIndex = 133
        Me.tbTriImmediateSwitchOffTri.TickFrequency = 5
        Me.tbTriImmediateSwitchOffTri.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbTriImmediateSwitchOffTri.Value = 5
        '
        'lblTriPlantPowerTxt
        '
        Me.lblTriPlantPowerTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTriPlantPowerTxt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblTriPlantPowerTxt.Location = New System.Drawing.Point(2, 64)
        Me.lblTriPlantPowerTxt.Name = "lblTriPlantPowerTxt"
        Me.lblTriPlantPowerTxt.Size = New System.Drawing.Size(219, 20)
        Me.lblTriPlantPowerTxt.TabIndex = 132
        Me.lblTriPlantPowerTxt.Text = "Soglia potenza impianto  (kW)"
        Me.lblTriPlantPowerTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTriPlantPowerVal
        '
        Me.lblTriPlantPowerVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTriPlantPowerVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTriPlantPowerVal.ForeColor = System.Drawing.Color.Lime
        Me.lblTriPlantPowerVal.Location = New System.Drawing.Point(178, 86)
        Me.lblTriPlantPowerVal.Name = "lblTriPlantPowerVal"
        Me.lblTriPlantPowerVal.Size = New System.Drawing.Size(45, 18)
        Me.lblTriPlantPowerVal.TabIndex = 131
        Me.lblTriPlantPowerVal.Text = "1"
        Me.lblTriPlantPowerVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTriPlantPower
        '
        Me.tbTriPlantPower.AutoSize = False
        Me.tbTriPlantPower.BackColor = System.Drawing.Color.Black
        Me.tbTriPlantPower.LargeChange = 1
        Me.tbTriPlantPower.Location = New System.Drawing.Point(3, 83)
        Me.tbTriPlantPower.Maximum = 200
        Me.tbTriPlantPower.Minimum = 2
        Me.tbTriPlantPower.Name = "tbTriPlantPower"
        Me.tbTriPlantPower.Size = New System.Drawing.Size(179, 23)
        Me.tbTriPlantPower.TabIndex = 130
        Me.tbTriPlantPower.TickFrequency = 20
        Me.tbTriPlantPower.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbTriPlantPower.Value = 4
        '
        'grp53ABRTAFC
        '
        Me.grp53ABRTAFC.Controls.Add(Me.lblSpeed3)
        Me.grp53ABRTAFC.Controls.Add(Me.cmbSpeed3)
        Me.grp53ABRTAFC.Controls.Add(Me.lblSpeed2)
        Me.grp53ABRTAFC.Controls.Add(Me.cmbSpeed2)
        Me.grp53ABRTAFC.Controls.Add(Me.lblSpeed1)
        Me.grp53ABRTAFC.Controls.Add(Me.cmbSpeed1)
        Me.grp53ABRTAFC.Controls.Add(Me.lblSpeed)
        Me.grp53ABRTAFC.Controls.Add(Me.cmbSpeed)
        Me.grp53ABRTAFC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53ABRTAFC.ForeColor = System.Drawing.Color.Red
        Me.grp53ABRTAFC.Location = New System.Drawing.Point(543, 3)
        Me.grp53ABRTAFC.Name = "grp53ABRTAFC"
        Me.grp53ABRTAFC.Size = New System.Drawing.Size(624, 250)
        Me.grp53ABRTAFC.TabIndex = 127
        Me.grp53ABRTAFC.TabStop = False
        Me.grp53ABRTAFC.Text = "53ABRTM-AFC"
        Me.grp53ABRTAFC.Visible = False
        '
        'lblSpeed3
        '
        Me.lblSpeed3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed3.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblSpeed3.Location = New System.Drawing.Point(390, 74)
        Me.lblSpeed3.Name = "lblSpeed3"
        Me.lblSpeed3.Size = New System.Drawing.Size(153, 20)
        Me.lblSpeed3.TabIndex = 193
        Me.lblSpeed3.Text = "Analogica Velocità 3"
        Me.lblSpeed3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpeed3
        '
        Me.cmbSpeed3.BackColor = System.Drawing.Color.Black
        Me.cmbSpeed3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpeed3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSpeed3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSpeed3.ForeColor = System.Drawing.Color.Lime
        Me.cmbSpeed3.FormattingEnabled = True
        Me.cmbSpeed3.Location = New System.Drawing.Point(315, 98)
        Me.cmbSpeed3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSpeed3.Name = "cmbSpeed3"
        Me.cmbSpeed3.Size = New System.Drawing.Size(303, 25)
        Me.cmbSpeed3.TabIndex = 192
        '
        'lblSpeed2
        '
        Me.lblSpeed2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed2.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblSpeed2.Location = New System.Drawing.Point(390, 22)
        Me.lblSpeed2.Name = "lblSpeed2"
        Me.lblSpeed2.Size = New System.Drawing.Size(153, 20)
        Me.lblSpeed2.TabIndex = 191
        Me.lblSpeed2.Text = "Analogica Velocità 2"
        Me.lblSpeed2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpeed2
        '
        Me.cmbSpeed2.BackColor = System.Drawing.Color.Black
        Me.cmbSpeed2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpeed2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSpeed2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSpeed2.ForeColor = System.Drawing.Color.Lime
        Me.cmbSpeed2.FormattingEnabled = True
        Me.cmbSpeed2.Location = New System.Drawing.Point(315, 46)
        Me.cmbSpeed2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSpeed2.Name = "cmbSpeed2"
        Me.cmbSpeed2.Size = New System.Drawing.Size(303, 25)
        Me.cmbSpeed2.TabIndex = 190
        '
        'lblSpeed1
        '
        Me.lblSpeed1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed1.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblSpeed1.Location = New System.Drawing.Point(79, 75)
        Me.lblSpeed1.Name = "lblSpeed1"
        Me.lblSpeed1.Size = New System.Drawing.Size(153, 20)
        Me.lblSpeed1.TabIndex = 189
        Me.lblSpeed1.Text = "Analogica Velocità 1"
        Me.lblSpeed1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpeed1
        '
        Me.cmbSpeed1.BackColor = System.Drawing.Color.Black
        Me.cmbSpeed1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpeed1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSpeed1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSpeed1.ForeColor = System.Drawing.Color.Lime
        Me.cmbSpeed1.FormattingEnabled = True
        Me.cmbSpeed1.Location = New System.Drawing.Point(4, 99)
        Me.cmbSpeed1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSpeed1.Name = "cmbSpeed1"
        Me.cmbSpeed1.Size = New System.Drawing.Size(303, 25)
        Me.cmbSpeed1.TabIndex = 188
        '
        'lblSpeed
        '
        Me.lblSpeed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblSpeed.Location = New System.Drawing.Point(78, 22)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.Size = New System.Drawing.Size(153, 20)
        Me.lblSpeed.TabIndex = 187
        Me.lblSpeed.Text = "Velocità gestite"
        Me.lblSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbSpeed
        '
        Me.cmbSpeed.BackColor = System.Drawing.Color.Black
        Me.cmbSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpeed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSpeed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSpeed.ForeColor = System.Drawing.Color.Lime
        Me.cmbSpeed.FormattingEnabled = True
        Me.cmbSpeed.Location = New System.Drawing.Point(3, 46)
        Me.cmbSpeed.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSpeed.Name = "cmbSpeed"
        Me.cmbSpeed.Size = New System.Drawing.Size(303, 25)
        Me.cmbSpeed.TabIndex = 185
        '
        'frmDetails
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1167, 258)
        Me.ControlBox = False
        Me.Controls.Add(Me.grp53ABRTAFC)
        Me.Controls.Add(Me.grp53ABC3S_Trifase)
        Me.Controls.Add(Me.grp53ABC3S)
        Me.Controls.Add(Me.grp44XABTSO)
        Me.Controls.Add(Me.grp442ABT2xx)
        Me.Controls.Add(Me.grp53ECOR16AW)
        Me.Controls.Add(Me.btnProgUID)
        Me.Controls.Add(Me.grp44XABR1S)
        Me.Controls.Add(Me.grp44074w)
        Me.Controls.Add(Me.grpDimmerIot)
        Me.Controls.Add(Me.grp44XABTM03B)
        Me.Controls.Add(Me.grpShutter)
        Me.Controls.Add(Me.grp53Eco11W)
    End Sub

End Class
