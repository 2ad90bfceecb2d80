Partial Class frmDetails
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'grp442TCW
        '
        Me.grp442TCW.Name = "grp442TCW"
        Me.grp442TCW.Size = New System.Drawing.Size(620, 255)
        Me.grp442TCW.TabIndex = 123
        Me.grp442TCW.TabStop = False
        Me.grp442TCW.Text = "Configurazione touch 442TC-W"
        Me.grp442TCW.Visible = False
        '
        'lblErrConfLine2442TCW
        '
        Me.lblErrConfLine2442TCW.BackColor = System.Drawing.Color.Transparent
        Me.lblErrConfLine2442TCW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrConfLine2442TCW.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblErrConfLine2442TCW.Location = New System.Drawing.Point(8, 234)
        Me.lblErrConfLine2442TCW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblErrConfLine2442TCW.Name = "lblErrConfLine2442TCW"
        Me.lblErrConfLine2442TCW.Size = New System.Drawing.Size(609, 16)
        Me.lblErrConfLine2442TCW.TabIndex = 20
        Me.lblErrConfLine2442TCW.Text = "Err:"
        Me.lblErrConfLine2442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblErrConfLine2442TCW.Visible = False
        '
        'lblErrConfLine1442TCW
        '
        Me.lblErrConfLine1442TCW.BackColor = System.Drawing.Color.Transparent
        Me.lblErrConfLine1442TCW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrConfLine1442TCW.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblErrConfLine1442TCW.Location = New System.Drawing.Point(8, 215)
        Me.lblErrConfLine1442TCW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblErrConfLine1442TCW.Name = "lblErrConfLine1442TCW"
        Me.lblErrConfLine1442TCW.Size = New System.Drawing.Size(609, 16)
        Me.lblErrConfLine1442TCW.TabIndex = 19
        Me.lblErrConfLine1442TCW.Text = "Err:"
        Me.lblErrConfLine1442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblErrConfLine1442TCW.Visible = False
        '
        'grpDimmerIot
        '
        Me.grpDimmerIot.Controls.Add(Me.Label15)
        Me.grpDimmerIot.Controls.Add(Me.GroupBox6)
        Me.grpDimmerIot.Controls.Add(Me.GroupBox5)
        Me.grpDimmerIot.Controls.Add(Me.GroupBox4)
        Me.grpDimmerIot.Controls.Add(Me.GroupBox3)
        Me.grpDimmerIot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpDimmerIot.ForeColor = System.Drawing.Color.Red
        Me.grpDimmerIot.Location = New System.Drawing.Point(553, 2)
        Me.grpDimmerIot.Name = "grpDimmerIot"
        Me.grpDimmerIot.Size = New System.Drawing.Size(611, 246)
        Me.grpDimmerIot.TabIndex = 124
        Me.grpDimmerIot.TabStop = False
        Me.grpDimmerIot.Text = "442048ST-W"
        Me.grpDimmerIot.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label15.Location = New System.Drawing.Point(7, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(587, 21)
        Me.Label15.TabIndex = 184
        Me.Label15.Text = "Configurazione Pulsanti "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(399, 112)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(195, 116)
        Me.GroupBox6.TabIndex = 183
        Me.GroupBox6.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblDimmerIotLedLum)
        Me.GroupBox5.Controls.Add(Me.cmbDimmerIotLedLum)
        Me.GroupBox5.Location = New System.Drawing.Point(399, 56)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(195, 50)
        Me.GroupBox5.TabIndex = 182
        Me.GroupBox5.TabStop = False
        '
        'lblDimmerIotLedLum
        '
        Me.lblDimmerIotLedLum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimmerIotLedLum.ForeColor = System.Drawing.Color.White
        Me.lblDimmerIotLedLum.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDimmerIotLedLum.Location = New System.Drawing.Point(5, 18)
        Me.lblDimmerIotLedLum.Name = "lblDimmerIotLedLum"
        Me.lblDimmerIotLedLum.Size = New System.Drawing.Size(83, 21)
        Me.lblDimmerIotLedLum.TabIndex = 167
        Me.lblDimmerIotLedLum.Text = "Luminosità"
        Me.lblDimmerIotLedLum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbDimmerIotLedLum
        '
        Me.cmbDimmerIotLedLum.BackColor = System.Drawing.Color.Black
        Me.cmbDimmerIotLedLum.DisplayMember = "CommandVal"
        Me.cmbDimmerIotLedLum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDimmerIotLedLum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDimmerIotLedLum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDimmerIotLedLum.ForeColor = System.Drawing.Color.White
        Me.cmbDimmerIotLedLum.FormattingEnabled = True
        Me.cmbDimmerIotLedLum.Location = New System.Drawing.Point(88, 17)
        Me.cmbDimmerIotLedLum.Name = "cmbDimmerIotLedLum"
        Me.cmbDimmerIotLedLum.Size = New System.Drawing.Size(98, 26)
        Me.cmbDimmerIotLedLum.TabIndex = 166
        Me.cmbDimmerIotLedLum.ValueMember = "CommandVal"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblDimmerIotControlPosition)
        Me.GroupBox4.Controls.Add(Me.cmbDimmerIotControlPosition)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 56)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(372, 50)
        Me.GroupBox4.TabIndex = 181
        Me.GroupBox4.TabStop = False
        '
        'lblDimmerIotControlPosition
        '
        Me.lblDimmerIotControlPosition.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimmerIotControlPosition.ForeColor = System.Drawing.Color.White
        Me.lblDimmerIotControlPosition.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDimmerIotControlPosition.Location = New System.Drawing.Point(5, 18)
        Me.lblDimmerIotControlPosition.Name = "lblDimmerIotControlPosition"
        Me.lblDimmerIotControlPosition.Size = New System.Drawing.Size(174, 21)
        Me.lblDimmerIotControlPosition.TabIndex = 167
        Me.lblDimmerIotControlPosition.Text = "Posizione comandi Dimmer"
        Me.lblDimmerIotControlPosition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbDimmerIotControlPosition
        '
        Me.cmbDimmerIotControlPosition.BackColor = System.Drawing.Color.Black
        Me.cmbDimmerIotControlPosition.DisplayMember = "CommandVal"
        Me.cmbDimmerIotControlPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDimmerIotControlPosition.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDimmerIotControlPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDimmerIotControlPosition.ForeColor = System.Drawing.Color.White
        Me.cmbDimmerIotControlPosition.FormattingEnabled = True
        Me.cmbDimmerIotControlPosition.Location = New System.Drawing.Point(206, 17)
        Me.cmbDimmerIotControlPosition.Name = "cmbDimmerIotControlPosition"
        Me.cmbDimmerIotControlPosition.Size = New System.Drawing.Size(130, 26)
        Me.cmbDimmerIotControlPosition.TabIndex = 166
        Me.cmbDimmerIotControlPosition.ValueMember = "CommandVal"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblDimmerIotCommand)
        Me.GroupBox3.Controls.Add(Me.cmbDimmerIotKeyDownRoutine)
        Me.GroupBox3.Controls.Add(Me.cmbDimmerIotKeyUpRoutine)
        Me.GroupBox3.Controls.Add(Me.lblDimmerIotKeyUpRoutine)
        Me.GroupBox3.Controls.Add(Me.cmbDimmerIotKeyDown)
        Me.GroupBox3.Controls.Add(Me.lblDimmerIotKeyDown)
        Me.GroupBox3.Controls.Add(Me.cmbDimmerIotKeyUp)
        Me.GroupBox3.Controls.Add(Me.lblDimmerIotKeyUp)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 111)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(372, 117)
        Me.GroupBox3.TabIndex = 124
        Me.GroupBox3.TabStop = False
        '
        'lblDimmerIotCommand
        '
        Me.lblDimmerIotCommand.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimmerIotCommand.ForeColor = System.Drawing.Color.White
        Me.lblDimmerIotCommand.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDimmerIotCommand.Location = New System.Drawing.Point(81, 13)
        Me.lblDimmerIotCommand.Name = "lblDimmerIotCommand"
        Me.lblDimmerIotCommand.Size = New System.Drawing.Size(73, 21)
        Me.lblDimmerIotCommand.TabIndex = 181
        Me.lblDimmerIotCommand.Text = "Comando"
        Me.lblDimmerIotCommand.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbDimmerIotKeyDownRoutine
        '
        Me.cmbDimmerIotKeyDownRoutine.BackColor = System.Drawing.Color.Black
        Me.cmbDimmerIotKeyDownRoutine.DisplayMember = "CommandVal"
        Me.cmbDimmerIotKeyDownRoutine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDimmerIotKeyDownRoutine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDimmerIotKeyDownRoutine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDimmerIotKeyDownRoutine.ForeColor = System.Drawing.Color.White
        Me.cmbDimmerIotKeyDownRoutine.FormattingEnabled = True
        Me.cmbDimmerIotKeyDownRoutine.Location = New System.Drawing.Point(208, 82)
        Me.cmbDimmerIotKeyDownRoutine.Name = "cmbDimmerIotKeyDownRoutine"
        Me.cmbDimmerIotKeyDownRoutine.Size = New System.Drawing.Size(130, 26)
        Me.cmbDimmerIotKeyDownRoutine.TabIndex = 180
        Me.cmbDimmerIotKeyDownRoutine.ValueMember = "CommandVal"
        '
        'cmbDimmerIotKeyUpRoutine
        '
        Me.cmbDimmerIotKeyUpRoutine.BackColor = System.Drawing.Color.Black
        Me.cmbDimmerIotKeyUpRoutine.DisplayMember = "CommandVal"
        Me.cmbDimmerIotKeyUpRoutine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDimmerIotKeyUpRoutine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDimmerIotKeyUpRoutine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDimmerIotKeyUpRoutine.ForeColor = System.Drawing.Color.White
        Me.cmbDimmerIotKeyUpRoutine.FormattingEnabled = True
        Me.cmbDimmerIotKeyUpRoutine.Location = New System.Drawing.Point(208, 44)
        Me.cmbDimmerIotKeyUpRoutine.Name = "cmbDimmerIotKeyUpRoutine"
        Me.cmbDimmerIotKeyUpRoutine.Size = New System.Drawing.Size(130, 26)
        Me.cmbDimmerIotKeyUpRoutine.TabIndex = 179
        Me.cmbDimmerIotKeyUpRoutine.ValueMember = "CommandVal"
        '
        'lblDimmerIotKeyUpRoutine
        '
        Me.lblDimmerIotKeyUpRoutine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimmerIotKeyUpRoutine.ForeColor = System.Drawing.Color.White
        Me.lblDimmerIotKeyUpRoutine.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDimmerIotKeyUpRoutine.Location = New System.Drawing.Point(190, 13)
        Me.lblDimmerIotKeyUpRoutine.Name = "lblDimmerIotKeyUpRoutine"
        Me.lblDimmerIotKeyUpRoutine.Size = New System.Drawing.Size(160, 21)
        Me.lblDimmerIotKeyUpRoutine.TabIndex = 178
        Me.lblDimmerIotKeyUpRoutine.Text = "Indirizzo AveBus / Routine"
        Me.lblDimmerIotKeyUpRoutine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbDimmerIotKeyDown
        '
        Me.cmbDimmerIotKeyDown.BackColor = System.Drawing.Color.Black
        Me.cmbDimmerIotKeyDown.DisplayMember = "CommandVal"
        Me.cmbDimmerIotKeyDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDimmerIotKeyDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDimmerIotKeyDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDimmerIotKeyDown.ForeColor = System.Drawing.Color.White
        Me.cmbDimmerIotKeyDown.FormattingEnabled = True
        Me.cmbDimmerIotKeyDown.Location = New System.Drawing.Point(52, 82)
        Me.cmbDimmerIotKeyDown.Name = "cmbDimmerIotKeyDown"
        Me.cmbDimmerIotKeyDown.Size = New System.Drawing.Size(130, 26)
        Me.cmbDimmerIotKeyDown.TabIndex = 177
        Me.cmbDimmerIotKeyDown.ValueMember = "CommandVal"
        '
        'lblDimmerIotKeyDown
        '
        Me.lblDimmerIotKeyDown.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimmerIotKeyDown.ForeColor = System.Drawing.Color.White
        Me.lblDimmerIotKeyDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDimmerIotKeyDown.Location = New System.Drawing.Point(6, 81)
        Me.lblDimmerIotKeyDown.Name = "lblDimmerIotKeyDown"
        Me.lblDimmerIotKeyDown.Size = New System.Drawing.Size(41, 21)
        Me.lblDimmerIotKeyDown.TabIndex = 176
        Me.lblDimmerIotKeyDown.Text = "GIU"
        Me.lblDimmerIotKeyDown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbDimmerIotKeyUp
        '
        Me.cmbDimmerIotKeyUp.BackColor = System.Drawing.Color.Black
        Me.cmbDimmerIotKeyUp.DisplayMember = "CommandVal"
        Me.cmbDimmerIotKeyUp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDimmerIotKeyUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDimmerIotKeyUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDimmerIotKeyUp.ForeColor = System.Drawing.Color.White
        Me.cmbDimmerIotKeyUp.FormattingEnabled = True
        Me.cmbDimmerIotKeyUp.Location = New System.Drawing.Point(52, 44)
        Me.cmbDimmerIotKeyUp.Name = "cmbDimmerIotKeyUp"
        Me.cmbDimmerIotKeyUp.Size = New System.Drawing.Size(130, 26)
        Me.cmbDimmerIotKeyUp.TabIndex = 175
        Me.cmbDimmerIotKeyUp.ValueMember = "CommandVal"
        '
        'lblDimmerIotKeyUp
        '
        Me.lblDimmerIotKeyUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimmerIotKeyUp.ForeColor = System.Drawing.Color.White
        Me.lblDimmerIotKeyUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDimmerIotKeyUp.Location = New System.Drawing.Point(6, 45)
        Me.lblDimmerIotKeyUp.Name = "lblDimmerIotKeyUp"
        Me.lblDimmerIotKeyUp.Size = New System.Drawing.Size(41, 21)
        Me.lblDimmerIotKeyUp.TabIndex = 174
        Me.lblDimmerIotKeyUp.Text = "SU"
        Me.lblDimmerIotKeyUp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grp44XABR1S
        '
        Me.grp44XABR1S.Controls.Add(Me.grp115V)
        Me.grp44XABR1S.Controls.Add(Me.GroupBox7)
        Me.grp44XABR1S.Controls.Add(Me.GroupBox8)
        Me.grp44XABR1S.Controls.Add(Me.grp230v)
        Me.grp44XABR1S.Controls.Add(Me.GroupBox11)
        Me.grp44XABR1S.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp44XABR1S.ForeColor = System.Drawing.Color.Red
        Me.grp44XABR1S.Location = New System.Drawing.Point(545, 1)
        Me.grp44XABR1S.Name = "grp44XABR1S"
        Me.grp44XABR1S.Size = New System.Drawing.Size(611, 250)
        Me.grp44XABR1S.TabIndex = 121
        Me.grp44XABR1S.TabStop = False
        Me.grp44XABR1S.Text = "44xABR1S"
        Me.grp44XABR1S.Visible = False
        '
        'grp115V
        '
        Me.grp115V.Controls.Add(Me.lblSwitchOffPower115v)
        Me.grp115V.Controls.Add(Me.tbSwitchOffPower115v)
        Me.grp115V.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp115V.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grp115V.Location = New System.Drawing.Point(7, 13)
        Me.grp115V.Name = "grp115V"
        Me.grp115V.Size = New System.Drawing.Size(285, 67)
        Me.grp115V.TabIndex = 32
        Me.grp115V.TabStop = False
        Me.grp115V.Text = "Switch Off power (W)"
        Me.grp115V.Visible = False
        '
        'lblSwitchOffPower115v
        '
        Me.lblSwitchOffPower115v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSwitchOffPower115v.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSwitchOffPower115v.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblSwitchOffPower115v.Location = New System.Drawing.Point(225, 30)
        Me.lblSwitchOffPower115v.Name = "lblSwitchOffPower115v"
        Me.lblSwitchOffPower115v.Size = New System.Drawing.Size(54, 24)
        Me.lblSwitchOffPower115v.TabIndex = 14
        Me.lblSwitchOffPower115v.Text = "0"
        Me.lblSwitchOffPower115v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbSwitchOffPower115v
        '
        Me.tbSwitchOffPower115v.AutoSize = False
        Me.tbSwitchOffPower115v.BackColor = System.Drawing.Color.Black
        Me.tbSwitchOffPower115v.LargeChange = 1
        Me.tbSwitchOffPower115v.Location = New System.Drawing.Point(2, 25)
        Me.tbSwitchOffPower115v.Maximum = 255
        Me.tbSwitchOffPower115v.Name = "tbSwitchOffPower115v"
        Me.tbSwitchOffPower115v.Size = New System.Drawing.Size(219, 29)
        Me.tbSwitchOffPower115v.TabIndex = 15
        Me.tbSwitchOffPower115v.TickFrequency = 100
        Me.tbSwitchOffPower115v.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblRearmTime44xABR1S)
        Me.GroupBox7.Controls.Add(Me.tbRearmTime44xABR1S)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.GroupBox7.Location = New System.Drawing.Point(7, 164)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(285, 67)
        Me.GroupBox7.TabIndex = 31
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Rearm Time (m)"
        '
        'lblRearmTime44xABR1S
        '
        Me.lblRearmTime44xABR1S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRearmTime44xABR1S.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRearmTime44xABR1S.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblRearmTime44xABR1S.Location = New System.Drawing.Point(225, 24)
        Me.lblRearmTime44xABR1S.Name = "lblRearmTime44xABR1S"
        Me.lblRearmTime44xABR1S.Size = New System.Drawing.Size(54, 24)
        Me.lblRearmTime44xABR1S.TabIndex = 26
        Me.lblRearmTime44xABR1S.Text = "0"
        Me.lblRearmTime44xABR1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbRearmTime44xABR1S
        '
        Me.tbRearmTime44xABR1S.AutoSize = False
        Me.tbRearmTime44xABR1S.BackColor = System.Drawing.Color.Black
        Me.tbRearmTime44xABR1S.LargeChange = 1
        Me.tbRearmTime44xABR1S.Location = New System.Drawing.Point(6, 22)
        Me.tbRearmTime44xABR1S.Maximum = 60
        Me.tbRearmTime44xABR1S.Name = "tbRearmTime44xABR1S"
        Me.tbRearmTime44xABR1S.Size = New System.Drawing.Size(219, 29)
        Me.tbRearmTime44xABR1S.TabIndex = 25
        Me.tbRearmTime44xABR1S.TickFrequency = 15
        Me.tbRearmTime44xABR1S.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbRearmTime44xABR1S.Value = 3
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblTolleranceTime44xABR1S)
        Me.GroupBox8.Controls.Add(Me.tbTolleranceTime44xABR1S)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.GroupBox8.Location = New System.Drawing.Point(7, 87)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(285, 67)
        Me.GroupBox8.TabIndex = 30
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Tollerance Time (s)"
        '
        'lblTolleranceTime44xABR1S
        '
        Me.lblTolleranceTime44xABR1S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTolleranceTime44xABR1S.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTolleranceTime44xABR1S.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblTolleranceTime44xABR1S.Location = New System.Drawing.Point(225, 24)
        Me.lblTolleranceTime44xABR1S.Name = "lblTolleranceTime44xABR1S"
        Me.lblTolleranceTime44xABR1S.Size = New System.Drawing.Size(54, 24)
        Me.lblTolleranceTime44xABR1S.TabIndex = 26
        Me.lblTolleranceTime44xABR1S.Text = "0"
        Me.lblTolleranceTime44xABR1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTolleranceTime44xABR1S
        '
        Me.tbTolleranceTime44xABR1S.AutoSize = False
        Me.tbTolleranceTime44xABR1S.BackColor = System.Drawing.Color.Black
        Me.tbTolleranceTime44xABR1S.LargeChange = 1
        Me.tbTolleranceTime44xABR1S.Location = New System.Drawing.Point(6, 22)
        Me.tbTolleranceTime44xABR1S.Maximum = 255
        Me.tbTolleranceTime44xABR1S.Name = "tbTolleranceTime44xABR1S"
        Me.tbTolleranceTime44xABR1S.Size = New System.Drawing.Size(219, 29)
        Me.tbTolleranceTime44xABR1S.TabIndex = 25
        Me.tbTolleranceTime44xABR1S.TickFrequency = 75
        Me.tbTolleranceTime44xABR1S.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbTolleranceTime44xABR1S.Value = 30
        '
        'grp230v
        '
        Me.grp230v.Controls.Add(Me.lblSwitchOffPower230v)
        Me.grp230v.Controls.Add(Me.tbSwitchOffPower230v)
        Me.grp230v.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp230v.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grp230v.Location = New System.Drawing.Point(7, 13)
        Me.grp230v.Name = "grp230v"
        Me.grp230v.Size = New System.Drawing.Size(285, 67)
        Me.grp230v.TabIndex = 29
        Me.grp230v.TabStop = False
        Me.grp230v.Text = "Switch Off power (W)"
        '
        'lblSwitchOffPower230v
        '
        Me.lblSwitchOffPower230v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSwitchOffPower230v.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSwitchOffPower230v.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblSwitchOffPower230v.Location = New System.Drawing.Point(225, 30)
        Me.lblSwitchOffPower230v.Name = "lblSwitchOffPower230v"
        Me.lblSwitchOffPower230v.Size = New System.Drawing.Size(54, 24)
        Me.lblSwitchOffPower230v.TabIndex = 14
        Me.lblSwitchOffPower230v.Text = "0"
        Me.lblSwitchOffPower230v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbSwitchOffPower230v
        '
        Me.tbSwitchOffPower230v.AutoSize = False
        Me.tbSwitchOffPower230v.BackColor = System.Drawing.Color.Black
        Me.tbSwitchOffPower230v.LargeChange = 15
        Me.tbSwitchOffPower230v.Location = New System.Drawing.Point(2, 25)
        Me.tbSwitchOffPower230v.Maximum = 255
        Me.tbSwitchOffPower230v.Name = "tbSwitchOffPower230v"
        Me.tbSwitchOffPower230v.Size = New System.Drawing.Size(219, 29)
        Me.tbSwitchOffPower230v.SmallChange = 15
        Me.tbSwitchOffPower230v.TabIndex = 15
        Me.tbSwitchOffPower230v.TickFrequency = 100
        Me.tbSwitchOffPower230v.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.rb44Xabr1BrightOff)
        Me.GroupBox11.Controls.Add(Me.rb44Xabr1BrightMax)
        Me.GroupBox11.Controls.Add(Me.rb44Xabr1BrightMed)
        Me.GroupBox11.Controls.Add(Me.rb44Xabr1BrightMin)
        Me.GroupBox11.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.GroupBox11.Location = New System.Drawing.Point(298, 24)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(176, 124)
        Me.GroupBox11.TabIndex = 28
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Luminosità LED"
        '
        'rb44Xabr1BrightOff
        '
        Me.rb44Xabr1BrightOff.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rb44Xabr1BrightOff.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rb44Xabr1BrightOff.Location = New System.Drawing.Point(12, 20)
        Me.rb44Xabr1BrightOff.Name = "rb44Xabr1BrightOff"
        Me.rb44Xabr1BrightOff.Size = New System.Drawing.Size(153, 19)
        Me.rb44Xabr1BrightOff.TabIndex = 4
        Me.rb44Xabr1BrightOff.Text = "OFF"
        Me.rb44Xabr1BrightOff.UseVisualStyleBackColor = True
        '
        'rb44Xabr1BrightMax
        '
        Me.rb44Xabr1BrightMax.Checked = True
        Me.rb44Xabr1BrightMax.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rb44Xabr1BrightMax.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rb44Xabr1BrightMax.Location = New System.Drawing.Point(12, 92)
        Me.rb44Xabr1BrightMax.Name = "rb44Xabr1BrightMax"
        Me.rb44Xabr1BrightMax.Size = New System.Drawing.Size(153, 19)
        Me.rb44Xabr1BrightMax.TabIndex = 3
        Me.rb44Xabr1BrightMax.TabStop = True
        Me.rb44Xabr1BrightMax.Text = "Massima (Standard)"
        Me.rb44Xabr1BrightMax.UseVisualStyleBackColor = True
        '
        'rb44Xabr1BrightMed
        '
        Me.rb44Xabr1BrightMed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rb44Xabr1BrightMed.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rb44Xabr1BrightMed.Location = New System.Drawing.Point(12, 68)
        Me.rb44Xabr1BrightMed.Name = "rb44Xabr1BrightMed"
        Me.rb44Xabr1BrightMed.Size = New System.Drawing.Size(153, 19)
        Me.rb44Xabr1BrightMed.TabIndex = 1
        Me.rb44Xabr1BrightMed.Text = "Intermedia"
        Me.rb44Xabr1BrightMed.UseVisualStyleBackColor = True
        '
        'rb44Xabr1BrightMin
        '
        Me.rb44Xabr1BrightMin.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rb44Xabr1BrightMin.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rb44Xabr1BrightMin.Location = New System.Drawing.Point(12, 44)
        Me.rb44Xabr1BrightMin.Name = "rb44Xabr1BrightMin"
        Me.rb44Xabr1BrightMin.Size = New System.Drawing.Size(153, 19)
        Me.rb44Xabr1BrightMin.TabIndex = 0
        Me.rb44Xabr1BrightMin.Text = "Minima"
        Me.rb44Xabr1BrightMin.UseVisualStyleBackColor = True
        '
        'grp53ABC3S
        '
        Me.grp53ABC3S.Controls.Add(Me.grpSingleLoadParams)
        Me.grp53ABC3S.Controls.Add(Me.lblEcoOverload)
        Me.grp53ABC3S.Controls.Add(Me.cmbEcoOverload)
        Me.grp53ABC3S.Controls.Add(Me.lblEcoTaPosition)
        Me.grp53ABC3S.Controls.Add(Me.cmbEcoTaPosition)
        Me.grp53ABC3S.Controls.Add(Me.lblAddressRemoteMisurator)
        Me.grp53ABC3S.Controls.Add(Me.lblEcoFreq)
        Me.grp53ABC3S.Controls.Add(Me.cmbAddressRemoteMisurator)
        Me.grp53ABC3S.Controls.Add(Me.lblEcoVoltage)
        Me.grp53ABC3S.Controls.Add(Me.cmbEcoFreq)
        Me.grp53ABC3S.Controls.Add(Me.cmbEcoVoltage)
        Me.grp53ABC3S.Controls.Add(Me.lblEcoAvebusautoLockVal)
        Me.grp53ABC3S.Controls.Add(Me.lblEcoAvebusautoLock)
        Me.grp53ABC3S.Controls.Add(Me.tbEcoAvebusautoLock)
        Me.grp53ABC3S.Controls.Add(Me.Label17)
        Me.grp53ABC3S.Controls.Add(Me.TrackBar3)
        Me.grp53ABC3S.Controls.Add(Me.lblIsteresiRic)
        Me.grp53ABC3S.Controls.Add(Me.lbtEcoAvebusImmediateOpen)
        Me.grp53ABC3S.Controls.Add(Me.lblEcoAvebusImmediateOpenVal)
        Me.grp53ABC3S.Controls.Add(Me.tbEcoAvebusImmediateOpen)
        Me.grp53ABC3S.Controls.Add(Me.lbEcoAvebusNetPower)
        Me.grp53ABC3S.Controls.Add(Me.lblEcoAvebusNetPowerVal)
        Me.grp53ABC3S.Controls.Add(Me.tbEcoAvebusNetPower)
        Me.grp53ABC3S.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53ABC3S.ForeColor = System.Drawing.Color.Red
        Me.grp53ABC3S.Location = New System.Drawing.Point(542, 0)
        Me.grp53ABC3S.Name = "grp53ABC3S"
        Me.grp53ABC3S.Size = New System.Drawing.Size(624, 250)
        Me.grp53ABC3S.TabIndex = 125
        Me.grp53ABC3S.TabStop = False
        Me.grp53ABC3S.Text = "53ABC3S"
        Me.grp53ABC3S.Visible = False
        '
        'grpSingleLoadParams
        '
        Me.grpSingleLoadParams.Controls.Add(Me.lblEcoReloadTimeVal)
        Me.grpSingleLoadParams.Controls.Add(Me.lblEcoReloadTime)
        Me.grpSingleLoadParams.Controls.Add(Me.tbEcoReloadTime)
        Me.grpSingleLoadParams.Controls.Add(Me.lblEcotTolleranceTimeVal)
        Me.grpSingleLoadParams.Controls.Add(Me.tbEcoTolleranceTime)
        Me.grpSingleLoadParams.Controls.Add(Me.lblEcoTolleranceTime)
        Me.grpSingleLoadParams.Controls.Add(Me.lblEcoSwitchOffPower)
        Me.grpSingleLoadParams.Controls.Add(Me.lblEcoSwitchOffPowerVal)
        Me.grpSingleLoadParams.Controls.Add(Me.tbEcoSwitchOffPower)
        Me.grpSingleLoadParams.ForeColor = System.Drawing.Color.White
        Me.grpSingleLoadParams.Location = New System.Drawing.Point(319, 110)
        Me.grpSingleLoadParams.Name = "grpSingleLoadParams"
        Me.grpSingleLoadParams.Size = New System.Drawing.Size(294, 134)
        Me.grpSingleLoadParams.TabIndex = 162
        Me.grpSingleLoadParams.TabStop = False
        Me.grpSingleLoadParams.Text = "Parametri singolo carico CH1"
        Me.grpSingleLoadParams.Visible = False
        '
        'lblEcoReloadTimeVal
        '
        Me.lblEcoReloadTimeVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEcoReloadTimeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoReloadTimeVal.ForeColor = System.Drawing.Color.Lime
        Me.lblEcoReloadTimeVal.Location = New System.Drawing.Point(216, 111)
        Me.lblEcoReloadTimeVal.Name = "lblEcoReloadTimeVal"
        Me.lblEcoReloadTimeVal.Size = New System.Drawing.Size(45, 18)
        Me.lblEcoReloadTimeVal.TabIndex = 164
        Me.lblEcoReloadTimeVal.Text = "45"
        Me.lblEcoReloadTimeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEcoReloadTimeVal.Visible = False
        '
        'lblEcoReloadTime
        '
        Me.lblEcoReloadTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoReloadTime.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblEcoReloadTime.Location = New System.Drawing.Point(56, 91)
        Me.lblEcoReloadTime.Name = "lblEcoReloadTime"
        Me.lblEcoReloadTime.Size = New System.Drawing.Size(189, 20)
        Me.lblEcoReloadTime.TabIndex = 165
        Me.lblEcoReloadTime.Text = "Tempo di autoriarmo (min)"
        Me.lblEcoReloadTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEcoReloadTime.Visible = False
        '
        'tbEcoReloadTime
        '
        Me.tbEcoReloadTime.AutoSize = False
        Me.tbEcoReloadTime.BackColor = System.Drawing.Color.Black
        Me.tbEcoReloadTime.LargeChange = 1
        Me.tbEcoReloadTime.Location = New System.Drawing.Point(37, 105)
        Me.tbEcoReloadTime.Maximum = 60
        Me.tbEcoReloadTime.Name = "tbEcoReloadTime"
        Me.tbEcoReloadTime.Size = New System.Drawing.Size(179, 23)
        Me.tbEcoReloadTime.TabIndex = 166
        Me.tbEcoReloadTime.TickFrequency = 10
        Me.tbEcoReloadTime.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbEcoReloadTime.Value = 3
        Me.tbEcoReloadTime.Visible = False
        '
        'lblEcotTolleranceTimeVal
        '
        Me.lblEcotTolleranceTimeVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEcotTolleranceTimeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcotTolleranceTimeVal.ForeColor = System.Drawing.Color.Lime
        Me.lblEcotTolleranceTimeVal.Location = New System.Drawing.Point(216, 73)
        Me.lblEcotTolleranceTimeVal.Name = "lblEcotTolleranceTimeVal"
        Me.lblEcotTolleranceTimeVal.Size = New System.Drawing.Size(45, 18)
        Me.lblEcotTolleranceTimeVal.TabIndex = 161
        Me.lblEcotTolleranceTimeVal.Text = "45"
        Me.lblEcotTolleranceTimeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEcotTolleranceTimeVal.Visible = False
        '
        'tbEcoTolleranceTime
        '
        Me.tbEcoTolleranceTime.AutoSize = False
        Me.tbEcoTolleranceTime.BackColor = System.Drawing.Color.Black
        Me.tbEcoTolleranceTime.LargeChange = 1
        Me.tbEcoTolleranceTime.Location = New System.Drawing.Point(34, 71)
        Me.tbEcoTolleranceTime.Maximum = 255
        Me.tbEcoTolleranceTime.Name = "tbEcoTolleranceTime"
        Me.tbEcoTolleranceTime.Size = New System.Drawing.Size(179, 23)
        Me.tbEcoTolleranceTime.TabIndex = 162
        Me.tbEcoTolleranceTime.TickFrequency = 25
        Me.tbEcoTolleranceTime.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbEcoTolleranceTime.Value = 30
        Me.tbEcoTolleranceTime.Visible = False
        '
        'lblEcoTolleranceTime
        '
        Me.lblEcoTolleranceTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoTolleranceTime.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblEcoTolleranceTime.Location = New System.Drawing.Point(56, 53)
        Me.lblEcoTolleranceTime.Name = "lblEcoTolleranceTime"
        Me.lblEcoTolleranceTime.Size = New System.Drawing.Size(189, 20)
        Me.lblEcoTolleranceTime.TabIndex = 163
        Me.lblEcoTolleranceTime.Text = "Tempo di tolleranza (s)"
        Me.lblEcoTolleranceTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEcoTolleranceTime.Visible = False
        '
        'lblEcoSwitchOffPower
        '
        Me.lblEcoSwitchOffPower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoSwitchOffPower.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblEcoSwitchOffPower.Location = New System.Drawing.Point(56, 14)
        Me.lblEcoSwitchOffPower.Name = "lblEcoSwitchOffPower"
        Me.lblEcoSwitchOffPower.Size = New System.Drawing.Size(189, 20)
        Me.lblEcoSwitchOffPower.TabIndex = 160
        Me.lblEcoSwitchOffPower.Text = "Soglia di autodistacco (W)"
        Me.lblEcoSwitchOffPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEcoSwitchOffPower.Visible = False
        '
        'lblEcoSwitchOffPowerVal
        '
        Me.lblEcoSwitchOffPowerVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEcoSwitchOffPowerVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoSwitchOffPowerVal.ForeColor = System.Drawing.Color.Lime
        Me.lblEcoSwitchOffPowerVal.Location = New System.Drawing.Point(216, 38)
        Me.lblEcoSwitchOffPowerVal.Name = "lblEcoSwitchOffPowerVal"
        Me.lblEcoSwitchOffPowerVal.Size = New System.Drawing.Size(45, 18)
        Me.lblEcoSwitchOffPowerVal.TabIndex = 159
        Me.lblEcoSwitchOffPowerVal.Text = "1.5"
        Me.lblEcoSwitchOffPowerVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEcoSwitchOffPowerVal.Visible = False
        '
        'tbEcoSwitchOffPower
        '
        Me.tbEcoSwitchOffPower.AutoSize = False
        Me.tbEcoSwitchOffPower.BackColor = System.Drawing.Color.Black
        Me.tbEcoSwitchOffPower.LargeChange = 1
        Me.tbEcoSwitchOffPower.Location = New System.Drawing.Point(34, 29)
        Me.tbEcoSwitchOffPower.Maximum = 255
        Me.tbEcoSwitchOffPower.Name = "tbEcoSwitchOffPower"
        Me.tbEcoSwitchOffPower.Size = New System.Drawing.Size(179, 23)
        Me.tbEcoSwitchOffPower.TabIndex = 158
        Me.tbEcoSwitchOffPower.TickFrequency = 50
        Me.tbEcoSwitchOffPower.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbEcoSwitchOffPower.Value = 15
        Me.tbEcoSwitchOffPower.Visible = False
        '
        'lblEcoOverload
        '
        Me.lblEcoOverload.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoOverload.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblEcoOverload.Location = New System.Drawing.Point(179, 18)
        Me.lblEcoOverload.Name = "lblEcoOverload"
        Me.lblEcoOverload.Size = New System.Drawing.Size(138, 20)
        Me.lblEcoOverload.TabIndex = 160
        Me.lblEcoOverload.Text = "Tempo sovvraccarico"
        Me.lblEcoOverload.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbEcoOverload
        '
        Me.cmbEcoOverload.BackColor = System.Drawing.Color.Black
        Me.cmbEcoOverload.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEcoOverload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbEcoOverload.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEcoOverload.ForeColor = System.Drawing.Color.Lime
        Me.cmbEcoOverload.FormattingEnabled = True
        Me.cmbEcoOverload.Location = New System.Drawing.Point(205, 38)
        Me.cmbEcoOverload.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbEcoOverload.Name = "cmbEcoOverload"
        Me.cmbEcoOverload.Size = New System.Drawing.Size(86, 25)
        Me.cmbEcoOverload.TabIndex = 161
        '
        'lblEcoTaPosition
        '
        Me.lblEcoTaPosition.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoTaPosition.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblEcoTaPosition.Location = New System.Drawing.Point(331, 18)
        Me.lblEcoTaPosition.Name = "lblEcoTaPosition"
        Me.lblEcoTaPosition.Size = New System.Drawing.Size(263, 20)
        Me.lblEcoTaPosition.TabIndex = 158
        Me.lblEcoTaPosition.Text = "Posizione TA rete"
        Me.lblEcoTaPosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbEcoTaPosition
        '
        Me.cmbEcoTaPosition.BackColor = System.Drawing.Color.Black
        Me.cmbEcoTaPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEcoTaPosition.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbEcoTaPosition.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEcoTaPosition.ForeColor = System.Drawing.Color.Lime
        Me.cmbEcoTaPosition.FormattingEnabled = True
        Me.cmbEcoTaPosition.Location = New System.Drawing.Point(327, 38)
        Me.cmbEcoTaPosition.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbEcoTaPosition.Name = "cmbEcoTaPosition"
        Me.cmbEcoTaPosition.Size = New System.Drawing.Size(267, 25)
        Me.cmbEcoTaPosition.TabIndex = 159
        '
        'lblAddressRemoteMisurator
        '
        Me.lblAddressRemoteMisurator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressRemoteMisurator.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblAddressRemoteMisurator.Location = New System.Drawing.Point(347, 66)
        Me.lblAddressRemoteMisurator.Name = "lblAddressRemoteMisurator"
        Me.lblAddressRemoteMisurator.Size = New System.Drawing.Size(231, 20)
        Me.lblAddressRemoteMisurator.TabIndex = 148
        Me.lblAddressRemoteMisurator.Text = "Indirizzo misuratore remoto"
        Me.lblAddressRemoteMisurator.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEcoFreq
        '
        Me.lblEcoFreq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoFreq.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblEcoFreq.Location = New System.Drawing.Point(107, 18)
        Me.lblEcoFreq.Name = "lblEcoFreq"
        Me.lblEcoFreq.Size = New System.Drawing.Size(70, 20)
        Me.lblEcoFreq.TabIndex = 147
        Me.lblEcoFreq.Text = "Frequenza"
        Me.lblEcoFreq.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbAddressRemoteMisurator
        '
        Me.cmbAddressRemoteMisurator.BackColor = System.Drawing.Color.Black
        Me.cmbAddressRemoteMisurator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAddressRemoteMisurator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAddressRemoteMisurator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAddressRemoteMisurator.ForeColor = System.Drawing.Color.Lime
        Me.cmbAddressRemoteMisurator.FormattingEnabled = True
        Me.cmbAddressRemoteMisurator.Location = New System.Drawing.Point(328, 86)
        Me.cmbAddressRemoteMisurator.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbAddressRemoteMisurator.Name = "cmbAddressRemoteMisurator"
        Me.cmbAddressRemoteMisurator.Size = New System.Drawing.Size(267, 25)
        Me.cmbAddressRemoteMisurator.TabIndex = 146
        '
        'lblEcoVoltage
        '
        Me.lblEcoVoltage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoVoltage.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblEcoVoltage.Location = New System.Drawing.Point(20, 18)
        Me.lblEcoVoltage.Name = "lblEcoVoltage"
        Me.lblEcoVoltage.Size = New System.Drawing.Size(61, 20)
        Me.lblEcoVoltage.TabIndex = 145
        Me.lblEcoVoltage.Text = "Tensione"
        Me.lblEcoVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbEcoFreq
        '
        Me.cmbEcoFreq.BackColor = System.Drawing.Color.Black
        Me.cmbEcoFreq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEcoFreq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbEcoFreq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEcoFreq.ForeColor = System.Drawing.Color.Lime
        Me.cmbEcoFreq.FormattingEnabled = True
        Me.cmbEcoFreq.Location = New System.Drawing.Point(110, 38)
        Me.cmbEcoFreq.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbEcoFreq.Name = "cmbEcoFreq"
        Me.cmbEcoFreq.Size = New System.Drawing.Size(66, 25)
        Me.cmbEcoFreq.TabIndex = 143
        '
        'cmbEcoVoltage
        '
        Me.cmbEcoVoltage.BackColor = System.Drawing.Color.Black
        Me.cmbEcoVoltage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEcoVoltage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbEcoVoltage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEcoVoltage.ForeColor = System.Drawing.Color.Lime
        Me.cmbEcoVoltage.FormattingEnabled = True
        Me.cmbEcoVoltage.Location = New System.Drawing.Point(19, 38)
        Me.cmbEcoVoltage.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbEcoVoltage.Name = "cmbEcoVoltage"
        Me.cmbEcoVoltage.Size = New System.Drawing.Size(66, 25)
        Me.cmbEcoVoltage.TabIndex = 142
        '
        'lblEcoAvebusautoLockVal
        '
        Me.lblEcoAvebusautoLockVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEcoAvebusautoLockVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoAvebusautoLockVal.ForeColor = System.Drawing.Color.Lime
        Me.lblEcoAvebusautoLockVal.Location = New System.Drawing.Point(213, 226)
        Me.lblEcoAvebusautoLockVal.Name = "lblEcoAvebusautoLockVal"
        Me.lblEcoAvebusautoLockVal.Size = New System.Drawing.Size(45, 18)
        Me.lblEcoAvebusautoLockVal.TabIndex = 139
        Me.lblEcoAvebusautoLockVal.Text = "0"
        Me.lblEcoAvebusautoLockVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEcoAvebusautoLock
        '
        Me.lblEcoAvebusautoLock.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcoAvebusautoLock.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblEcoAvebusautoLock.Location = New System.Drawing.Point(46, 201)
        Me.lblEcoAvebusautoLock.Name = "lblEcoAvebusautoLock"
        Me.lblEcoAvebusautoLock.Size = New System.Drawing.Size(204, 20)
        Me.lblEcoAvebusautoLock.TabIndex = 140
        Me.lblEcoAvebusautoLock.Text = "Soglia di potenza auto lucchetto (W)"
        Me.lblEcoAvebusautoLock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbEcoAvebusautoLock
        '
        Me.tbEcoAvebusautoLock.AutoSize = False
        Me.tbEcoAvebusautoLock.BackColor = System.Drawing.Color.Black
        Me.tbEcoAvebusautoLock.LargeChange = 1
        Me.tbEcoAvebusautoLock.Location = New System.Drawing.Point(40, 220)
        Me.tbEcoAvebusautoLock.Maximum = 250
        Me.tbEcoAvebusautoLock.Name = "tbEcoAvebusautoLock"
        Me.tbEcoAvebusautoLock.Size = New System.Drawing.Size(179, 23)
        Me.tbEcoAvebusautoLock.TabIndex = 141
        Me.tbEcoAvebusautoLock.TickFrequency = 250
        Me.tbEcoAvebusautoLock.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Lime
        Me.Label17.Location = New System.Drawing.Point(213, 176)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 18)
        Me.Label17.TabIndex = 136
        Me.Label17.Text = "45"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.BackColor = System.Drawing.Color.Black
        Me.TrackBar3.LargeChange = 1
        Me.TrackBar3.Location = New System.Drawing.Point(37, 170)
        Me.TrackBar3.Maximum = 90
        Me.TrackBar3.Minimum = 10
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(179, 23)
        Me.TrackBar3.TabIndex = 137
        Me.TrackBar3.TickFrequency = 10
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar3.Value = 90
        '
        'lblIsteresiRic
        '
        Me.lblIsteresiRic.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsteresiRic.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblIsteresiRic.Location = New System.Drawing.Point(46, 153)
        Me.lblIsteresiRic.Name = "lblIsteresiRic"
        Me.lblIsteresiRic.Size = New System.Drawing.Size(182, 20)
        Me.lblIsteresiRic.TabIndex = 138
        Me.lblIsteresiRic.Text = "Isteresi ricollegamento (%)"
        Me.lblIsteresiRic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbtEcoAvebusImmediateOpen
        '
        Me.lbtEcoAvebusImmediateOpen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbtEcoAvebusImmediateOpen.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lbtEcoAvebusImmediateOpen.Location = New System.Drawing.Point(46, 108)
        Me.lbtEcoAvebusImmediateOpen.Name = "lbtEcoAvebusImmediateOpen"
    End Sub

End Class
