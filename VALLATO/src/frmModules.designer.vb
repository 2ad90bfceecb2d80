Partial Class frmModules
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'cmbParam4Ch1
        '
        Me.cmbParam4Ch1.TabIndex = 5
        '
        'cmbParam5Ch1
        '
        Me.cmbParam5Ch1.BackColor = System.Drawing.Color.Black
        Me.cmbParam5Ch1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam5Ch1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam5Ch1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam5Ch1.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam5Ch1.FormattingEnabled = True
        Me.cmbParam5Ch1.Location = New System.Drawing.Point(21, 172)
        Me.cmbParam5Ch1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam5Ch1.Name = "cmbParam5Ch1"
        Me.cmbParam5Ch1.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam5Ch1.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label7.Location = New System.Drawing.Point(3, 212)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 15)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "6"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label8.Location = New System.Drawing.Point(3, 176)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 15)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(3, 140)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "4"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(3, 104)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 15)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Location = New System.Drawing.Point(3, 68)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(3, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 15)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.grpAddress2)
        Me.TabPage2.Controls.Add(Me.grpFunzioni2)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(748, 259)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Canale 2"
        '
        'grpAddress2
        '
        Me.grpAddress2.BackColor = System.Drawing.Color.Transparent
        Me.grpAddress2.Controls.Add(Me.lblWarningCh2)
        Me.grpAddress2.Controls.Add(Me.chkBroadCh2)
        Me.grpAddress2.Controls.Add(Me.AddLCh2)
        Me.grpAddress2.Controls.Add(Me.AddHCh2)
        Me.grpAddress2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAddress2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.grpAddress2.Location = New System.Drawing.Point(5, 6)
        Me.grpAddress2.Margin = New System.Windows.Forms.Padding(4)
        Me.grpAddress2.Name = "grpAddress2"
        Me.grpAddress2.Padding = New System.Windows.Forms.Padding(4)
        Me.grpAddress2.Size = New System.Drawing.Size(344, 154)
        Me.grpAddress2.TabIndex = 15
        Me.grpAddress2.TabStop = False
        Me.grpAddress2.Text = "Indirizzo Canale"
        '
        'lblWarningCh2
        '
        Me.lblWarningCh2.BackColor = System.Drawing.Color.Yellow
        Me.lblWarningCh2.ForeColor = System.Drawing.Color.Blue
        Me.lblWarningCh2.Location = New System.Drawing.Point(7, 131)
        Me.lblWarningCh2.Name = "lblWarningCh2"
        Me.lblWarningCh2.Size = New System.Drawing.Size(331, 18)
        Me.lblWarningCh2.TabIndex = 14
        Me.lblWarningCh2.Text = "testo.."
        Me.lblWarningCh2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWarningCh2.Visible = False
        '
        'chkBroadCh2
        '
        Me.chkBroadCh2.AutoSize = True
        Me.chkBroadCh2.Location = New System.Drawing.Point(12, 112)
        Me.chkBroadCh2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkBroadCh2.Name = "chkBroadCh2"
        Me.chkBroadCh2.Size = New System.Drawing.Size(202, 19)
        Me.chkBroadCh2.TabIndex = 12
        Me.chkBroadCh2.Text = "Utilizza Indirizzamento Famiglie"
        Me.chkBroadCh2.UseVisualStyleBackColor = True
        '
        'AddLCh2
        '
        Me.AddLCh2.BackColor = System.Drawing.Color.Black
        Me.AddLCh2.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        Me.AddLCh2.ForeColor = System.Drawing.Color.Yellow
        Me.AddLCh2.Hexadecimal = True
        Me.AddLCh2.Location = New System.Drawing.Point(176, 22)
        Me.AddLCh2.Margin = New System.Windows.Forms.Padding(4)
        Me.AddLCh2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.AddLCh2.Name = "AddLCh2"
        Me.AddLCh2.Size = New System.Drawing.Size(100, 85)
        Me.AddLCh2.TabIndex = 1
        Me.AddLCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AddHCh2
        '
        Me.AddHCh2.BackColor = System.Drawing.Color.Black
        Me.AddHCh2.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        Me.AddHCh2.ForeColor = System.Drawing.Color.Yellow
        Me.AddHCh2.Hexadecimal = True
        Me.AddHCh2.Location = New System.Drawing.Point(68, 22)
        Me.AddHCh2.Margin = New System.Windows.Forms.Padding(4)
        Me.AddHCh2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.AddHCh2.Name = "AddHCh2"
        Me.AddHCh2.Size = New System.Drawing.Size(100, 85)
        Me.AddHCh2.TabIndex = 0
        Me.AddHCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpFunzioni2
        '
        Me.grpFunzioni2.BackColor = System.Drawing.Color.Transparent
        Me.grpFunzioni2.Controls.Add(Me.chkNoFunzioni2)
        Me.grpFunzioni2.Controls.Add(Me.cmbFunzioneCh2)
        Me.grpFunzioni2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFunzioni2.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpFunzioni2.Location = New System.Drawing.Point(5, 165)
        Me.grpFunzioni2.Margin = New System.Windows.Forms.Padding(4)
        Me.grpFunzioni2.Name = "grpFunzioni2"
        Me.grpFunzioni2.Padding = New System.Windows.Forms.Padding(4)
        Me.grpFunzioni2.Size = New System.Drawing.Size(344, 83)
        Me.grpFunzioni2.TabIndex = 14
        Me.grpFunzioni2.TabStop = False
        Me.grpFunzioni2.Text = "Funzioni programmabili"
        '
        'chkNoFunzioni2
        '
        Me.chkNoFunzioni2.AutoCheck = False
        Me.chkNoFunzioni2.AutoSize = True
        Me.chkNoFunzioni2.Location = New System.Drawing.Point(12, 58)
        Me.chkNoFunzioni2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNoFunzioni2.Name = "chkNoFunzioni2"
        Me.chkNoFunzioni2.Size = New System.Drawing.Size(194, 19)
        Me.chkNoFunzioni2.TabIndex = 11
        Me.chkNoFunzioni2.Text = "Solo Funzione (01) Disponibile"
        Me.chkNoFunzioni2.UseVisualStyleBackColor = True
        '
        'cmbFunzioneCh2
        '
        Me.cmbFunzioneCh2.BackColor = System.Drawing.Color.Black
        Me.cmbFunzioneCh2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFunzioneCh2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbFunzioneCh2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFunzioneCh2.ForeColor = System.Drawing.Color.Yellow
        Me.cmbFunzioneCh2.FormattingEnabled = True
        Me.cmbFunzioneCh2.Location = New System.Drawing.Point(6, 26)
        Me.cmbFunzioneCh2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFunzioneCh2.Name = "cmbFunzioneCh2"
        Me.cmbFunzioneCh2.Size = New System.Drawing.Size(330, 23)
        Me.cmbFunzioneCh2.Sorted = True
        Me.cmbFunzioneCh2.TabIndex = 10
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.cmbParam2Ch2)
        Me.GroupBox6.Controls.Add(Me.cmbParam1Ch2)
        Me.GroupBox6.Controls.Add(Me.cmbParam3Ch2)
        Me.GroupBox6.Controls.Add(Me.cmbParam6Ch2)
        Me.GroupBox6.Controls.Add(Me.cmbParam4Ch2)
        Me.GroupBox6.Controls.Add(Me.cmbParam5Ch2)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox6.Location = New System.Drawing.Point(358, 6)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(381, 242)
        Me.GroupBox6.TabIndex = 13
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Parametri di impostazione"
        '
        'cmbParam2Ch2
        '
        Me.cmbParam2Ch2.BackColor = System.Drawing.Color.Black
        Me.cmbParam2Ch2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam2Ch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam2Ch2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam2Ch2.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam2Ch2.FormattingEnabled = True
        Me.cmbParam2Ch2.Location = New System.Drawing.Point(21, 64)
        Me.cmbParam2Ch2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam2Ch2.Name = "cmbParam2Ch2"
        Me.cmbParam2Ch2.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam2Ch2.TabIndex = 3
        '
        'cmbParam1Ch2
        '
        Me.cmbParam1Ch2.BackColor = System.Drawing.Color.Black
        Me.cmbParam1Ch2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam1Ch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam1Ch2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam1Ch2.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam1Ch2.FormattingEnabled = True
        Me.cmbParam1Ch2.Location = New System.Drawing.Point(21, 28)
        Me.cmbParam1Ch2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam1Ch2.Name = "cmbParam1Ch2"
        Me.cmbParam1Ch2.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam1Ch2.TabIndex = 2
        '
        'cmbParam3Ch2
        '
        Me.cmbParam3Ch2.BackColor = System.Drawing.Color.Black
        Me.cmbParam3Ch2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam3Ch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam3Ch2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam3Ch2.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam3Ch2.FormattingEnabled = True
        Me.cmbParam3Ch2.Location = New System.Drawing.Point(21, 100)
        Me.cmbParam3Ch2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam3Ch2.Name = "cmbParam3Ch2"
        Me.cmbParam3Ch2.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam3Ch2.TabIndex = 4
        '
        'cmbParam6Ch2
        '
        Me.cmbParam6Ch2.BackColor = System.Drawing.Color.Black
        Me.cmbParam6Ch2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam6Ch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam6Ch2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam6Ch2.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam6Ch2.FormattingEnabled = True
        Me.cmbParam6Ch2.Location = New System.Drawing.Point(21, 208)
        Me.cmbParam6Ch2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam6Ch2.Name = "cmbParam6Ch2"
        Me.cmbParam6Ch2.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam6Ch2.TabIndex = 7
        '
        'cmbParam4Ch2
        '
        Me.cmbParam4Ch2.BackColor = System.Drawing.Color.Black
        Me.cmbParam4Ch2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam4Ch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam4Ch2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam4Ch2.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam4Ch2.FormattingEnabled = True
        Me.cmbParam4Ch2.Location = New System.Drawing.Point(21, 136)
        Me.cmbParam4Ch2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam4Ch2.Name = "cmbParam4Ch2"
        Me.cmbParam4Ch2.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam4Ch2.TabIndex = 5
        '
        'cmbParam5Ch2
        '
        Me.cmbParam5Ch2.BackColor = System.Drawing.Color.Black
        Me.cmbParam5Ch2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam5Ch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam5Ch2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam5Ch2.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam5Ch2.FormattingEnabled = True
        Me.cmbParam5Ch2.Location = New System.Drawing.Point(21, 172)
        Me.cmbParam5Ch2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam5Ch2.Name = "cmbParam5Ch2"
        Me.cmbParam5Ch2.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam5Ch2.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label13.Location = New System.Drawing.Point(3, 212)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 15)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "6"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label14.Location = New System.Drawing.Point(3, 176)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 15)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "5"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label15.Location = New System.Drawing.Point(3, 140)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 15)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "4"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label16.Location = New System.Drawing.Point(3, 104)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 15)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "3"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label17.Location = New System.Drawing.Point(3, 68)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 15)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label18.Location = New System.Drawing.Point(3, 32)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 15)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "1"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.grpAddress3)
        Me.TabPage3.Controls.Add(Me.grpFunzioni3)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(748, 259)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Canale 3"
        '
        'grpAddress3
        '
        Me.grpAddress3.BackColor = System.Drawing.Color.Transparent
        Me.grpAddress3.Controls.Add(Me.lblWarningCh3)
        Me.grpAddress3.Controls.Add(Me.chkBroadCh3)
        Me.grpAddress3.Controls.Add(Me.AddLCh3)
        Me.grpAddress3.Controls.Add(Me.AddHCh3)
        Me.grpAddress3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAddress3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.grpAddress3.Location = New System.Drawing.Point(5, 6)
        Me.grpAddress3.Margin = New System.Windows.Forms.Padding(4)
        Me.grpAddress3.Name = "grpAddress3"
        Me.grpAddress3.Padding = New System.Windows.Forms.Padding(4)
        Me.grpAddress3.Size = New System.Drawing.Size(344, 154)
        Me.grpAddress3.TabIndex = 15
        Me.grpAddress3.TabStop = False
        Me.grpAddress3.Text = "Indirizzo Canale"
        '
        'lblWarningCh3
        '
        Me.lblWarningCh3.BackColor = System.Drawing.Color.Yellow
        Me.lblWarningCh3.ForeColor = System.Drawing.Color.Blue
        Me.lblWarningCh3.Location = New System.Drawing.Point(7, 131)
        Me.lblWarningCh3.Name = "lblWarningCh3"
        Me.lblWarningCh3.Size = New System.Drawing.Size(331, 18)
        Me.lblWarningCh3.TabIndex = 14
        Me.lblWarningCh3.Text = "testo.."
        Me.lblWarningCh3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWarningCh3.Visible = False
        '
        'chkBroadCh3
        '
        Me.chkBroadCh3.AutoSize = True
        Me.chkBroadCh3.Location = New System.Drawing.Point(12, 112)
        Me.chkBroadCh3.Margin = New System.Windows.Forms.Padding(4)
        Me.chkBroadCh3.Name = "chkBroadCh3"
        Me.chkBroadCh3.Size = New System.Drawing.Size(202, 19)
        Me.chkBroadCh3.TabIndex = 12
        Me.chkBroadCh3.Text = "Utilizza Indirizzamento Famiglie"
        Me.chkBroadCh3.UseVisualStyleBackColor = True
        '
        'AddLCh3
        '
        Me.AddLCh3.BackColor = System.Drawing.Color.Black
        Me.AddLCh3.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        Me.AddLCh3.ForeColor = System.Drawing.Color.Yellow
        Me.AddLCh3.Hexadecimal = True
        Me.AddLCh3.Location = New System.Drawing.Point(176, 22)
        Me.AddLCh3.Margin = New System.Windows.Forms.Padding(4)
        Me.AddLCh3.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.AddLCh3.Name = "AddLCh3"
        Me.AddLCh3.Size = New System.Drawing.Size(100, 85)
        Me.AddLCh3.TabIndex = 1
        Me.AddLCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AddHCh3
        '
        Me.AddHCh3.BackColor = System.Drawing.Color.Black
        Me.AddHCh3.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        Me.AddHCh3.ForeColor = System.Drawing.Color.Yellow
        Me.AddHCh3.Hexadecimal = True
        Me.AddHCh3.Location = New System.Drawing.Point(68, 22)
        Me.AddHCh3.Margin = New System.Windows.Forms.Padding(4)
        Me.AddHCh3.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.AddHCh3.Name = "AddHCh3"
        Me.AddHCh3.Size = New System.Drawing.Size(100, 85)
        Me.AddHCh3.TabIndex = 0
        Me.AddHCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpFunzioni3
        '
        Me.grpFunzioni3.BackColor = System.Drawing.Color.Transparent
        Me.grpFunzioni3.Controls.Add(Me.chkNoFunzioni3)
        Me.grpFunzioni3.Controls.Add(Me.cmbFunzioneCh3)
        Me.grpFunzioni3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFunzioni3.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpFunzioni3.Location = New System.Drawing.Point(5, 165)
        Me.grpFunzioni3.Margin = New System.Windows.Forms.Padding(4)
        Me.grpFunzioni3.Name = "grpFunzioni3"
        Me.grpFunzioni3.Padding = New System.Windows.Forms.Padding(4)
        Me.grpFunzioni3.Size = New System.Drawing.Size(344, 83)
        Me.grpFunzioni3.TabIndex = 14
        Me.grpFunzioni3.TabStop = False
        Me.grpFunzioni3.Text = "Funzioni programmabili"
        '
        'chkNoFunzioni3
        '
        Me.chkNoFunzioni3.AutoCheck = False
        Me.chkNoFunzioni3.AutoSize = True
        Me.chkNoFunzioni3.Location = New System.Drawing.Point(12, 58)
        Me.chkNoFunzioni3.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNoFunzioni3.Name = "chkNoFunzioni3"
        Me.chkNoFunzioni3.Size = New System.Drawing.Size(194, 19)
        Me.chkNoFunzioni3.TabIndex = 11
        Me.chkNoFunzioni3.Text = "Solo Funzione (01) Disponibile"
        Me.chkNoFunzioni3.UseVisualStyleBackColor = True
        '
        'cmbFunzioneCh3
        '
        Me.cmbFunzioneCh3.BackColor = System.Drawing.Color.Black
        Me.cmbFunzioneCh3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFunzioneCh3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbFunzioneCh3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFunzioneCh3.ForeColor = System.Drawing.Color.Yellow
        Me.cmbFunzioneCh3.FormattingEnabled = True
        Me.cmbFunzioneCh3.Location = New System.Drawing.Point(6, 26)
        Me.cmbFunzioneCh3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFunzioneCh3.Name = "cmbFunzioneCh3"
        Me.cmbFunzioneCh3.Size = New System.Drawing.Size(330, 23)
        Me.cmbFunzioneCh3.Sorted = True
        Me.cmbFunzioneCh3.TabIndex = 10
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.cmbParam2Ch3)
        Me.GroupBox9.Controls.Add(Me.cmbParam1Ch3)
        Me.GroupBox9.Controls.Add(Me.cmbParam3Ch3)
        Me.GroupBox9.Controls.Add(Me.cmbParam6Ch3)
        Me.GroupBox9.Controls.Add(Me.cmbParam4Ch3)
        Me.GroupBox9.Controls.Add(Me.cmbParam5Ch3)
        Me.GroupBox9.Controls.Add(Me.Label19)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox9.Location = New System.Drawing.Point(358, 6)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Size = New System.Drawing.Size(381, 242)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Parametri di impostazione"
        '
        'cmbParam2Ch3
        '
        Me.cmbParam2Ch3.BackColor = System.Drawing.Color.Black
        Me.cmbParam2Ch3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam2Ch3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam2Ch3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam2Ch3.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam2Ch3.FormattingEnabled = True
        Me.cmbParam2Ch3.Location = New System.Drawing.Point(21, 64)
        Me.cmbParam2Ch3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam2Ch3.Name = "cmbParam2Ch3"
        Me.cmbParam2Ch3.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam2Ch3.TabIndex = 3
        '
        'cmbParam1Ch3
        '
        Me.cmbParam1Ch3.BackColor = System.Drawing.Color.Black
        Me.cmbParam1Ch3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam1Ch3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam1Ch3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam1Ch3.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam1Ch3.FormattingEnabled = True
        Me.cmbParam1Ch3.Location = New System.Drawing.Point(21, 28)
        Me.cmbParam1Ch3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam1Ch3.Name = "cmbParam1Ch3"
        Me.cmbParam1Ch3.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam1Ch3.TabIndex = 2
        '
        'cmbParam3Ch3
        '
        Me.cmbParam3Ch3.BackColor = System.Drawing.Color.Black
        Me.cmbParam3Ch3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam3Ch3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam3Ch3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam3Ch3.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam3Ch3.FormattingEnabled = True
        Me.cmbParam3Ch3.Location = New System.Drawing.Point(21, 100)
        Me.cmbParam3Ch3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam3Ch3.Name = "cmbParam3Ch3"
        Me.cmbParam3Ch3.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam3Ch3.TabIndex = 4
        '
        'cmbParam6Ch3
        '
        Me.cmbParam6Ch3.BackColor = System.Drawing.Color.Black
        Me.cmbParam6Ch3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam6Ch3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam6Ch3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam6Ch3.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam6Ch3.FormattingEnabled = True
        Me.cmbParam6Ch3.Location = New System.Drawing.Point(21, 208)
        Me.cmbParam6Ch3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam6Ch3.Name = "cmbParam6Ch3"
        Me.cmbParam6Ch3.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam6Ch3.TabIndex = 7
        '
        'cmbParam4Ch3
        '
        Me.cmbParam4Ch3.BackColor = System.Drawing.Color.Black
        Me.cmbParam4Ch3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam4Ch3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam4Ch3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam4Ch3.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam4Ch3.FormattingEnabled = True
        Me.cmbParam4Ch3.Location = New System.Drawing.Point(21, 136)
        Me.cmbParam4Ch3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam4Ch3.Name = "cmbParam4Ch3"
        Me.cmbParam4Ch3.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam4Ch3.TabIndex = 5
        '
        'cmbParam5Ch3
        '
        Me.cmbParam5Ch3.BackColor = System.Drawing.Color.Black
        Me.cmbParam5Ch3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam5Ch3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam5Ch3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam5Ch3.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam5Ch3.FormattingEnabled = True
        Me.cmbParam5Ch3.Location = New System.Drawing.Point(21, 172)
        Me.cmbParam5Ch3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam5Ch3.Name = "cmbParam5Ch3"
        Me.cmbParam5Ch3.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam5Ch3.TabIndex = 6
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label19.Location = New System.Drawing.Point(3, 212)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 15)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "6"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label20.Location = New System.Drawing.Point(3, 176)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 15)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "5"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label21.Location = New System.Drawing.Point(3, 140)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 15)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "4"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label22.Location = New System.Drawing.Point(3, 104)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 15)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "3"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label23.Location = New System.Drawing.Point(3, 68)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 15)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "2"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label24.Location = New System.Drawing.Point(3, 32)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(15, 15)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.grpAddress4)
        Me.TabPage4.Controls.Add(Me.grpFunzioni4)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Size = New System.Drawing.Size(748, 259)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Canale 4"
        '
        'grpAddress4
        '
        Me.grpAddress4.BackColor = System.Drawing.Color.Transparent
        Me.grpAddress4.Controls.Add(Me.lblWarningCh4)
        Me.grpAddress4.Controls.Add(Me.chkBroadCh4)
        Me.grpAddress4.Controls.Add(Me.AddLCh4)
        Me.grpAddress4.Controls.Add(Me.AddHCh4)
        Me.grpAddress4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAddress4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.grpAddress4.Location = New System.Drawing.Point(5, 6)
        Me.grpAddress4.Margin = New System.Windows.Forms.Padding(4)
        Me.grpAddress4.Name = "grpAddress4"
        Me.grpAddress4.Padding = New System.Windows.Forms.Padding(4)
        Me.grpAddress4.Size = New System.Drawing.Size(344, 154)
        Me.grpAddress4.TabIndex = 15
        Me.grpAddress4.TabStop = False
        Me.grpAddress4.Text = "Indirizzo Canale"
        '
        'lblWarningCh4
        '
        Me.lblWarningCh4.BackColor = System.Drawing.Color.Yellow
        Me.lblWarningCh4.ForeColor = System.Drawing.Color.Blue
        Me.lblWarningCh4.Location = New System.Drawing.Point(7, 131)
        Me.lblWarningCh4.Name = "lblWarningCh4"
        Me.lblWarningCh4.Size = New System.Drawing.Size(331, 18)
        Me.lblWarningCh4.TabIndex = 14
        Me.lblWarningCh4.Text = "testo.."
        Me.lblWarningCh4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWarningCh4.Visible = False
        '
        'chkBroadCh4
        '
        Me.chkBroadCh4.AutoSize = True
        Me.chkBroadCh4.Location = New System.Drawing.Point(12, 112)
        Me.chkBroadCh4.Margin = New System.Windows.Forms.Padding(4)
        Me.chkBroadCh4.Name = "chkBroadCh4"
        Me.chkBroadCh4.Size = New System.Drawing.Size(202, 19)
        Me.chkBroadCh4.TabIndex = 12
        Me.chkBroadCh4.Text = "Utilizza Indirizzamento Famiglie"
        Me.chkBroadCh4.UseVisualStyleBackColor = True
        '
        'AddLCh4
        '
        Me.AddLCh4.BackColor = System.Drawing.Color.Black
        Me.AddLCh4.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        Me.AddLCh4.ForeColor = System.Drawing.Color.Yellow
        Me.AddLCh4.Hexadecimal = True
        Me.AddLCh4.Location = New System.Drawing.Point(176, 22)
        Me.AddLCh4.Margin = New System.Windows.Forms.Padding(4)
        Me.AddLCh4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.AddLCh4.Name = "AddLCh4"
        Me.AddLCh4.Size = New System.Drawing.Size(100, 85)
        Me.AddLCh4.TabIndex = 1
        Me.AddLCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AddHCh4
        '
        Me.AddHCh4.BackColor = System.Drawing.Color.Black
        Me.AddHCh4.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        Me.AddHCh4.ForeColor = System.Drawing.Color.Yellow
        Me.AddHCh4.Hexadecimal = True
        Me.AddHCh4.Location = New System.Drawing.Point(68, 22)
        Me.AddHCh4.Margin = New System.Windows.Forms.Padding(4)
        Me.AddHCh4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.AddHCh4.Name = "AddHCh4"
        Me.AddHCh4.Size = New System.Drawing.Size(100, 85)
        Me.AddHCh4.TabIndex = 0
        Me.AddHCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpFunzioni4
        '
        Me.grpFunzioni4.BackColor = System.Drawing.Color.Transparent
        Me.grpFunzioni4.Controls.Add(Me.chkNoFunzioni4)
        Me.grpFunzioni4.Controls.Add(Me.cmbFunzioneCh4)
        Me.grpFunzioni4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFunzioni4.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpFunzioni4.Location = New System.Drawing.Point(5, 165)
        Me.grpFunzioni4.Margin = New System.Windows.Forms.Padding(4)
        Me.grpFunzioni4.Name = "grpFunzioni4"
        Me.grpFunzioni4.Padding = New System.Windows.Forms.Padding(4)
        Me.grpFunzioni4.Size = New System.Drawing.Size(344, 83)
        Me.grpFunzioni4.TabIndex = 14
        Me.grpFunzioni4.TabStop = False
        Me.grpFunzioni4.Text = "Funzioni programmabili"
        '
        'chkNoFunzioni4
        '
        Me.chkNoFunzioni4.AutoCheck = False
        Me.chkNoFunzioni4.AutoSize = True
        Me.chkNoFunzioni4.Location = New System.Drawing.Point(12, 58)
        Me.chkNoFunzioni4.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNoFunzioni4.Name = "chkNoFunzioni4"
        Me.chkNoFunzioni4.Size = New System.Drawing.Size(194, 19)
        Me.chkNoFunzioni4.TabIndex = 11
        Me.chkNoFunzioni4.Text = "Solo Funzione (01) Disponibile"
        Me.chkNoFunzioni4.UseVisualStyleBackColor = True
        '
        'cmbFunzioneCh4
        '
        Me.cmbFunzioneCh4.BackColor = System.Drawing.Color.Black
        Me.cmbFunzioneCh4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFunzioneCh4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbFunzioneCh4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFunzioneCh4.ForeColor = System.Drawing.Color.Yellow
        Me.cmbFunzioneCh4.FormattingEnabled = True
        Me.cmbFunzioneCh4.Location = New System.Drawing.Point(6, 26)
        Me.cmbFunzioneCh4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFunzioneCh4.Name = "cmbFunzioneCh4"
        Me.cmbFunzioneCh4.Size = New System.Drawing.Size(330, 23)
        Me.cmbFunzioneCh4.Sorted = True
        Me.cmbFunzioneCh4.TabIndex = 10
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.cmbParam2Ch4)
        Me.GroupBox12.Controls.Add(Me.cmbParam1Ch4)
        Me.GroupBox12.Controls.Add(Me.cmbParam3Ch4)
        Me.GroupBox12.Controls.Add(Me.cmbParam6Ch4)
        Me.GroupBox12.Controls.Add(Me.cmbParam4Ch4)
        Me.GroupBox12.Controls.Add(Me.cmbParam5Ch4)
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.Label26)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.Label28)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox12.Location = New System.Drawing.Point(358, 6)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Size = New System.Drawing.Size(381, 242)
        Me.GroupBox12.TabIndex = 13
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Parametri di impostazione"
        '
        'cmbParam2Ch4
        '
        Me.cmbParam2Ch4.BackColor = System.Drawing.Color.Black
        Me.cmbParam2Ch4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam2Ch4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam2Ch4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam2Ch4.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam2Ch4.FormattingEnabled = True
        Me.cmbParam2Ch4.Location = New System.Drawing.Point(21, 64)
        Me.cmbParam2Ch4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam2Ch4.Name = "cmbParam2Ch4"
        Me.cmbParam2Ch4.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam2Ch4.TabIndex = 3
        '
        'cmbParam1Ch4
        '
        Me.cmbParam1Ch4.BackColor = System.Drawing.Color.Black
        Me.cmbParam1Ch4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
