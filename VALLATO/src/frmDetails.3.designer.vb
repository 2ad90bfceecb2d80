Partial Class frmDetails
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        'rbSensMed
        '
        Me.rbSensMed.Location = New System.Drawing.Point(106, 172)
        Me.rbSensMed.Name = "rbSensMed"
        Me.rbSensMed.Size = New System.Drawing.Size(62, 23)
        Me.rbSensMed.TabIndex = 26
        Me.rbSensMed.TabStop = True
        Me.rbSensMed.Text = "Med"
        Me.rbSensMed.UseVisualStyleBackColor = True
        '
        'rbSensMin
        '
        Me.rbSensMin.AutoSize = True
        Me.rbSensMin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSensMin.ForeColor = System.Drawing.Color.DarkCyan
        Me.rbSensMin.Location = New System.Drawing.Point(19, 172)
        Me.rbSensMin.Name = "rbSensMin"
        Me.rbSensMin.Size = New System.Drawing.Size(57, 23)
        Me.rbSensMin.TabIndex = 25
        Me.rbSensMin.TabStop = True
        Me.rbSensMin.Text = "Min"
        Me.rbSensMin.UseVisualStyleBackColor = True
        '
        'lblConf5
        '
        Me.lblConf5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConf5.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblConf5.Location = New System.Drawing.Point(6, 151)
        Me.lblConf5.Name = "lblConf5"
        Me.lblConf5.Size = New System.Drawing.Size(244, 19)
        Me.lblConf5.TabIndex = 24
        Me.lblConf5.Text = "Utilizza LED blu frontali"
        Me.lblConf5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMatrix1
        '
        Me.lblMatrix1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrix1.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblMatrix1.Location = New System.Drawing.Point(44, 17)
        Me.lblMatrix1.Name = "lblMatrix1"
        Me.lblMatrix1.Size = New System.Drawing.Size(69, 16)
        Me.lblMatrix1.TabIndex = 6
        Me.lblMatrix1.Text = "Colonne"
        Me.lblMatrix1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMatrix2
        '
        Me.lblMatrix2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatrix2.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblMatrix2.Location = New System.Drawing.Point(145, 17)
        Me.lblMatrix2.Name = "lblMatrix2"
        Me.lblMatrix2.Size = New System.Drawing.Size(73, 16)
        Me.lblMatrix2.TabIndex = 0
        Me.lblMatrix2.Text = "Comandi"
        Me.lblMatrix2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblColumns
        '
        Me.lblColumns.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColumns.ForeColor = System.Drawing.Color.Yellow
        Me.lblColumns.Location = New System.Drawing.Point(12, 11)
        Me.lblColumns.Name = "lblColumns"
        Me.lblColumns.Size = New System.Drawing.Size(28, 28)
        Me.lblColumns.TabIndex = 23
        Me.lblColumns.Text = "0"
        Me.lblColumns.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChannels
        '
        Me.lblChannels.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannels.ForeColor = System.Drawing.Color.Yellow
        Me.lblChannels.Location = New System.Drawing.Point(222, 11)
        Me.lblChannels.Name = "lblChannels"
        Me.lblChannels.Size = New System.Drawing.Size(28, 28)
        Me.lblChannels.TabIndex = 22
        Me.lblChannels.Text = "0"
        Me.lblChannels.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblConf4
        '
        Me.lblConf4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConf4.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblConf4.Location = New System.Drawing.Point(9, 123)
        Me.lblConf4.Name = "lblConf4"
        Me.lblConf4.Size = New System.Drawing.Size(215, 16)
        Me.lblConf4.TabIndex = 4
        Me.lblConf4.Text = "Utilizza LED blu frontali"
        Me.lblConf4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblConf3
        '
        Me.lblConf3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConf3.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblConf3.Location = New System.Drawing.Point(9, 99)
        Me.lblConf3.Name = "lblConf3"
        Me.lblConf3.Size = New System.Drawing.Size(215, 16)
        Me.lblConf3.TabIndex = 3
        Me.lblConf3.Text = "Utilizza sensibilità massima"
        Me.lblConf3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblConf2
        '
        Me.lblConf2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConf2.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblConf2.Location = New System.Drawing.Point(9, 75)
        Me.lblConf2.Name = "lblConf2"
        Me.lblConf2.Size = New System.Drawing.Size(215, 16)
        Me.lblConf2.TabIndex = 2
        Me.lblConf2.Text = "Includi funzione pulizia placca"
        Me.lblConf2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblConf1
        '
        Me.lblConf1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConf1.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblConf1.Location = New System.Drawing.Point(9, 51)
        Me.lblConf1.Name = "lblConf1"
        Me.lblConf1.Size = New System.Drawing.Size(215, 16)
        Me.lblConf1.TabIndex = 1
        Me.lblConf1.Text = "Usa feedback acustico"
        Me.lblConf1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpABECO
        '
        Me.grpABECO.Controls.Add(Me.grpPwrAttuatori)
        Me.grpABECO.Controls.Add(Me.grpAddAttuatori)
        Me.grpABECO.ForeColor = System.Drawing.Color.Red
        Me.grpABECO.Location = New System.Drawing.Point(547, 2)
        Me.grpABECO.Name = "grpABECO"
        Me.grpABECO.Size = New System.Drawing.Size(620, 236)
        Me.grpABECO.TabIndex = 20
        Me.grpABECO.TabStop = False
        Me.grpABECO.Text = "53AB-ECO"
        Me.grpABECO.Visible = False
        '
        'grpPwrAttuatori
        '
        Me.grpPwrAttuatori.Controls.Add(Me.Label63)
        Me.grpPwrAttuatori.Controls.Add(Me.Label64)
        Me.grpPwrAttuatori.Controls.Add(Me.Label65)
        Me.grpPwrAttuatori.Controls.Add(Me.Label66)
        Me.grpPwrAttuatori.Controls.Add(Me.Label67)
        Me.grpPwrAttuatori.Controls.Add(Me.Label68)
        Me.grpPwrAttuatori.Controls.Add(Me.numPot6)
        Me.grpPwrAttuatori.Controls.Add(Me.numPot5)
        Me.grpPwrAttuatori.Controls.Add(Me.numPot4)
        Me.grpPwrAttuatori.Controls.Add(Me.numPot3)
        Me.grpPwrAttuatori.Controls.Add(Me.numPot2)
        Me.grpPwrAttuatori.Controls.Add(Me.numPot1)
        Me.grpPwrAttuatori.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPwrAttuatori.ForeColor = System.Drawing.Color.Red
        Me.grpPwrAttuatori.Location = New System.Drawing.Point(68, 134)
        Me.grpPwrAttuatori.Margin = New System.Windows.Forms.Padding(4)
        Me.grpPwrAttuatori.Name = "grpPwrAttuatori"
        Me.grpPwrAttuatori.Padding = New System.Windows.Forms.Padding(4)
        Me.grpPwrAttuatori.Size = New System.Drawing.Size(484, 83)
        Me.grpPwrAttuatori.TabIndex = 21
        Me.grpPwrAttuatori.TabStop = False
        Me.grpPwrAttuatori.Text = "Potenza attuatori"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.ForeColor = System.Drawing.Color.Red
        Me.Label63.Location = New System.Drawing.Point(404, 21)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(67, 20)
        Me.Label63.TabIndex = 37
        Me.Label63.Text = "6"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ForeColor = System.Drawing.Color.Red
        Me.Label64.Location = New System.Drawing.Point(326, 21)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(67, 20)
        Me.Label64.TabIndex = 36
        Me.Label64.Text = "5"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.ForeColor = System.Drawing.Color.Red
        Me.Label65.Location = New System.Drawing.Point(248, 21)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(67, 20)
        Me.Label65.TabIndex = 35
        Me.Label65.Text = "4"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.ForeColor = System.Drawing.Color.Red
        Me.Label66.Location = New System.Drawing.Point(170, 21)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(67, 20)
        Me.Label66.TabIndex = 34
        Me.Label66.Text = "3"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.ForeColor = System.Drawing.Color.Red
        Me.Label67.Location = New System.Drawing.Point(92, 21)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(67, 20)
        Me.Label67.TabIndex = 33
        Me.Label67.Text = "2"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.ForeColor = System.Drawing.Color.Red
        Me.Label68.Location = New System.Drawing.Point(14, 21)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(67, 20)
        Me.Label68.TabIndex = 32
        Me.Label68.Text = "1"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'numPot6
        '
        Me.numPot6.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numPot6.DecimalPlaces = 1
        Me.numPot6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPot6.ForeColor = System.Drawing.Color.OrangeRed
        Me.numPot6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot6.Location = New System.Drawing.Point(404, 41)
        Me.numPot6.Margin = New System.Windows.Forms.Padding(4)
        Me.numPot6.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.numPot6.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot6.Name = "numPot6"
        Me.numPot6.Size = New System.Drawing.Size(67, 27)
        Me.numPot6.TabIndex = 23
        Me.numPot6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numPot6.Value = New Decimal(New Integer() {20, 0, 0, 65536})
        '
        'numPot5
        '
        Me.numPot5.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numPot5.DecimalPlaces = 1
        Me.numPot5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPot5.ForeColor = System.Drawing.Color.OrangeRed
        Me.numPot5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot5.Location = New System.Drawing.Point(326, 41)
        Me.numPot5.Margin = New System.Windows.Forms.Padding(4)
        Me.numPot5.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.numPot5.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot5.Name = "numPot5"
        Me.numPot5.Size = New System.Drawing.Size(67, 27)
        Me.numPot5.TabIndex = 22
        Me.numPot5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numPot5.Value = New Decimal(New Integer() {20, 0, 0, 65536})
        '
        'numPot4
        '
        Me.numPot4.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numPot4.DecimalPlaces = 1
        Me.numPot4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPot4.ForeColor = System.Drawing.Color.OrangeRed
        Me.numPot4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot4.Location = New System.Drawing.Point(248, 41)
        Me.numPot4.Margin = New System.Windows.Forms.Padding(4)
        Me.numPot4.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.numPot4.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot4.Name = "numPot4"
        Me.numPot4.Size = New System.Drawing.Size(67, 27)
        Me.numPot4.TabIndex = 21
        Me.numPot4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numPot4.Value = New Decimal(New Integer() {20, 0, 0, 65536})
        '
        'numPot3
        '
        Me.numPot3.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numPot3.DecimalPlaces = 1
        Me.numPot3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPot3.ForeColor = System.Drawing.Color.OrangeRed
        Me.numPot3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot3.Location = New System.Drawing.Point(170, 41)
        Me.numPot3.Margin = New System.Windows.Forms.Padding(4)
        Me.numPot3.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.numPot3.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot3.Name = "numPot3"
        Me.numPot3.Size = New System.Drawing.Size(67, 27)
        Me.numPot3.TabIndex = 20
        Me.numPot3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numPot3.Value = New Decimal(New Integer() {20, 0, 0, 65536})
        '
        'numPot2
        '
        Me.numPot2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numPot2.DecimalPlaces = 1
        Me.numPot2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPot2.ForeColor = System.Drawing.Color.OrangeRed
        Me.numPot2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot2.Location = New System.Drawing.Point(92, 41)
        Me.numPot2.Margin = New System.Windows.Forms.Padding(4)
        Me.numPot2.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.numPot2.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot2.Name = "numPot2"
        Me.numPot2.Size = New System.Drawing.Size(67, 27)
        Me.numPot2.TabIndex = 19
        Me.numPot2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numPot2.Value = New Decimal(New Integer() {20, 0, 0, 65536})
        '
        'numPot1
        '
        Me.numPot1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numPot1.DecimalPlaces = 1
        Me.numPot1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPot1.ForeColor = System.Drawing.Color.OrangeRed
        Me.numPot1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot1.Location = New System.Drawing.Point(14, 41)
        Me.numPot1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.numPot1.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.numPot1.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPot1.Name = "numPot1"
        Me.numPot1.Size = New System.Drawing.Size(67, 27)
        Me.numPot1.TabIndex = 18
        Me.numPot1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numPot1.Value = New Decimal(New Integer() {20, 0, 0, 65536})
        '
        'grpAddAttuatori
        '
        Me.grpAddAttuatori.BackColor = System.Drawing.Color.Transparent
        Me.grpAddAttuatori.Controls.Add(Me.numAdd8)
        Me.grpAddAttuatori.Controls.Add(Me.numAdd7)
        Me.grpAddAttuatori.Controls.Add(Me.numAdd6)
        Me.grpAddAttuatori.Controls.Add(Me.numAdd5)
        Me.grpAddAttuatori.Controls.Add(Me.numAdd4)
        Me.grpAddAttuatori.Controls.Add(Me.numAdd3)
        Me.grpAddAttuatori.Controls.Add(Me.numAdd2)
        Me.grpAddAttuatori.Controls.Add(Me.numAdd1)
        Me.grpAddAttuatori.Controls.Add(Me.Label59)
        Me.grpAddAttuatori.Controls.Add(Me.Label60)
        Me.grpAddAttuatori.Controls.Add(Me.Label61)
        Me.grpAddAttuatori.Controls.Add(Me.Label62)
        Me.grpAddAttuatori.Controls.Add(Me.Label57)
        Me.grpAddAttuatori.Controls.Add(Me.Label58)
        Me.grpAddAttuatori.Controls.Add(Me.Label56)
        Me.grpAddAttuatori.Controls.Add(Me.Label55)
        Me.grpAddAttuatori.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAddAttuatori.ForeColor = System.Drawing.Color.LawnGreen
        Me.grpAddAttuatori.Location = New System.Drawing.Point(43, 34)
        Me.grpAddAttuatori.Margin = New System.Windows.Forms.Padding(4)
        Me.grpAddAttuatori.Name = "grpAddAttuatori"
        Me.grpAddAttuatori.Padding = New System.Windows.Forms.Padding(4)
        Me.grpAddAttuatori.Size = New System.Drawing.Size(535, 83)
        Me.grpAddAttuatori.TabIndex = 20
        Me.grpAddAttuatori.TabStop = False
        Me.grpAddAttuatori.Text = "Indirizzo attuatori"
        '
        'numAdd8
        '
        Me.numAdd8.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numAdd8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAdd8.ForeColor = System.Drawing.Color.Lime
        Me.numAdd8.Hexadecimal = True
        Me.numAdd8.Location = New System.Drawing.Point(462, 41)
        Me.numAdd8.Margin = New System.Windows.Forms.Padding(4)
        Me.numAdd8.Maximum = New Decimal(New Integer() {239, 0, 0, 0})
        Me.numAdd8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAdd8.Name = "numAdd8"
        Me.numAdd8.Size = New System.Drawing.Size(58, 27)
        Me.numAdd8.TabIndex = 25
        Me.numAdd8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAdd8.Value = New Decimal(New Integer() {232, 0, 0, 0})
        '
        'numAdd7
        '
        Me.numAdd7.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numAdd7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAdd7.ForeColor = System.Drawing.Color.Lime
        Me.numAdd7.Hexadecimal = True
        Me.numAdd7.Location = New System.Drawing.Point(398, 41)
        Me.numAdd7.Margin = New System.Windows.Forms.Padding(4)
        Me.numAdd7.Maximum = New Decimal(New Integer() {239, 0, 0, 0})
        Me.numAdd7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAdd7.Name = "numAdd7"
        Me.numAdd7.Size = New System.Drawing.Size(58, 27)
        Me.numAdd7.TabIndex = 24
        Me.numAdd7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAdd7.Value = New Decimal(New Integer() {231, 0, 0, 0})
        '
        'numAdd6
        '
        Me.numAdd6.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numAdd6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAdd6.ForeColor = System.Drawing.Color.Lime
        Me.numAdd6.Hexadecimal = True
        Me.numAdd6.Location = New System.Drawing.Point(334, 41)
        Me.numAdd6.Margin = New System.Windows.Forms.Padding(4)
        Me.numAdd6.Maximum = New Decimal(New Integer() {239, 0, 0, 0})
        Me.numAdd6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAdd6.Name = "numAdd6"
        Me.numAdd6.Size = New System.Drawing.Size(58, 27)
        Me.numAdd6.TabIndex = 23
        Me.numAdd6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAdd6.Value = New Decimal(New Integer() {230, 0, 0, 0})
        '
        'numAdd5
        '
        Me.numAdd5.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numAdd5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAdd5.ForeColor = System.Drawing.Color.Lime
        Me.numAdd5.Hexadecimal = True
        Me.numAdd5.Location = New System.Drawing.Point(270, 41)
        Me.numAdd5.Margin = New System.Windows.Forms.Padding(4)
        Me.numAdd5.Maximum = New Decimal(New Integer() {239, 0, 0, 0})
        Me.numAdd5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAdd5.Name = "numAdd5"
        Me.numAdd5.Size = New System.Drawing.Size(58, 27)
        Me.numAdd5.TabIndex = 22
        Me.numAdd5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAdd5.Value = New Decimal(New Integer() {229, 0, 0, 0})
        '
        'numAdd4
        '
        Me.numAdd4.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numAdd4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAdd4.ForeColor = System.Drawing.Color.Lime
        Me.numAdd4.Hexadecimal = True
        Me.numAdd4.Location = New System.Drawing.Point(206, 41)
        Me.numAdd4.Margin = New System.Windows.Forms.Padding(4)
        Me.numAdd4.Maximum = New Decimal(New Integer() {239, 0, 0, 0})
        Me.numAdd4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAdd4.Name = "numAdd4"
        Me.numAdd4.Size = New System.Drawing.Size(58, 27)
        Me.numAdd4.TabIndex = 21
        Me.numAdd4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAdd4.Value = New Decimal(New Integer() {228, 0, 0, 0})
        '
        'numAdd3
        '
        Me.numAdd3.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numAdd3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAdd3.ForeColor = System.Drawing.Color.Lime
        Me.numAdd3.Hexadecimal = True
        Me.numAdd3.Location = New System.Drawing.Point(142, 41)
        Me.numAdd3.Margin = New System.Windows.Forms.Padding(4)
        Me.numAdd3.Maximum = New Decimal(New Integer() {239, 0, 0, 0})
        Me.numAdd3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAdd3.Name = "numAdd3"
        Me.numAdd3.Size = New System.Drawing.Size(58, 27)
        Me.numAdd3.TabIndex = 20
        Me.numAdd3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAdd3.Value = New Decimal(New Integer() {227, 0, 0, 0})
        '
        'numAdd2
        '
        Me.numAdd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numAdd2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAdd2.ForeColor = System.Drawing.Color.Lime
        Me.numAdd2.Hexadecimal = True
        Me.numAdd2.Location = New System.Drawing.Point(78, 41)
        Me.numAdd2.Margin = New System.Windows.Forms.Padding(4)
        Me.numAdd2.Maximum = New Decimal(New Integer() {239, 0, 0, 0})
        Me.numAdd2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAdd2.Name = "numAdd2"
        Me.numAdd2.Size = New System.Drawing.Size(58, 27)
        Me.numAdd2.TabIndex = 19
        Me.numAdd2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAdd2.Value = New Decimal(New Integer() {226, 0, 0, 0})
        '
        'numAdd1
        '
        Me.numAdd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.numAdd1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAdd1.ForeColor = System.Drawing.Color.Lime
        Me.numAdd1.Hexadecimal = True
        Me.numAdd1.Location = New System.Drawing.Point(14, 41)
        Me.numAdd1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.numAdd1.Maximum = New Decimal(New Integer() {239, 0, 0, 0})
        Me.numAdd1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAdd1.Name = "numAdd1"
        Me.numAdd1.Size = New System.Drawing.Size(58, 27)
        Me.numAdd1.TabIndex = 18
        Me.numAdd1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAdd1.Value = New Decimal(New Integer() {225, 0, 0, 0})
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label59.Location = New System.Drawing.Point(465, 20)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 20)
        Me.Label59.TabIndex = 33
        Me.Label59.Text = "8"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label60.Location = New System.Drawing.Point(401, 20)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(53, 20)
        Me.Label60.TabIndex = 32
        Me.Label60.Text = "7"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label61.Location = New System.Drawing.Point(337, 20)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(53, 20)
        Me.Label61.TabIndex = 31
        Me.Label61.Text = "6"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label62.Location = New System.Drawing.Point(273, 20)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 20)
        Me.Label62.TabIndex = 30
        Me.Label62.Text = "5"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label57.Location = New System.Drawing.Point(209, 20)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(53, 20)
        Me.Label57.TabIndex = 29
        Me.Label57.Text = "4"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label58.Location = New System.Drawing.Point(145, 20)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(53, 20)
        Me.Label58.TabIndex = 28
        Me.Label58.Text = "3"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label56.Location = New System.Drawing.Point(81, 20)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(53, 20)
        Me.Label56.TabIndex = 27
        Me.Label56.Text = "2"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label55.Location = New System.Drawing.Point(17, 20)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(53, 20)
        Me.Label55.TabIndex = 26
        Me.Label55.Text = "1"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdABAN02adapter
        '
        Me.cmdABAN02adapter.ClearBeforeFill = True
        '
        'grp53ABDIM
        '
        Me.grp53ABDIM.Controls.Add(Me.grpFeedback)
        Me.grp53ABDIM.Controls.Add(Me.grpPowerup)
        Me.grp53ABDIM.Controls.Add(Me.lblGroupsFam)
        Me.grp53ABDIM.Controls.Add(Me.lblRegSpeed)
        Me.grp53ABDIM.Controls.Add(Me.lblMasterSlave)
        Me.grp53ABDIM.Controls.Add(Me.cmbGroupsFam)
        Me.grp53ABDIM.Controls.Add(Me.cmbMasterSlave)
        Me.grp53ABDIM.Controls.Add(Me.lblRegSpeedV)
        Me.grp53ABDIM.Controls.Add(Me.lblStairsCleaning)
        Me.grp53ABDIM.Controls.Add(Me.lblStairsCleaningV)
        Me.grp53ABDIM.Controls.Add(Me.lblRamp)
        Me.grp53ABDIM.Controls.Add(Me.lblStairslight)
        Me.grp53ABDIM.Controls.Add(Me.tbRegSpeed)
        Me.grp53ABDIM.Controls.Add(Me.lblStairslightV)
        Me.grp53ABDIM.Controls.Add(Me.tbStairslight)
        Me.grp53ABDIM.Controls.Add(Me.lblRestart)
        Me.grp53ABDIM.Controls.Add(Me.lblRampV)
        Me.grp53ABDIM.Controls.Add(Me.lblRestartV)
        Me.grp53ABDIM.Controls.Add(Me.tbRestart)
        Me.grp53ABDIM.Controls.Add(Me.tbRamp)
        Me.grp53ABDIM.Controls.Add(Me.grpRestart)
        Me.grp53ABDIM.Controls.Add(Me.lblMinReg)
        Me.grp53ABDIM.Controls.Add(Me.lblMinRegV)
        Me.grp53ABDIM.Controls.Add(Me.tbMinReg)
        Me.grp53ABDIM.Controls.Add(Me.tbStairsCleaning)
        Me.grp53ABDIM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53ABDIM.ForeColor = System.Drawing.Color.Red
        Me.grp53ABDIM.Location = New System.Drawing.Point(548, 2)
        Me.grp53ABDIM.Name = "grp53ABDIM"
        Me.grp53ABDIM.Size = New System.Drawing.Size(620, 236)
        Me.grp53ABDIM.TabIndex = 21
        Me.grp53ABDIM.TabStop = False
        Me.grp53ABDIM.Text = "53AB-DIM"
        Me.grp53ABDIM.Visible = False
        '
        'grpFeedback
        '
        Me.grpFeedback.BackColor = System.Drawing.Color.Black
        Me.grpFeedback.Controls.Add(Me.rbNoSendFB)
        Me.grpFeedback.Controls.Add(Me.rbSendFB)
        Me.grpFeedback.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFeedback.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpFeedback.Location = New System.Drawing.Point(5, 172)
        Me.grpFeedback.Name = "grpFeedback"
        Me.grpFeedback.Size = New System.Drawing.Size(190, 58)
        Me.grpFeedback.TabIndex = 25
        Me.grpFeedback.TabStop = False
        Me.grpFeedback.Text = "Feedback for groups"
        '
        'rbNoSendFB
        '
        Me.rbNoSendFB.AutoSize = True
        Me.rbNoSendFB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNoSendFB.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbNoSendFB.Location = New System.Drawing.Point(4, 36)
        Me.rbNoSendFB.Name = "rbNoSendFB"
        Me.rbNoSendFB.Size = New System.Drawing.Size(171, 21)
        Me.rbNoSendFB.TabIndex = 1
        Me.rbNoSendFB.Text = "Do not send feedback"
        Me.rbNoSendFB.UseVisualStyleBackColor = True
        '
        'rbSendFB
        '
        Me.rbSendFB.AutoSize = True
        Me.rbSendFB.Checked = True
        Me.rbSendFB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSendFB.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbSendFB.Location = New System.Drawing.Point(4, 18)
        Me.rbSendFB.Name = "rbSendFB"
        Me.rbSendFB.Size = New System.Drawing.Size(126, 21)
        Me.rbSendFB.TabIndex = 0
        Me.rbSendFB.TabStop = True
        Me.rbSendFB.Text = "Send feedback"
        Me.rbSendFB.UseVisualStyleBackColor = True
        '
        'grpPowerup
        '
        Me.grpPowerup.BackColor = System.Drawing.Color.Black
        Me.grpPowerup.Controls.Add(Me.rbLAST)
        Me.grpPowerup.Controls.Add(Me.rbMAX)
        Me.grpPowerup.Controls.Add(Me.rbOFF)
        Me.grpPowerup.Controls.Add(Me.rbFIX)
        Me.grpPowerup.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPowerup.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpPowerup.Location = New System.Drawing.Point(5, 18)
        Me.grpPowerup.Name = "grpPowerup"
        Me.grpPowerup.Size = New System.Drawing.Size(190, 94)
        Me.grpPowerup.TabIndex = 1
        Me.grpPowerup.TabStop = False
        Me.grpPowerup.Text = "Mode de mise sous tension"
        '
        'rbLAST
        '
        Me.rbLAST.AutoSize = True
        Me.rbLAST.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLAST.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbLAST.Location = New System.Drawing.Point(4, 53)
        Me.rbLAST.Name = "rbLAST"
        Me.rbLAST.Size = New System.Drawing.Size(189, 21)
        Me.rbLAST.TabIndex = 2
        Me.rbLAST.Text = "Eingeschaltet (Speicher)"
        Me.rbLAST.UseVisualStyleBackColor = True
        '
        'rbMAX
        '
        Me.rbMAX.AutoSize = True
        Me.rbMAX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMAX.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbMAX.Location = New System.Drawing.Point(4, 35)
        Me.rbMAX.Name = "rbMAX"
        Me.rbMAX.Size = New System.Drawing.Size(168, 21)
        Me.rbMAX.TabIndex = 1
        Me.rbMAX.Text = "Eingeschaltet (100%)"
        Me.rbMAX.UseVisualStyleBackColor = True
        '
        'rbOFF
        '
        Me.rbOFF.AutoSize = True
        Me.rbOFF.Checked = True
        Me.rbOFF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbOFF.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbOFF.Location = New System.Drawing.Point(4, 17)
        Me.rbOFF.Name = "rbOFF"
        Me.rbOFF.Size = New System.Drawing.Size(110, 21)
        Me.rbOFF.TabIndex = 0
        Me.rbOFF.TabStop = True
        Me.rbOFF.Text = "Switched-off"
        Me.rbOFF.UseVisualStyleBackColor = True
        '
        'rbFIX
        '
        Me.rbFIX.AutoSize = True
        Me.rbFIX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFIX.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rbFIX.Location = New System.Drawing.Point(4, 71)
        Me.rbFIX.Name = "rbFIX"
        Me.rbFIX.Size = New System.Drawing.Size(214, 21)
        Me.rbFIX.TabIndex = 3
        Me.rbFIX.Text = "Eingeschaltet (fester Ebene)"
        Me.rbFIX.UseVisualStyleBackColor = True
        '
        'lblGroupsFam
        '
        Me.lblGroupsFam.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGroupsFam.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblGroupsFam.Location = New System.Drawing.Point(204, 76)
        Me.lblGroupsFam.Name = "lblGroupsFam"
        Me.lblGroupsFam.Size = New System.Drawing.Size(149, 20)
        Me.lblGroupsFam.TabIndex = 24
        Me.lblGroupsFam.Text = "Groups Family"
        Me.lblGroupsFam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRegSpeed
        '
        Me.lblRegSpeed.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegSpeed.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblRegSpeed.Location = New System.Drawing.Point(204, 17)
        Me.lblRegSpeed.Name = "lblRegSpeed"
        Me.lblRegSpeed.Size = New System.Drawing.Size(149, 20)
        Me.lblRegSpeed.TabIndex = 20
        Me.lblRegSpeed.Text = "Valore incremento (" & Global.Microsoft.VisualBasic.ChrW(37) & ")"
        Me.lblRegSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMasterSlave
        '
        Me.lblMasterSlave.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMasterSlave.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblMasterSlave.Location = New System.Drawing.Point(204, 126)
        Me.lblMasterSlave.Name = "lblMasterSlave"
        Me.lblMasterSlave.Size = New System.Drawing.Size(149, 20)
        Me.lblMasterSlave.TabIndex = 22
        Me.lblMasterSlave.Text = "Master / Slave"
        Me.lblMasterSlave.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbGroupsFam
        '
        Me.cmbGroupsFam.BackColor = System.Drawing.Color.Black
        Me.cmbGroupsFam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGroupsFam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbGroupsFam.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cmbGroupsFam.FormattingEnabled = True
        Me.cmbGroupsFam.Items.AddRange(New Object() {"Do not use groups", "Use family 0xE0", "Use family 0xD0", "Use family 0xC0"})
        Me.cmbGroupsFam.Location = New System.Drawing.Point(201, 98)
        Me.cmbGroupsFam.Name = "cmbGroupsFam"
        Me.cmbGroupsFam.Size = New System.Drawing.Size(168, 25)
        Me.cmbGroupsFam.TabIndex = 23
        '
        'cmbMasterSlave
        '
        Me.cmbMasterSlave.BackColor = System.Drawing.Color.Black
        Me.cmbMasterSlave.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMasterSlave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMasterSlave.ForeColor = System.Drawing.Color.DodgerBlue
        Me.cmbMasterSlave.FormattingEnabled = True
        Me.cmbMasterSlave.Items.AddRange(New Object() {"Master", "Slave 1", "Slave 2", "Slave 3", "Slave 4", "Slave 5", "Slave 6", "Slave 7"})
        Me.cmbMasterSlave.Location = New System.Drawing.Point(199, 148)
        Me.cmbMasterSlave.Name = "cmbMasterSlave"
        Me.cmbMasterSlave.Size = New System.Drawing.Size(170, 25)
        Me.cmbMasterSlave.TabIndex = 21
        '
        'lblRegSpeedV
        '
        Me.lblRegSpeedV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRegSpeedV.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegSpeedV.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblRegSpeedV.Location = New System.Drawing.Point(336, 44)
        Me.lblRegSpeedV.Name = "lblRegSpeedV"
        Me.lblRegSpeedV.Size = New System.Drawing.Size(33, 24)
        Me.lblRegSpeedV.TabIndex = 19
        Me.lblRegSpeedV.Text = "3"
        Me.lblRegSpeedV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStairsCleaning
        '
        Me.lblStairsCleaning.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStairsCleaning.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblStairsCleaning.Location = New System.Drawing.Point(354, 179)
        Me.lblStairsCleaning.Name = "lblStairsCleaning"
        Me.lblStairsCleaning.Size = New System.Drawing.Size(264, 20)
        Me.lblStairsCleaning.TabIndex = 17
    End Sub

End Class
