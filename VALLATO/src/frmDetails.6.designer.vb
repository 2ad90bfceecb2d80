Partial Class frmDetails
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetails))
        Me.numOnOffIsteresi44XABTHSO.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numOnOffIsteresi44XABTHSO.Name = "numOnOffIsteresi44XABTHSO"
        Me.numOnOffIsteresi44XABTHSO.Size = New System.Drawing.Size(60, 29)
        Me.numOnOffIsteresi44XABTHSO.TabIndex = 66
        Me.numOnOffIsteresi44XABTHSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numOnOffIsteresi44XABTHSO.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(189, 30)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 22)
        Me.Label19.TabIndex = 65
        Me.Label19.Text = "RH%"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOnOffValvola44XABTHSO
        '
        Me.lblOnOffValvola44XABTHSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnOffValvola44XABTHSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblOnOffValvola44XABTHSO.Location = New System.Drawing.Point(2, 32)
        Me.lblOnOffValvola44XABTHSO.Name = "lblOnOffValvola44XABTHSO"
        Me.lblOnOffValvola44XABTHSO.Size = New System.Drawing.Size(125, 18)
        Me.lblOnOffValvola44XABTHSO.TabIndex = 64
        Me.lblOnOffValvola44XABTHSO.Text = "Soglia on\off valvola"
        Me.lblOnOffValvola44XABTHSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numOnOffPValvola44XABTHSO
        '
        Me.numOnOffPValvola44XABTHSO.BackColor = System.Drawing.Color.Black
        Me.numOnOffPValvola44XABTHSO.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numOnOffPValvola44XABTHSO.ForeColor = System.Drawing.Color.Yellow
        Me.numOnOffPValvola44XABTHSO.Location = New System.Drawing.Point(129, 30)
        Me.numOnOffPValvola44XABTHSO.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.numOnOffPValvola44XABTHSO.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numOnOffPValvola44XABTHSO.Name = "numOnOffPValvola44XABTHSO"
        Me.numOnOffPValvola44XABTHSO.Size = New System.Drawing.Size(60, 29)
        Me.numOnOffPValvola44XABTHSO.TabIndex = 63
        Me.numOnOffPValvola44XABTHSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numOnOffPValvola44XABTHSO.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label33.Location = New System.Drawing.Point(189, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 22)
        Me.Label33.TabIndex = 62
        Me.Label33.Text = "RH%"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOnOffPompa44XABTHSO
        '
        Me.lblOnOffPompa44XABTHSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnOffPompa44XABTHSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblOnOffPompa44XABTHSO.Location = New System.Drawing.Point(2, 7)
        Me.lblOnOffPompa44XABTHSO.Name = "lblOnOffPompa44XABTHSO"
        Me.lblOnOffPompa44XABTHSO.Size = New System.Drawing.Size(125, 18)
        Me.lblOnOffPompa44XABTHSO.TabIndex = 61
        Me.lblOnOffPompa44XABTHSO.Text = "Soglia on\off pompa"
        Me.lblOnOffPompa44XABTHSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numOnOffPompa44XABTHSO
        '
        Me.numOnOffPompa44XABTHSO.BackColor = System.Drawing.Color.Black
        Me.numOnOffPompa44XABTHSO.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numOnOffPompa44XABTHSO.ForeColor = System.Drawing.Color.DarkOrange
        Me.numOnOffPompa44XABTHSO.Location = New System.Drawing.Point(129, 4)
        Me.numOnOffPompa44XABTHSO.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numOnOffPompa44XABTHSO.Minimum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.numOnOffPompa44XABTHSO.Name = "numOnOffPompa44XABTHSO"
        Me.numOnOffPompa44XABTHSO.Size = New System.Drawing.Size(60, 29)
        Me.numOnOffPompa44XABTHSO.TabIndex = 60
        Me.numOnOffPompa44XABTHSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numOnOffPompa44XABTHSO.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.MintCream
        Me.Label35.Location = New System.Drawing.Point(189, 58)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 22)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "RH%"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOnOffDeum44XABTHSO
        '
        Me.lblOnOffDeum44XABTHSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnOffDeum44XABTHSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblOnOffDeum44XABTHSO.Location = New System.Drawing.Point(2, 60)
        Me.lblOnOffDeum44XABTHSO.Name = "lblOnOffDeum44XABTHSO"
        Me.lblOnOffDeum44XABTHSO.Size = New System.Drawing.Size(125, 18)
        Me.lblOnOffDeum44XABTHSO.TabIndex = 58
        Me.lblOnOffDeum44XABTHSO.Text = "Soglia on\off deum."
        Me.lblOnOffDeum44XABTHSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numOnOffDeum44XABTHSO
        '
        Me.numOnOffDeum44XABTHSO.BackColor = System.Drawing.Color.Black
        Me.numOnOffDeum44XABTHSO.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numOnOffDeum44XABTHSO.ForeColor = System.Drawing.Color.MintCream
        Me.numOnOffDeum44XABTHSO.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.numOnOffDeum44XABTHSO.Location = New System.Drawing.Point(129, 56)
        Me.numOnOffDeum44XABTHSO.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.numOnOffDeum44XABTHSO.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numOnOffDeum44XABTHSO.Name = "numOnOffDeum44XABTHSO"
        Me.numOnOffDeum44XABTHSO.Size = New System.Drawing.Size(60, 29)
        Me.numOnOffDeum44XABTHSO.TabIndex = 57
        Me.numOnOffDeum44XABTHSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numOnOffDeum44XABTHSO.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.label49)
        Me.Panel4.Controls.Add(Me.lblDeltaVel44XABTMSO)
        Me.Panel4.Controls.Add(Me.numDeltaVel44XABTSO)
        Me.Panel4.Controls.Add(Me.Label43)
        Me.Panel4.Controls.Add(Me.lblIsteresi44XABTSO)
        Me.Panel4.Controls.Add(Me.numIsteresi44XABTSO)
        Me.Panel4.Controls.Add(Me.Label45)
        Me.Panel4.Controls.Add(Me.lblOffset44XABTSO)
        Me.Panel4.Controls.Add(Me.numOffset44XABTSO)
        Me.Panel4.Controls.Add(Me.Label47)
        Me.Panel4.Controls.Add(Me.lblAntigelo44XABTSO)
        Me.Panel4.Controls.Add(Me.numAntigelo44XABTSO)
        Me.Panel4.Location = New System.Drawing.Point(49, 17)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(224, 111)
        Me.Panel4.TabIndex = 57
        '
        'label49
        '
        Me.label49.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label49.ForeColor = System.Drawing.Color.Red
        Me.label49.Location = New System.Drawing.Point(189, 83)
        Me.label49.Name = "label49"
        Me.label49.Size = New System.Drawing.Size(34, 22)
        Me.label49.TabIndex = 68
        Me.label49.Text = "°C"
        Me.label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDeltaVel44XABTMSO
        '
        Me.lblDeltaVel44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeltaVel44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblDeltaVel44XABTMSO.Location = New System.Drawing.Point(2, 85)
        Me.lblDeltaVel44XABTMSO.Name = "lblDeltaVel44XABTMSO"
        Me.lblDeltaVel44XABTMSO.Size = New System.Drawing.Size(125, 18)
        Me.lblDeltaVel44XABTMSO.TabIndex = 67
        Me.lblDeltaVel44XABTMSO.Text = "Delta velocità"
        Me.lblDeltaVel44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numDeltaVel44XABTSO
        '
        Me.numDeltaVel44XABTSO.BackColor = System.Drawing.Color.Black
        Me.numDeltaVel44XABTSO.DecimalPlaces = 1
        Me.numDeltaVel44XABTSO.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeltaVel44XABTSO.ForeColor = System.Drawing.Color.Red
        Me.numDeltaVel44XABTSO.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numDeltaVel44XABTSO.Location = New System.Drawing.Point(129, 82)
        Me.numDeltaVel44XABTSO.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numDeltaVel44XABTSO.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.numDeltaVel44XABTSO.Name = "numDeltaVel44XABTSO"
        Me.numDeltaVel44XABTSO.Size = New System.Drawing.Size(60, 29)
        Me.numDeltaVel44XABTSO.TabIndex = 66
        Me.numDeltaVel44XABTSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numDeltaVel44XABTSO.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Magenta
        Me.Label43.Location = New System.Drawing.Point(189, 30)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(34, 22)
        Me.Label43.TabIndex = 65
        Me.Label43.Text = "°C"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIsteresi44XABTSO
        '
        Me.lblIsteresi44XABTSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsteresi44XABTSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblIsteresi44XABTSO.Location = New System.Drawing.Point(2, 32)
        Me.lblIsteresi44XABTSO.Name = "lblIsteresi44XABTSO"
        Me.lblIsteresi44XABTSO.Size = New System.Drawing.Size(125, 18)
        Me.lblIsteresi44XABTSO.TabIndex = 64
        Me.lblIsteresi44XABTSO.Text = "Isteresi"
        Me.lblIsteresi44XABTSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numIsteresi44XABTSO
        '
        Me.numIsteresi44XABTSO.BackColor = System.Drawing.Color.Black
        Me.numIsteresi44XABTSO.DecimalPlaces = 1
        Me.numIsteresi44XABTSO.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIsteresi44XABTSO.ForeColor = System.Drawing.Color.Magenta
        Me.numIsteresi44XABTSO.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numIsteresi44XABTSO.Location = New System.Drawing.Point(129, 30)
        Me.numIsteresi44XABTSO.Maximum = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.numIsteresi44XABTSO.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.numIsteresi44XABTSO.Name = "numIsteresi44XABTSO"
        Me.numIsteresi44XABTSO.Size = New System.Drawing.Size(60, 29)
        Me.numIsteresi44XABTSO.TabIndex = 63
        Me.numIsteresi44XABTSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numIsteresi44XABTSO.Value = New Decimal(New Integer() {2, 0, 0, 65536})
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Lime
        Me.Label45.Location = New System.Drawing.Point(189, 5)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(34, 22)
        Me.Label45.TabIndex = 62
        Me.Label45.Text = "°C"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOffset44XABTSO
        '
        Me.lblOffset44XABTSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffset44XABTSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblOffset44XABTSO.Location = New System.Drawing.Point(2, 7)
        Me.lblOffset44XABTSO.Name = "lblOffset44XABTSO"
        Me.lblOffset44XABTSO.Size = New System.Drawing.Size(125, 18)
        Me.lblOffset44XABTSO.TabIndex = 61
        Me.lblOffset44XABTSO.Text = "Valore di correzione"
        Me.lblOffset44XABTSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numOffset44XABTSO
        '
        Me.numOffset44XABTSO.BackColor = System.Drawing.Color.Black
        Me.numOffset44XABTSO.DecimalPlaces = 1
        Me.numOffset44XABTSO.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numOffset44XABTSO.ForeColor = System.Drawing.Color.Lime
        Me.numOffset44XABTSO.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numOffset44XABTSO.Location = New System.Drawing.Point(129, 4)
        Me.numOffset44XABTSO.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numOffset44XABTSO.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.numOffset44XABTSO.Name = "numOffset44XABTSO"
        Me.numOffset44XABTSO.Size = New System.Drawing.Size(60, 29)
        Me.numOffset44XABTSO.TabIndex = 60
        Me.numOffset44XABTSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Cyan
        Me.Label47.Location = New System.Drawing.Point(189, 58)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(34, 22)
        Me.Label47.TabIndex = 59
        Me.Label47.Text = "°C"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAntigelo44XABTSO
        '
        Me.lblAntigelo44XABTSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAntigelo44XABTSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblAntigelo44XABTSO.Location = New System.Drawing.Point(2, 60)
        Me.lblAntigelo44XABTSO.Name = "lblAntigelo44XABTSO"
        Me.lblAntigelo44XABTSO.Size = New System.Drawing.Size(125, 18)
        Me.lblAntigelo44XABTSO.TabIndex = 58
        Me.lblAntigelo44XABTSO.Text = "Antigelo"
        Me.lblAntigelo44XABTSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numAntigelo44XABTSO
        '
        Me.numAntigelo44XABTSO.BackColor = System.Drawing.Color.Black
        Me.numAntigelo44XABTSO.DecimalPlaces = 1
        Me.numAntigelo44XABTSO.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAntigelo44XABTSO.ForeColor = System.Drawing.Color.Cyan
        Me.numAntigelo44XABTSO.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numAntigelo44XABTSO.Location = New System.Drawing.Point(129, 56)
        Me.numAntigelo44XABTSO.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numAntigelo44XABTSO.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numAntigelo44XABTSO.Name = "numAntigelo44XABTSO"
        Me.numAntigelo44XABTSO.Size = New System.Drawing.Size(60, 29)
        Me.numAntigelo44XABTSO.TabIndex = 57
        Me.numAntigelo44XABTSO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numAntigelo44XABTSO.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'grp53Eco11W
        '
        Me.grp53Eco11W.Controls.Add(Me.tbIotEcoBoilerTempSetPoint)
        Me.grp53Eco11W.Controls.Add(Me.cmbIotEcoTAPosition)
        Me.grp53Eco11W.Controls.Add(Me.lblIotEcoTAPosition)
        Me.grp53Eco11W.Controls.Add(Me.lblIotEcoSelfConsumptionPower)
        Me.grp53Eco11W.Controls.Add(Me.lblSelfConsumptionVal)
        Me.grp53Eco11W.Controls.Add(Me.tbIotEcoSelfConsumption)
        Me.grp53Eco11W.Controls.Add(Me.lblIotEcoBoilerTempSetPointVal)
        Me.grp53Eco11W.Controls.Add(Me.lblIotEcoBoilerTempSetPoint)
        Me.grp53Eco11W.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53Eco11W.ForeColor = System.Drawing.Color.Red
        Me.grp53Eco11W.Location = New System.Drawing.Point(544, 1)
        Me.grp53Eco11W.Name = "grp53Eco11W"
        Me.grp53Eco11W.Size = New System.Drawing.Size(616, 256)
        Me.grp53Eco11W.TabIndex = 122
        Me.grp53Eco11W.TabStop = False
        Me.grp53Eco11W.Text = "53ECO11-W"
        Me.grp53Eco11W.Visible = False
        '
        'tbIotEcoBoilerTempSetPoint
        '
        Me.tbIotEcoBoilerTempSetPoint.AutoSize = False
        Me.tbIotEcoBoilerTempSetPoint.BackColor = System.Drawing.Color.Black
        Me.tbIotEcoBoilerTempSetPoint.LargeChange = 1
        Me.tbIotEcoBoilerTempSetPoint.Location = New System.Drawing.Point(17, 104)
        Me.tbIotEcoBoilerTempSetPoint.Maximum = 90
        Me.tbIotEcoBoilerTempSetPoint.Minimum = 30
        Me.tbIotEcoBoilerTempSetPoint.Name = "tbIotEcoBoilerTempSetPoint"
        Me.tbIotEcoBoilerTempSetPoint.Size = New System.Drawing.Size(209, 23)
        Me.tbIotEcoBoilerTempSetPoint.TabIndex = 124
        Me.tbIotEcoBoilerTempSetPoint.TickFrequency = 10
        Me.tbIotEcoBoilerTempSetPoint.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbIotEcoBoilerTempSetPoint.Value = 45
        Me.tbIotEcoBoilerTempSetPoint.Visible = False
        '
        'cmbIotEcoTAPosition
        '
        Me.cmbIotEcoTAPosition.BackColor = System.Drawing.Color.Black
        Me.cmbIotEcoTAPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIotEcoTAPosition.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbIotEcoTAPosition.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbIotEcoTAPosition.ForeColor = System.Drawing.Color.Lime
        Me.cmbIotEcoTAPosition.FormattingEnabled = True
        Me.cmbIotEcoTAPosition.Location = New System.Drawing.Point(330, 45)
        Me.cmbIotEcoTAPosition.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbIotEcoTAPosition.Name = "cmbIotEcoTAPosition"
        Me.cmbIotEcoTAPosition.Size = New System.Drawing.Size(267, 26)
        Me.cmbIotEcoTAPosition.TabIndex = 124
        '
        'lblIotEcoTAPosition
        '
        Me.lblIotEcoTAPosition.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotEcoTAPosition.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblIotEcoTAPosition.Location = New System.Drawing.Point(330, 22)
        Me.lblIotEcoTAPosition.Name = "lblIotEcoTAPosition"
        Me.lblIotEcoTAPosition.Size = New System.Drawing.Size(263, 20)
        Me.lblIotEcoTAPosition.TabIndex = 51
        Me.lblIotEcoTAPosition.Text = "Posizione TA rete"
        Me.lblIotEcoTAPosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIotEcoSelfConsumptionPower
        '
        Me.lblIotEcoSelfConsumptionPower.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotEcoSelfConsumptionPower.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblIotEcoSelfConsumptionPower.Location = New System.Drawing.Point(25, 21)
        Me.lblIotEcoSelfConsumptionPower.Name = "lblIotEcoSelfConsumptionPower"
        Me.lblIotEcoSelfConsumptionPower.Size = New System.Drawing.Size(236, 20)
        Me.lblIotEcoSelfConsumptionPower.TabIndex = 27
        Me.lblIotEcoSelfConsumptionPower.Text = "Soglia potenza autoconsumo (kW)"
        Me.lblIotEcoSelfConsumptionPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSelfConsumptionVal
        '
        Me.lblSelfConsumptionVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSelfConsumptionVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelfConsumptionVal.ForeColor = System.Drawing.Color.Lime
        Me.lblSelfConsumptionVal.Location = New System.Drawing.Point(226, 48)
        Me.lblSelfConsumptionVal.Name = "lblSelfConsumptionVal"
        Me.lblSelfConsumptionVal.Size = New System.Drawing.Size(45, 18)
        Me.lblSelfConsumptionVal.TabIndex = 26
        Me.lblSelfConsumptionVal.Text = "1.5"
        Me.lblSelfConsumptionVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbIotEcoSelfConsumption
        '
        Me.tbIotEcoSelfConsumption.AutoSize = False
        Me.tbIotEcoSelfConsumption.BackColor = System.Drawing.Color.Black
        Me.tbIotEcoSelfConsumption.LargeChange = 1
        Me.tbIotEcoSelfConsumption.Location = New System.Drawing.Point(17, 41)
        Me.tbIotEcoSelfConsumption.Maximum = 60
        Me.tbIotEcoSelfConsumption.Name = "tbIotEcoSelfConsumption"
        Me.tbIotEcoSelfConsumption.Size = New System.Drawing.Size(209, 23)
        Me.tbIotEcoSelfConsumption.TabIndex = 25
        Me.tbIotEcoSelfConsumption.TickFrequency = 10
        Me.tbIotEcoSelfConsumption.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbIotEcoSelfConsumption.Value = 15
        '
        'lblIotEcoBoilerTempSetPointVal
        '
        Me.lblIotEcoBoilerTempSetPointVal.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblIotEcoBoilerTempSetPointVal.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblIotEcoBoilerTempSetPointVal.Location = New System.Drawing.Point(25, 80)
        Me.lblIotEcoBoilerTempSetPointVal.Name = "lblIotEcoBoilerTempSetPointVal"
        Me.lblIotEcoBoilerTempSetPointVal.Size = New System.Drawing.Size(236, 20)
        Me.lblIotEcoBoilerTempSetPointVal.TabIndex = 14
        Me.lblIotEcoBoilerTempSetPointVal.Text = "Boiler Temperature (°C)"
        Me.lblIotEcoBoilerTempSetPointVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblIotEcoBoilerTempSetPointVal.Visible = False
        '
        'lblIotEcoBoilerTempSetPoint
        '
        Me.lblIotEcoBoilerTempSetPoint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIotEcoBoilerTempSetPoint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotEcoBoilerTempSetPoint.ForeColor = System.Drawing.Color.Lime
        Me.lblIotEcoBoilerTempSetPoint.Location = New System.Drawing.Point(226, 106)
        Me.lblIotEcoBoilerTempSetPoint.Name = "lblIotEcoBoilerTempSetPoint"
        Me.lblIotEcoBoilerTempSetPoint.Size = New System.Drawing.Size(45, 18)
        Me.lblIotEcoBoilerTempSetPoint.TabIndex = 13
        Me.lblIotEcoBoilerTempSetPoint.Text = "45"
        Me.lblIotEcoBoilerTempSetPoint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblIotEcoBoilerTempSetPoint.Visible = False
        '
        'imgLED442TCW
        '
        Me.imgLED442TCW.ImageStream = CType(resources.GetObject("imgLED442TCW.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgLED442TCW.TransparentColor = System.Drawing.Color.Transparent
        Me.imgLED442TCW.Images.SetKeyName(0, "qBlue.png")
        Me.imgLED442TCW.Images.SetKeyName(1, "qGray.png")
        Me.imgLED442TCW.Images.SetKeyName(2, "qDarkOrange.png")
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.lbl442TCWSlectMessage)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox2.Location = New System.Drawing.Point(351, 14)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(264, 202)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.Black
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.Lime
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(21, 208)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(346, 25)
        Me.ComboBox3.TabIndex = 7
        '
        'lbl442TCWSlectMessage
        '
        Me.lbl442TCWSlectMessage.BackColor = System.Drawing.Color.Transparent
        Me.lbl442TCWSlectMessage.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl442TCWSlectMessage.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl442TCWSlectMessage.Location = New System.Drawing.Point(16, 21)
        Me.lbl442TCWSlectMessage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl442TCWSlectMessage.Name = "lbl442TCWSlectMessage"
        Me.lbl442TCWSlectMessage.Size = New System.Drawing.Size(236, 163)
        Me.lbl442TCWSlectMessage.TabIndex = 8
        Me.lbl442TCWSlectMessage.Text = "SELEZIONARE PULSANTE DA CONFIGURARE"
        Me.lbl442TCWSlectMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp442TCWBtnSettings
        '
        Me.grp442TCWBtnSettings.BackColor = System.Drawing.Color.Transparent
        Me.grp442TCWBtnSettings.Controls.Add(Me.cmbBtn442TCWTypeVal)
        Me.grp442TCWBtnSettings.Controls.Add(Me.lbl442TCWTypleVal)
        Me.grp442TCWBtnSettings.Controls.Add(Me.lbl442TCWType)
        Me.grp442TCWBtnSettings.Controls.Add(Me.cmbBtn442TCWType)
        Me.grp442TCWBtnSettings.Controls.Add(Me.cmbParam6Ch1)
        Me.grp442TCWBtnSettings.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp442TCWBtnSettings.ForeColor = System.Drawing.Color.DarkOrange
        Me.grp442TCWBtnSettings.Location = New System.Drawing.Point(351, 13)
        Me.grp442TCWBtnSettings.Margin = New System.Windows.Forms.Padding(4)
        Me.grp442TCWBtnSettings.Name = "grp442TCWBtnSettings"
        Me.grp442TCWBtnSettings.Padding = New System.Windows.Forms.Padding(4)
        Me.grp442TCWBtnSettings.Size = New System.Drawing.Size(264, 202)
        Me.grp442TCWBtnSettings.TabIndex = 17
        Me.grp442TCWBtnSettings.TabStop = False
        Me.grp442TCWBtnSettings.Text = "Impostazione pulsante"
        '
        'cmbBtn442TCWTypeVal
        '
        Me.cmbBtn442TCWTypeVal.BackColor = System.Drawing.Color.Black
        Me.cmbBtn442TCWTypeVal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBtn442TCWTypeVal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBtn442TCWTypeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBtn442TCWTypeVal.ForeColor = System.Drawing.Color.DarkOrange
        Me.cmbBtn442TCWTypeVal.FormattingEnabled = True
        Me.cmbBtn442TCWTypeVal.Location = New System.Drawing.Point(8, 101)
        Me.cmbBtn442TCWTypeVal.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbBtn442TCWTypeVal.Name = "cmbBtn442TCWTypeVal"
        Me.cmbBtn442TCWTypeVal.Size = New System.Drawing.Size(228, 25)
        Me.cmbBtn442TCWTypeVal.TabIndex = 9
        '
        'lbl442TCWTypleVal
        '
        Me.lbl442TCWTypleVal.BackColor = System.Drawing.Color.Transparent
        Me.lbl442TCWTypleVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl442TCWTypleVal.ForeColor = System.Drawing.Color.White
        Me.lbl442TCWTypleVal.Location = New System.Drawing.Point(8, 79)
        Me.lbl442TCWTypleVal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl442TCWTypleVal.Name = "lbl442TCWTypleVal"
        Me.lbl442TCWTypleVal.Size = New System.Drawing.Size(226, 20)
        Me.lbl442TCWTypleVal.TabIndex = 10
        Me.lbl442TCWTypleVal.Text = "Comando:"
        Me.lbl442TCWTypleVal.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lbl442TCWType
        '
        Me.lbl442TCWType.BackColor = System.Drawing.Color.Transparent
        Me.lbl442TCWType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl442TCWType.ForeColor = System.Drawing.Color.White
        Me.lbl442TCWType.Location = New System.Drawing.Point(8, 21)
        Me.lbl442TCWType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl442TCWType.Name = "lbl442TCWType"
        Me.lbl442TCWType.Size = New System.Drawing.Size(240, 20)
        Me.lbl442TCWType.TabIndex = 8
        Me.lbl442TCWType.Text = "Comando:"
        Me.lbl442TCWType.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'cmbBtn442TCWType
        '
        Me.cmbBtn442TCWType.BackColor = System.Drawing.Color.Black
        Me.cmbBtn442TCWType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBtn442TCWType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBtn442TCWType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBtn442TCWType.ForeColor = System.Drawing.Color.DarkOrange
        Me.cmbBtn442TCWType.FormattingEnabled = True
        Me.cmbBtn442TCWType.Location = New System.Drawing.Point(8, 43)
        Me.cmbBtn442TCWType.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbBtn442TCWType.Name = "cmbBtn442TCWType"
        Me.cmbBtn442TCWType.Size = New System.Drawing.Size(228, 25)
        Me.cmbBtn442TCWType.TabIndex = 2
        '
        'cmbParam6Ch1
        '
        Me.cmbParam6Ch1.BackColor = System.Drawing.Color.Black
        Me.cmbParam6Ch1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam6Ch1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam6Ch1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam6Ch1.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam6Ch1.FormattingEnabled = True
        Me.cmbParam6Ch1.Location = New System.Drawing.Point(21, 208)
        Me.cmbParam6Ch1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam6Ch1.Name = "cmbParam6Ch1"
        Me.cmbParam6Ch1.Size = New System.Drawing.Size(346, 25)
        Me.cmbParam6Ch1.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblBoxL9_442TCW)
        Me.Panel1.Controls.Add(Me.lblBoxL8_442TCW)
        Me.Panel1.Controls.Add(Me.lblBoxL7_442TCW)
        Me.Panel1.Controls.Add(Me.lblBoxL6_442TCW)
        Me.Panel1.Controls.Add(Me.lblBoxL5_442TCW)
        Me.Panel1.Controls.Add(Me.lblBoxL4_442TCW)
        Me.Panel1.Controls.Add(Me.lblBoxL3_442TCW)
        Me.Panel1.Controls.Add(Me.lblBoxL2_442TCW)
        Me.Panel1.Controls.Add(Me.lblBoxL1_442TCW)
        Me.Panel1.Controls.Add(Me.pnl442TCWDisplayRightRow)
        Me.Panel1.Controls.Add(Me.pnl442TCWDisplayCenterRow)
        Me.Panel1.Controls.Add(Me.pnl442TCWDisplayLeftRow)
        Me.Panel1.Location = New System.Drawing.Point(6, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(342, 196)
        Me.Panel1.TabIndex = 16
        '
        'lblBoxL9_442TCW
        '
        Me.lblBoxL9_442TCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoxL9_442TCW.ForeColor = System.Drawing.Color.Blue
        Me.lblBoxL9_442TCW.Location = New System.Drawing.Point(273, 166)
        Me.lblBoxL9_442TCW.Name = "lblBoxL9_442TCW"
        Me.lblBoxL9_442TCW.Size = New System.Drawing.Size(72, 24)
        Me.lblBoxL9_442TCW.TabIndex = 29
        Me.lblBoxL9_442TCW.Text = "-"
        Me.lblBoxL9_442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBoxL8_442TCW
        '
        Me.lblBoxL8_442TCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoxL8_442TCW.ForeColor = System.Drawing.Color.Blue
        Me.lblBoxL8_442TCW.Location = New System.Drawing.Point(273, 85)
        Me.lblBoxL8_442TCW.Name = "lblBoxL8_442TCW"
        Me.lblBoxL8_442TCW.Size = New System.Drawing.Size(72, 24)
        Me.lblBoxL8_442TCW.TabIndex = 28
        Me.lblBoxL8_442TCW.Text = "-"
        Me.lblBoxL8_442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBoxL7_442TCW
        '
        Me.lblBoxL7_442TCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoxL7_442TCW.ForeColor = System.Drawing.Color.Blue
        Me.lblBoxL7_442TCW.Location = New System.Drawing.Point(273, 3)
        Me.lblBoxL7_442TCW.Name = "lblBoxL7_442TCW"
        Me.lblBoxL7_442TCW.Size = New System.Drawing.Size(72, 24)
        Me.lblBoxL7_442TCW.TabIndex = 27
        Me.lblBoxL7_442TCW.Text = "-"
        Me.lblBoxL7_442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBoxL6_442TCW
        '
        Me.lblBoxL6_442TCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoxL6_442TCW.ForeColor = System.Drawing.Color.Blue
        Me.lblBoxL6_442TCW.Location = New System.Drawing.Point(156, 166)
        Me.lblBoxL6_442TCW.Name = "lblBoxL6_442TCW"
        Me.lblBoxL6_442TCW.Size = New System.Drawing.Size(76, 24)
        Me.lblBoxL6_442TCW.TabIndex = 26
        Me.lblBoxL6_442TCW.Text = "-"
        Me.lblBoxL6_442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBoxL5_442TCW
        '
        Me.lblBoxL5_442TCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoxL5_442TCW.ForeColor = System.Drawing.Color.Blue
        Me.lblBoxL5_442TCW.Location = New System.Drawing.Point(156, 85)
        Me.lblBoxL5_442TCW.Name = "lblBoxL5_442TCW"
        Me.lblBoxL5_442TCW.Size = New System.Drawing.Size(76, 24)
        Me.lblBoxL5_442TCW.TabIndex = 25
        Me.lblBoxL5_442TCW.Text = "-"
        Me.lblBoxL5_442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBoxL4_442TCW
        '
        Me.lblBoxL4_442TCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoxL4_442TCW.ForeColor = System.Drawing.Color.Blue
        Me.lblBoxL4_442TCW.Location = New System.Drawing.Point(156, 3)
        Me.lblBoxL4_442TCW.Name = "lblBoxL4_442TCW"
        Me.lblBoxL4_442TCW.Size = New System.Drawing.Size(76, 24)
        Me.lblBoxL4_442TCW.TabIndex = 24
        Me.lblBoxL4_442TCW.Text = "-"
        Me.lblBoxL4_442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBoxL3_442TCW
        '
        Me.lblBoxL3_442TCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoxL3_442TCW.ForeColor = System.Drawing.Color.Blue
        Me.lblBoxL3_442TCW.Location = New System.Drawing.Point(40, 166)
        Me.lblBoxL3_442TCW.Name = "lblBoxL3_442TCW"
        Me.lblBoxL3_442TCW.Size = New System.Drawing.Size(72, 24)
        Me.lblBoxL3_442TCW.TabIndex = 23
        Me.lblBoxL3_442TCW.Text = "-"
        Me.lblBoxL3_442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBoxL2_442TCW
        '
        Me.lblBoxL2_442TCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoxL2_442TCW.ForeColor = System.Drawing.Color.Blue
        Me.lblBoxL2_442TCW.Location = New System.Drawing.Point(40, 85)
        Me.lblBoxL2_442TCW.Name = "lblBoxL2_442TCW"
        Me.lblBoxL2_442TCW.Size = New System.Drawing.Size(72, 24)
        Me.lblBoxL2_442TCW.TabIndex = 22
        Me.lblBoxL2_442TCW.Text = "-"
        Me.lblBoxL2_442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBoxL1_442TCW
        '
        Me.lblBoxL1_442TCW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoxL1_442TCW.ForeColor = System.Drawing.Color.Blue
        Me.lblBoxL1_442TCW.Location = New System.Drawing.Point(40, 3)
        Me.lblBoxL1_442TCW.Name = "lblBoxL1_442TCW"
        Me.lblBoxL1_442TCW.Size = New System.Drawing.Size(72, 24)
        Me.lblBoxL1_442TCW.TabIndex = 21
        Me.lblBoxL1_442TCW.Text = "-"
        Me.lblBoxL1_442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl442TCWDisplayRightRow
        '
        Me.pnl442TCWDisplayRightRow.BackColor = System.Drawing.Color.Gainsboro
        Me.pnl442TCWDisplayRightRow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl442TCWDisplayRightRow.Controls.Add(Me.pBoxL9_442TCW)
        Me.pnl442TCWDisplayRightRow.Controls.Add(Me.pBoxL8_442TCW)
        Me.pnl442TCWDisplayRightRow.Controls.Add(Me.pBoxL7_442TCW)
        Me.pnl442TCWDisplayRightRow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnl442TCWDisplayRightRow.ForeColor = System.Drawing.Color.DarkOrange
        Me.pnl442TCWDisplayRightRow.Location = New System.Drawing.Point(236, 2)
        Me.pnl442TCWDisplayRightRow.Name = "pnl442TCWDisplayRightRow"
        Me.pnl442TCWDisplayRightRow.Size = New System.Drawing.Size(32, 190)
        Me.pnl442TCWDisplayRightRow.TabIndex = 20
        '
        'pBoxL9_442TCW
        '
        Me.pBoxL9_442TCW.AccessibleDescription = "ON"
        Me.pBoxL9_442TCW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pBoxL9_442TCW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxL9_442TCW.Location = New System.Drawing.Point(3, 163)
        Me.pBoxL9_442TCW.Name = "pBoxL9_442TCW"
        Me.pBoxL9_442TCW.Size = New System.Drawing.Size(24, 24)
        Me.pBoxL9_442TCW.TabIndex = 17
        Me.pBoxL9_442TCW.TabStop = False
        '
        'pBoxL8_442TCW
        '
        Me.pBoxL8_442TCW.AccessibleDescription = "OFF"
        Me.pBoxL8_442TCW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pBoxL8_442TCW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxL8_442TCW.Location = New System.Drawing.Point(3, 82)
        Me.pBoxL8_442TCW.Name = "pBoxL8_442TCW"
        Me.pBoxL8_442TCW.Size = New System.Drawing.Size(24, 24)
        Me.pBoxL8_442TCW.TabIndex = 16
        Me.pBoxL8_442TCW.TabStop = False
        '
        'pBoxL7_442TCW
        '
        Me.pBoxL7_442TCW.AccessibleDescription = "ON"
        Me.pBoxL7_442TCW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxL7_442TCW.Location = New System.Drawing.Point(3, 1)
        Me.pBoxL7_442TCW.Name = "pBoxL7_442TCW"
        Me.pBoxL7_442TCW.Size = New System.Drawing.Size(24, 24)
        Me.pBoxL7_442TCW.TabIndex = 15
        Me.pBoxL7_442TCW.TabStop = False
        '
        'pnl442TCWDisplayCenterRow
        '
        Me.pnl442TCWDisplayCenterRow.BackColor = System.Drawing.Color.Gainsboro
        Me.pnl442TCWDisplayCenterRow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl442TCWDisplayCenterRow.Controls.Add(Me.pBoxL6_442TCW)
        Me.pnl442TCWDisplayCenterRow.Controls.Add(Me.pBoxL5_442TCW)
        Me.pnl442TCWDisplayCenterRow.Controls.Add(Me.pBoxL4_442TCW)
        Me.pnl442TCWDisplayCenterRow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnl442TCWDisplayCenterRow.Location = New System.Drawing.Point(118, 2)
        Me.pnl442TCWDisplayCenterRow.Name = "pnl442TCWDisplayCenterRow"
        Me.pnl442TCWDisplayCenterRow.Size = New System.Drawing.Size(32, 190)
        Me.pnl442TCWDisplayCenterRow.TabIndex = 19
        '
        'pBoxL6_442TCW
        '
        Me.pBoxL6_442TCW.AccessibleDescription = "ON"
        Me.pBoxL6_442TCW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pBoxL6_442TCW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxL6_442TCW.Location = New System.Drawing.Point(3, 163)
        Me.pBoxL6_442TCW.Name = "pBoxL6_442TCW"
        Me.pBoxL6_442TCW.Size = New System.Drawing.Size(24, 24)
        Me.pBoxL6_442TCW.TabIndex = 14
        Me.pBoxL6_442TCW.TabStop = False
        '
        'pBoxL5_442TCW
        '
        Me.pBoxL5_442TCW.AccessibleDescription = "OFF"
        Me.pBoxL5_442TCW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pBoxL5_442TCW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxL5_442TCW.Location = New System.Drawing.Point(3, 82)
        Me.pBoxL5_442TCW.Name = "pBoxL5_442TCW"
        Me.pBoxL5_442TCW.Size = New System.Drawing.Size(24, 24)
        Me.pBoxL5_442TCW.TabIndex = 13
        Me.pBoxL5_442TCW.TabStop = False
        '
        'pBoxL4_442TCW
        '
        Me.pBoxL4_442TCW.AccessibleDescription = "ON"
        Me.pBoxL4_442TCW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxL4_442TCW.Location = New System.Drawing.Point(3, 1)
        Me.pBoxL4_442TCW.Name = "pBoxL4_442TCW"
        Me.pBoxL4_442TCW.Size = New System.Drawing.Size(24, 24)
        Me.pBoxL4_442TCW.TabIndex = 12
        Me.pBoxL4_442TCW.TabStop = False
        '
        'pnl442TCWDisplayLeftRow
        '
        Me.pnl442TCWDisplayLeftRow.BackColor = System.Drawing.Color.Gainsboro
        Me.pnl442TCWDisplayLeftRow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl442TCWDisplayLeftRow.Controls.Add(Me.pBoxL3_442TCW)
        Me.pnl442TCWDisplayLeftRow.Controls.Add(Me.pBoxL2_442TCW)
        Me.pnl442TCWDisplayLeftRow.Controls.Add(Me.pBoxL1_442TCW)
        Me.pnl442TCWDisplayLeftRow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnl442TCWDisplayLeftRow.Location = New System.Drawing.Point(5, 2)
        Me.pnl442TCWDisplayLeftRow.Name = "pnl442TCWDisplayLeftRow"
        Me.pnl442TCWDisplayLeftRow.Size = New System.Drawing.Size(32, 190)
        Me.pnl442TCWDisplayLeftRow.TabIndex = 18
        '
        'pBoxL3_442TCW
        '
        Me.pBoxL3_442TCW.AccessibleDescription = "ON"
        Me.pBoxL3_442TCW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pBoxL3_442TCW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxL3_442TCW.Location = New System.Drawing.Point(3, 163)
        Me.pBoxL3_442TCW.Name = "pBoxL3_442TCW"
        Me.pBoxL3_442TCW.Size = New System.Drawing.Size(24, 24)
        Me.pBoxL3_442TCW.TabIndex = 11
        Me.pBoxL3_442TCW.TabStop = False
        '
        'pBoxL2_442TCW
        '
        Me.pBoxL2_442TCW.AccessibleDescription = "OFF"
        Me.pBoxL2_442TCW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pBoxL2_442TCW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxL2_442TCW.Location = New System.Drawing.Point(3, 82)
        Me.pBoxL2_442TCW.Name = "pBoxL2_442TCW"
        Me.pBoxL2_442TCW.Size = New System.Drawing.Size(24, 24)
        Me.pBoxL2_442TCW.TabIndex = 10
        Me.pBoxL2_442TCW.TabStop = False
        '
        'pBoxL1_442TCW
        '
        Me.pBoxL1_442TCW.AccessibleDescription = "ON"
        Me.pBoxL1_442TCW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxL1_442TCW.Location = New System.Drawing.Point(3, 1)
        Me.pBoxL1_442TCW.Name = "pBoxL1_442TCW"
        Me.pBoxL1_442TCW.Size = New System.Drawing.Size(24, 24)
        Me.pBoxL1_442TCW.TabIndex = 9
        Me.pBoxL1_442TCW.TabStop = False
        '
        'grp442TCW
        '
        Me.grp442TCW.Controls.Add(Me.lblErrConfLine2442TCW)
        Me.grp442TCW.Controls.Add(Me.lblErrConfLine1442TCW)
        Me.grp442TCW.Controls.Add(Me.Panel1)
        Me.grp442TCW.Controls.Add(Me.grp442TCWBtnSettings)
        Me.grp442TCW.Controls.Add(Me.GroupBox2)
        Me.grp442TCW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grp442TCW.ForeColor = System.Drawing.Color.Red
        Me.grp442TCW.Location = New System.Drawing.Point(544, 2)

    End Sub

End Class
