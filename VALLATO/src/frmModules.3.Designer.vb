Partial Class frmModules
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'cmbFunzioneCh7
        '
        Me.cmbFunzioneCh7.Size = New System.Drawing.Size(330, 23)
        Me.cmbFunzioneCh7.Sorted = True
        Me.cmbFunzioneCh7.TabIndex = 10
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox21.Controls.Add(Me.cmbParam2Ch7)
        Me.GroupBox21.Controls.Add(Me.cmbParam1Ch7)
        Me.GroupBox21.Controls.Add(Me.cmbParam3Ch7)
        Me.GroupBox21.Controls.Add(Me.cmbParam6Ch7)
        Me.GroupBox21.Controls.Add(Me.cmbParam4Ch7)
        Me.GroupBox21.Controls.Add(Me.cmbParam5Ch7)
        Me.GroupBox21.Controls.Add(Me.Label43)
        Me.GroupBox21.Controls.Add(Me.Label44)
        Me.GroupBox21.Controls.Add(Me.Label45)
        Me.GroupBox21.Controls.Add(Me.Label46)
        Me.GroupBox21.Controls.Add(Me.Label47)
        Me.GroupBox21.Controls.Add(Me.Label48)
        Me.GroupBox21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox21.Location = New System.Drawing.Point(358, 6)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox21.Size = New System.Drawing.Size(381, 242)
        Me.GroupBox21.TabIndex = 13
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Parametri di impostazione"
        '
        'cmbParam2Ch7
        '
        Me.cmbParam2Ch7.BackColor = System.Drawing.Color.Black
        Me.cmbParam2Ch7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam2Ch7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam2Ch7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam2Ch7.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam2Ch7.FormattingEnabled = True
        Me.cmbParam2Ch7.Location = New System.Drawing.Point(21, 64)
        Me.cmbParam2Ch7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam2Ch7.Name = "cmbParam2Ch7"
        Me.cmbParam2Ch7.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam2Ch7.TabIndex = 3
        '
        'cmbParam1Ch7
        '
        Me.cmbParam1Ch7.BackColor = System.Drawing.Color.Black
        Me.cmbParam1Ch7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam1Ch7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam1Ch7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam1Ch7.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam1Ch7.FormattingEnabled = True
        Me.cmbParam1Ch7.Location = New System.Drawing.Point(21, 28)
        Me.cmbParam1Ch7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam1Ch7.Name = "cmbParam1Ch7"
        Me.cmbParam1Ch7.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam1Ch7.TabIndex = 2
        '
        'cmbParam3Ch7
        '
        Me.cmbParam3Ch7.BackColor = System.Drawing.Color.Black
        Me.cmbParam3Ch7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam3Ch7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam3Ch7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam3Ch7.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam3Ch7.FormattingEnabled = True
        Me.cmbParam3Ch7.Location = New System.Drawing.Point(21, 100)
        Me.cmbParam3Ch7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam3Ch7.Name = "cmbParam3Ch7"
        Me.cmbParam3Ch7.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam3Ch7.TabIndex = 4
        '
        'cmbParam6Ch7
        '
        Me.cmbParam6Ch7.BackColor = System.Drawing.Color.Black
        Me.cmbParam6Ch7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam6Ch7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam6Ch7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam6Ch7.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam6Ch7.FormattingEnabled = True
        Me.cmbParam6Ch7.Location = New System.Drawing.Point(21, 208)
        Me.cmbParam6Ch7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam6Ch7.Name = "cmbParam6Ch7"
        Me.cmbParam6Ch7.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam6Ch7.TabIndex = 7
        '
        'cmbParam4Ch7
        '
        Me.cmbParam4Ch7.BackColor = System.Drawing.Color.Black
        Me.cmbParam4Ch7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam4Ch7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam4Ch7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam4Ch7.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam4Ch7.FormattingEnabled = True
        Me.cmbParam4Ch7.Location = New System.Drawing.Point(21, 136)
        Me.cmbParam4Ch7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam4Ch7.Name = "cmbParam4Ch7"
        Me.cmbParam4Ch7.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam4Ch7.TabIndex = 5
        '
        'cmbParam5Ch7
        '
        Me.cmbParam5Ch7.BackColor = System.Drawing.Color.Black
        Me.cmbParam5Ch7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam5Ch7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam5Ch7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam5Ch7.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam5Ch7.FormattingEnabled = True
        Me.cmbParam5Ch7.Location = New System.Drawing.Point(21, 172)
        Me.cmbParam5Ch7.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam5Ch7.Name = "cmbParam5Ch7"
        Me.cmbParam5Ch7.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam5Ch7.TabIndex = 6
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label43.Location = New System.Drawing.Point(3, 212)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(15, 15)
        Me.Label43.TabIndex = 15
        Me.Label43.Text = "6"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label44.Location = New System.Drawing.Point(3, 176)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(15, 15)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "5"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label45.Location = New System.Drawing.Point(3, 140)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(15, 15)
        Me.Label45.TabIndex = 13
        Me.Label45.Text = "4"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label46.Location = New System.Drawing.Point(3, 104)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(15, 15)
        Me.Label46.TabIndex = 12
        Me.Label46.Text = "3"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label47.Location = New System.Drawing.Point(3, 68)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(15, 15)
        Me.Label47.TabIndex = 11
        Me.Label47.Text = "2"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label48.Location = New System.Drawing.Point(3, 32)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(15, 15)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "1"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Black
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage8.Controls.Add(Me.GroupBox22)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        Me.TabPage8.Controls.Add(Me.GroupBox24)
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Size = New System.Drawing.Size(748, 259)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Canale 8"
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox22.Controls.Add(Me.lblWarningCh8)
        Me.GroupBox22.Controls.Add(Me.chkBroadCh8)
        Me.GroupBox22.Controls.Add(Me.AddLCh8)
        Me.GroupBox22.Controls.Add(Me.AddHCh8)
        Me.GroupBox22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox22.Location = New System.Drawing.Point(5, 6)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox22.Size = New System.Drawing.Size(344, 154)
        Me.GroupBox22.TabIndex = 15
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Indirizzo Canale"
        '
        'lblWarningCh8
        '
        Me.lblWarningCh8.BackColor = System.Drawing.Color.Yellow
        Me.lblWarningCh8.ForeColor = System.Drawing.Color.Blue
        Me.lblWarningCh8.Location = New System.Drawing.Point(7, 131)
        Me.lblWarningCh8.Name = "lblWarningCh8"
        Me.lblWarningCh8.Size = New System.Drawing.Size(331, 18)
        Me.lblWarningCh8.TabIndex = 14
        Me.lblWarningCh8.Text = "testo.."
        Me.lblWarningCh8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWarningCh8.Visible = False
        '
        'chkBroadCh8
        '
        Me.chkBroadCh8.AutoSize = True
        Me.chkBroadCh8.Location = New System.Drawing.Point(12, 112)
        Me.chkBroadCh8.Margin = New System.Windows.Forms.Padding(4)
        Me.chkBroadCh8.Name = "chkBroadCh8"
        Me.chkBroadCh8.Size = New System.Drawing.Size(202, 19)
        Me.chkBroadCh8.TabIndex = 12
        Me.chkBroadCh8.Text = "Utilizza Indirizzamento Famiglie"
        Me.chkBroadCh8.UseVisualStyleBackColor = True
        '
        'AddLCh8
        '
        Me.AddLCh8.BackColor = System.Drawing.Color.Black
        Me.AddLCh8.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddLCh8.ForeColor = System.Drawing.Color.Yellow
        Me.AddLCh8.Hexadecimal = True
        Me.AddLCh8.Location = New System.Drawing.Point(176, 22)
        Me.AddLCh8.Margin = New System.Windows.Forms.Padding(4)
        Me.AddLCh8.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.AddLCh8.Name = "AddLCh8"
        Me.AddLCh8.Size = New System.Drawing.Size(100, 85)
        Me.AddLCh8.TabIndex = 1
        Me.AddLCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AddHCh8
        '
        Me.AddHCh8.BackColor = System.Drawing.Color.Black
        Me.AddHCh8.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddHCh8.ForeColor = System.Drawing.Color.Yellow
        Me.AddHCh8.Hexadecimal = True
        Me.AddHCh8.Location = New System.Drawing.Point(68, 22)
        Me.AddHCh8.Margin = New System.Windows.Forms.Padding(4)
        Me.AddHCh8.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.AddHCh8.Name = "AddHCh8"
        Me.AddHCh8.Size = New System.Drawing.Size(100, 85)
        Me.AddHCh8.TabIndex = 0
        Me.AddHCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox23.Controls.Add(Me.chkNoFunzioni8)
        Me.GroupBox23.Controls.Add(Me.cmbFunzioneCh8)
        Me.GroupBox23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.GroupBox23.Location = New System.Drawing.Point(5, 165)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Size = New System.Drawing.Size(344, 83)
        Me.GroupBox23.TabIndex = 14
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Funzioni programmabili"
        '
        'chkNoFunzioni8
        '
        Me.chkNoFunzioni8.AutoCheck = False
        Me.chkNoFunzioni8.AutoSize = True
        Me.chkNoFunzioni8.Location = New System.Drawing.Point(12, 58)
        Me.chkNoFunzioni8.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNoFunzioni8.Name = "chkNoFunzioni8"
        Me.chkNoFunzioni8.Size = New System.Drawing.Size(194, 19)
        Me.chkNoFunzioni8.TabIndex = 11
        Me.chkNoFunzioni8.Text = "Solo Funzione (01) Disponibile"
        Me.chkNoFunzioni8.UseVisualStyleBackColor = True
        '
        'cmbFunzioneCh8
        '
        Me.cmbFunzioneCh8.BackColor = System.Drawing.Color.Black
        Me.cmbFunzioneCh8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFunzioneCh8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbFunzioneCh8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbFunzioneCh8.ForeColor = System.Drawing.Color.Yellow
        Me.cmbFunzioneCh8.FormattingEnabled = True
        Me.cmbFunzioneCh8.Location = New System.Drawing.Point(6, 26)
        Me.cmbFunzioneCh8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFunzioneCh8.Name = "cmbFunzioneCh8"
        Me.cmbFunzioneCh8.Size = New System.Drawing.Size(330, 23)
        Me.cmbFunzioneCh8.Sorted = True
        Me.cmbFunzioneCh8.TabIndex = 10
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox24.Controls.Add(Me.cmbParam2Ch8)
        Me.GroupBox24.Controls.Add(Me.cmbParam1Ch8)
        Me.GroupBox24.Controls.Add(Me.cmbParam3Ch8)
        Me.GroupBox24.Controls.Add(Me.cmbParam6Ch8)
        Me.GroupBox24.Controls.Add(Me.cmbParam4Ch8)
        Me.GroupBox24.Controls.Add(Me.cmbParam5Ch8)
        Me.GroupBox24.Controls.Add(Me.Label49)
        Me.GroupBox24.Controls.Add(Me.Label50)
        Me.GroupBox24.Controls.Add(Me.Label51)
        Me.GroupBox24.Controls.Add(Me.Label52)
        Me.GroupBox24.Controls.Add(Me.Label53)
        Me.GroupBox24.Controls.Add(Me.Label54)
        Me.GroupBox24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.GroupBox24.Location = New System.Drawing.Point(358, 6)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox24.Size = New System.Drawing.Size(381, 242)
        Me.GroupBox24.TabIndex = 13
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Parametri di impostazione"
        '
        'cmbParam2Ch8
        '
        Me.cmbParam2Ch8.BackColor = System.Drawing.Color.Black
        Me.cmbParam2Ch8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam2Ch8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam2Ch8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam2Ch8.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam2Ch8.FormattingEnabled = True
        Me.cmbParam2Ch8.Location = New System.Drawing.Point(21, 64)
        Me.cmbParam2Ch8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam2Ch8.Name = "cmbParam2Ch8"
        Me.cmbParam2Ch8.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam2Ch8.TabIndex = 3
        '
        'cmbParam1Ch8
        '
        Me.cmbParam1Ch8.BackColor = System.Drawing.Color.Black
        Me.cmbParam1Ch8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam1Ch8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam1Ch8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam1Ch8.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam1Ch8.FormattingEnabled = True
        Me.cmbParam1Ch8.Location = New System.Drawing.Point(21, 28)
        Me.cmbParam1Ch8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam1Ch8.Name = "cmbParam1Ch8"
        Me.cmbParam1Ch8.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam1Ch8.TabIndex = 2
        '
        'cmbParam3Ch8
        '
        Me.cmbParam3Ch8.BackColor = System.Drawing.Color.Black
        Me.cmbParam3Ch8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam3Ch8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam3Ch8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam3Ch8.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam3Ch8.FormattingEnabled = True
        Me.cmbParam3Ch8.Location = New System.Drawing.Point(21, 100)
        Me.cmbParam3Ch8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam3Ch8.Name = "cmbParam3Ch8"
        Me.cmbParam3Ch8.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam3Ch8.TabIndex = 4
        '
        'cmbParam6Ch8
        '
        Me.cmbParam6Ch8.BackColor = System.Drawing.Color.Black
        Me.cmbParam6Ch8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam6Ch8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam6Ch8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam6Ch8.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam6Ch8.FormattingEnabled = True
        Me.cmbParam6Ch8.Location = New System.Drawing.Point(21, 208)
        Me.cmbParam6Ch8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam6Ch8.Name = "cmbParam6Ch8"
        Me.cmbParam6Ch8.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam6Ch8.TabIndex = 7
        '
        'cmbParam4Ch8
        '
        Me.cmbParam4Ch8.BackColor = System.Drawing.Color.Black
        Me.cmbParam4Ch8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam4Ch8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam4Ch8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam4Ch8.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam4Ch8.FormattingEnabled = True
        Me.cmbParam4Ch8.Location = New System.Drawing.Point(21, 136)
        Me.cmbParam4Ch8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam4Ch8.Name = "cmbParam4Ch8"
        Me.cmbParam4Ch8.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam4Ch8.TabIndex = 5
        '
        'cmbParam5Ch8
        '
        Me.cmbParam5Ch8.BackColor = System.Drawing.Color.Black
        Me.cmbParam5Ch8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam5Ch8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam5Ch8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmbParam5Ch8.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam5Ch8.FormattingEnabled = True
        Me.cmbParam5Ch8.Location = New System.Drawing.Point(21, 172)
        Me.cmbParam5Ch8.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam5Ch8.Name = "cmbParam5Ch8"
        Me.cmbParam5Ch8.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam5Ch8.TabIndex = 6
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label49.Location = New System.Drawing.Point(3, 212)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(15, 15)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "6"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label50.Location = New System.Drawing.Point(3, 176)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(15, 15)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "5"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label51.Location = New System.Drawing.Point(3, 140)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(15, 15)
        Me.Label51.TabIndex = 13
        Me.Label51.Text = "4"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label52.Location = New System.Drawing.Point(3, 104)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 15)
        Me.Label52.TabIndex = 12
        Me.Label52.Text = "3"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label53.Location = New System.Drawing.Point(3, 68)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(15, 15)
        Me.Label53.TabIndex = 11
        Me.Label53.Text = "2"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label54.Location = New System.Drawing.Point(3, 32)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(15, 15)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "1"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpDescr
        '
        Me.grpDescr.Controls.Add(Me.btnNoDescr)
        Me.grpDescr.Controls.Add(Me.grpCH8)
        Me.grpDescr.Controls.Add(Me.grpCH4)
        Me.grpDescr.Controls.Add(Me.grpCH7)
        Me.grpDescr.Controls.Add(Me.grpCH3)
        Me.grpDescr.Controls.Add(Me.grpCH6)
        Me.grpDescr.Controls.Add(Me.grpCH2)
        Me.grpDescr.Controls.Add(Me.grpCH5)
        Me.grpDescr.Controls.Add(Me.grpCH1)
        Me.grpDescr.Controls.Add(Me.btnAddDescr)
        Me.grpDescr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDescr.ForeColor = System.Drawing.Color.Red
        Me.grpDescr.Location = New System.Drawing.Point(1, 3)
        Me.grpDescr.Margin = New System.Windows.Forms.Padding(4)
        Me.grpDescr.Name = "grpDescr"
        Me.grpDescr.Padding = New System.Windows.Forms.Padding(4)
        Me.grpDescr.Size = New System.Drawing.Size(929, 338)
        Me.grpDescr.TabIndex = 9
        Me.grpDescr.TabStop = False
        Me.grpDescr.Text = "Descrizione relativa alla finalità d'uso del dispositivo (per ogni canale)"
        Me.grpDescr.Visible = False
        '
        'btnNoDescr
        '
        Me.btnNoDescr.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnNoDescr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNoDescr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoDescr.ForeColor = System.Drawing.Color.Red
        Me.btnNoDescr.Image = My.Resources.Resources.isError
        Me.btnNoDescr.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNoDescr.Location = New System.Drawing.Point(13, 259)
        Me.btnNoDescr.Margin = New System.Windows.Forms.Padding(4)
        Me.btnNoDescr.Name = "btnNoDescr"
        Me.btnNoDescr.Size = New System.Drawing.Size(439, 72)
        Me.btnNoDescr.TabIndex = 10
        Me.btnNoDescr.Text = "Nessuna descrizione supplementare"
        Me.btnNoDescr.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNoDescr.UseVisualStyleBackColor = False
        '
        'grpCH8
        '
        Me.grpCH8.Controls.Add(Me.tBoxCh8)
        Me.grpCH8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCH8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grpCH8.Location = New System.Drawing.Point(474, 197)
        Me.grpCH8.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCH8.Name = "grpCH8"
        Me.grpCH8.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCH8.Size = New System.Drawing.Size(439, 52)
        Me.grpCH8.TabIndex = 8
        Me.grpCH8.TabStop = False
        Me.grpCH8.Text = "Canale 8"
        '
        'tBoxCh8
        '
        Me.tBoxCh8.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.tBoxCh8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tBoxCh8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBoxCh8.ForeColor = System.Drawing.Color.Yellow
        Me.tBoxCh8.Location = New System.Drawing.Point(9, 20)
        Me.tBoxCh8.Margin = New System.Windows.Forms.Padding(4)
        Me.tBoxCh8.MaxLength = 40
        Me.tBoxCh8.Name = "tBoxCh8"
        Me.tBoxCh8.Size = New System.Drawing.Size(421, 22)
        Me.tBoxCh8.TabIndex = 8
        Me.tBoxCh8.Text = "1234567890123456789012345678901234567890"
        '
        'grpCH4
        '
        Me.grpCH4.Controls.Add(Me.tBoxCh4)
        Me.grpCH4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCH4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grpCH4.Location = New System.Drawing.Point(13, 197)
        Me.grpCH4.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCH4.Name = "grpCH4"
        Me.grpCH4.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCH4.Size = New System.Drawing.Size(439, 52)
        Me.grpCH4.TabIndex = 4
        Me.grpCH4.TabStop = False
        Me.grpCH4.Text = "Canale 4"
        '
        'tBoxCh4
        '
        Me.tBoxCh4.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.tBoxCh4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tBoxCh4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBoxCh4.ForeColor = System.Drawing.Color.Yellow
        Me.tBoxCh4.Location = New System.Drawing.Point(8, 20)
        Me.tBoxCh4.Margin = New System.Windows.Forms.Padding(4)
        Me.tBoxCh4.MaxLength = 40
        Me.tBoxCh4.Name = "tBoxCh4"
        Me.tBoxCh4.Size = New System.Drawing.Size(421, 22)
        Me.tBoxCh4.TabIndex = 4
        Me.tBoxCh4.Text = "1234567890123456789012345678901234567890"
        '
        'grpCH7
        '
        Me.grpCH7.Controls.Add(Me.tBoxCh7)
        Me.grpCH7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCH7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grpCH7.Location = New System.Drawing.Point(474, 138)
        Me.grpCH7.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCH7.Name = "grpCH7"
        Me.grpCH7.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCH7.Size = New System.Drawing.Size(439, 52)
        Me.grpCH7.TabIndex = 7
        Me.grpCH7.TabStop = False
        Me.grpCH7.Text = "Canale 7"
        '
        'tBoxCh7
        '
        Me.tBoxCh7.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.tBoxCh7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tBoxCh7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBoxCh7.ForeColor = System.Drawing.Color.Yellow
        Me.tBoxCh7.Location = New System.Drawing.Point(9, 20)
        Me.tBoxCh7.Margin = New System.Windows.Forms.Padding(4)
        Me.tBoxCh7.MaxLength = 40
        Me.tBoxCh7.Name = "tBoxCh7"
        Me.tBoxCh7.Size = New System.Drawing.Size(421, 22)
        Me.tBoxCh7.TabIndex = 7
        Me.tBoxCh7.Text = "1234567890123456789012345678901234567890"
        '
        'grpCH3
        '
        Me.grpCH3.Controls.Add(Me.tBoxCh3)
        Me.grpCH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCH3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grpCH3.Location = New System.Drawing.Point(13, 138)
        Me.grpCH3.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCH3.Name = "grpCH3"
        Me.grpCH3.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCH3.Size = New System.Drawing.Size(439, 52)
        Me.grpCH3.TabIndex = 3
        Me.grpCH3.TabStop = False
        Me.grpCH3.Text = "Canale 3"
        '
        'tBoxCh3
        '
        Me.tBoxCh3.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.tBoxCh3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tBoxCh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBoxCh3.ForeColor = System.Drawing.Color.Yellow
        Me.tBoxCh3.Location = New System.Drawing.Point(8, 20)
        Me.tBoxCh3.Margin = New System.Windows.Forms.Padding(4)
        Me.tBoxCh3.MaxLength = 40
        Me.tBoxCh3.Name = "tBoxCh3"
        Me.tBoxCh3.Size = New System.Drawing.Size(421, 22)
        Me.tBoxCh3.TabIndex = 3
        Me.tBoxCh3.Text = "1234567890123456789012345678901234567890"
        '
        'grpCH6
        '
        Me.grpCH6.Controls.Add(Me.tBoxCh6)
        Me.grpCH6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCH6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grpCH6.Location = New System.Drawing.Point(474, 79)
        Me.grpCH6.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCH6.Name = "grpCH6"
        Me.grpCH6.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCH6.Size = New System.Drawing.Size(439, 52)
        Me.grpCH6.TabIndex = 6
        Me.grpCH6.TabStop = False
        Me.grpCH6.Text = "Canale 6"
        '
        'tBoxCh6
        '
        Me.tBoxCh6.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.tBoxCh6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tBoxCh6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBoxCh6.ForeColor = System.Drawing.Color.Yellow
        Me.tBoxCh6.Location = New System.Drawing.Point(9, 20)
        Me.tBoxCh6.Margin = New System.Windows.Forms.Padding(4)
        Me.tBoxCh6.MaxLength = 40
        Me.tBoxCh6.Name = "tBoxCh6"
        Me.tBoxCh6.Size = New System.Drawing.Size(421, 22)
        Me.tBoxCh6.TabIndex = 6
        Me.tBoxCh6.Text = "1234567890123456789012345678901234567890"
        '
        'grpCH2
        '
        Me.grpCH2.Controls.Add(Me.tBoxCh2)
        Me.grpCH2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCH2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grpCH2.Location = New System.Drawing.Point(13, 79)
        Me.grpCH2.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCH2.Name = "grpCH2"
        Me.grpCH2.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCH2.Size = New System.Drawing.Size(439, 52)
        Me.grpCH2.TabIndex = 2
        Me.grpCH2.TabStop = False
        Me.grpCH2.Text = "Canale 2"
        '
        'tBoxCh2
        '
        Me.tBoxCh2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.tBoxCh2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tBoxCh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBoxCh2.ForeColor = System.Drawing.Color.Yellow
        Me.tBoxCh2.Location = New System.Drawing.Point(8, 20)
        Me.tBoxCh2.Margin = New System.Windows.Forms.Padding(4)
        Me.tBoxCh2.MaxLength = 40
        Me.tBoxCh2.Name = "tBoxCh2"
        Me.tBoxCh2.Size = New System.Drawing.Size(421, 22)
        Me.tBoxCh2.TabIndex = 2
        Me.tBoxCh2.Text = "1234567890123456789012345678901234567890"
        '
        'grpCH5
        '
        Me.grpCH5.Controls.Add(Me.tBoxCh5)
        Me.grpCH5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCH5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grpCH5.Location = New System.Drawing.Point(474, 20)
        Me.grpCH5.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCH5.Name = "grpCH5"
        Me.grpCH5.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCH5.Size = New System.Drawing.Size(439, 52)
        Me.grpCH5.TabIndex = 5
        Me.grpCH5.TabStop = False
        Me.grpCH5.Text = "Canale 5"
        '
        'tBoxCh5
        '
        Me.tBoxCh5.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.tBoxCh5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tBoxCh5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBoxCh5.ForeColor = System.Drawing.Color.Yellow
        Me.tBoxCh5.Location = New System.Drawing.Point(9, 20)
        Me.tBoxCh5.Margin = New System.Windows.Forms.Padding(4)
        Me.tBoxCh5.MaxLength = 40
        Me.tBoxCh5.Name = "tBoxCh5"
        Me.tBoxCh5.Size = New System.Drawing.Size(421, 22)
        Me.tBoxCh5.TabIndex = 5
        Me.tBoxCh5.Text = "1234567890123456789012345678901234567890"
        '
        'grpCH1
        '
        Me.grpCH1.Controls.Add(Me.Label55)
        Me.grpCH1.Controls.Add(Me.tBoxCh1)
        Me.grpCH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCH1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grpCH1.Location = New System.Drawing.Point(13, 20)
        Me.grpCH1.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCH1.Name = "grpCH1"
        Me.grpCH1.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCH1.Size = New System.Drawing.Size(439, 52)
        Me.grpCH1.TabIndex = 1
        Me.grpCH1.TabStop = False
        Me.grpCH1.Text = "Canale 1"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Red
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(78, -21)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(424, 108)
        Me.Label55.TabIndex = 3
        Me.Label55.Text = "Rimosso"
        '
        'tBoxCh1
        '
        Me.tBoxCh1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.tBoxCh1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tBoxCh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBoxCh1.ForeColor = System.Drawing.Color.Yellow
        Me.tBoxCh1.Location = New System.Drawing.Point(8, 20)
        Me.tBoxCh1.Margin = New System.Windows.Forms.Padding(4)
        Me.tBoxCh1.MaxLength = 40
        Me.tBoxCh1.Name = "tBoxCh1"
        Me.tBoxCh1.Size = New System.Drawing.Size(421, 22)
        Me.tBoxCh1.TabIndex = 1
        Me.tBoxCh1.Text = "1234567890123456789012345678901234567890"
        '
        'btnAddDescr
        '
        Me.btnAddDescr.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnAddDescr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddDescr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddDescr.ForeColor = System.Drawing.Color.Lime
        Me.btnAddDescr.Image = My.Resources.Resources.isOK
        Me.btnAddDescr.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAddDescr.Location = New System.Drawing.Point(474, 259)
        Me.btnAddDescr.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAddDescr.Name = "btnAddDescr"
        Me.btnAddDescr.Size = New System.Drawing.Size(439, 72)
        Me.btnAddDescr.TabIndex = 9
        Me.btnAddDescr.Text = "Aggiungi descrizione supplementare"
        Me.btnAddDescr.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAddDescr.UseVisualStyleBackColor = False
        '
        'grpProgNext
        '
        Me.grpProgNext.Controls.Add(Me.lblPrgSuccesful2)
        Me.grpProgNext.Controls.Add(Me.lblQuestionPrgNext)
        Me.grpProgNext.Controls.Add(Me.lblPrgSuccesful)
        Me.grpProgNext.Controls.Add(Me.btnAbortPrgSubDevice)
        Me.grpProgNext.Controls.Add(Me.btnPrgSubDevice)
        Me.grpProgNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpProgNext.ForeColor = System.Drawing.Color.Red
        Me.grpProgNext.Location = New System.Drawing.Point(1, 3)
        Me.grpProgNext.Margin = New System.Windows.Forms.Padding(4)
        Me.grpProgNext.Name = "grpProgNext"
        Me.grpProgNext.Padding = New System.Windows.Forms.Padding(4)
        Me.grpProgNext.Size = New System.Drawing.Size(929, 338)
        Me.grpProgNext.TabIndex = 11
        Me.grpProgNext.TabStop = False
        Me.grpProgNext.Text = "Programmazione sotto dispositivi rimanenti"
        Me.grpProgNext.Visible = False
        '
        'lblPrgSuccesful2
        '
        Me.lblPrgSuccesful2.AutoSize = True
        Me.lblPrgSuccesful2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrgSuccesful2.ForeColor = System.Drawing.Color.Beige
        Me.lblPrgSuccesful2.Location = New System.Drawing.Point(73, 87)
        Me.lblPrgSuccesful2.Name = "lblPrgSuccesful2"
        Me.lblPrgSuccesful2.Size = New System.Drawing.Size(678, 25)
        Me.lblPrgSuccesful2.TabIndex = 13
        Me.lblPrgSuccesful2.Text = "Il dispositivo  ABT4-R2 contiene anche un dispositivo ricevitore"
        Me.lblPrgSuccesful2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblQuestionPrgNext
        '
        Me.lblQuestionPrgNext.AutoSize = True
        Me.lblQuestionPrgNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestionPrgNext.ForeColor = System.Drawing.Color.Yellow
        Me.lblQuestionPrgNext.Location = New System.Drawing.Point(73, 153)
        Me.lblQuestionPrgNext.Name = "lblQuestionPrgNext"
        Me.lblQuestionPrgNext.Size = New System.Drawing.Size(510, 25)
        Me.lblQuestionPrgNext.TabIndex = 12
        Me.lblQuestionPrgNext.Text = "Procedere con programmazione del ricevitore ?"
        Me.lblQuestionPrgNext.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPrgSuccesful
        '
        Me.lblPrgSuccesful.AutoSize = True
        Me.lblPrgSuccesful.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrgSuccesful.ForeColor = System.Drawing.Color.Beige
        Me.lblPrgSuccesful.Location = New System.Drawing.Point(73, 44)
        Me.lblPrgSuccesful.Name = "lblPrgSuccesful"
        Me.lblPrgSuccesful.Size = New System.Drawing.Size(442, 25)
        Me.lblPrgSuccesful.TabIndex = 11
        Me.lblPrgSuccesful.Text = "Programmazione avvenuta con successo"
        Me.lblPrgSuccesful.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnAbortPrgSubDevice
        '
        Me.btnAbortPrgSubDevice.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnAbortPrgSubDevice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbortPrgSubDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbortPrgSubDevice.ForeColor = System.Drawing.Color.Red
        Me.btnAbortPrgSubDevice.Image = My.Resources.Resources.isError
        Me.btnAbortPrgSubDevice.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAbortPrgSubDevice.Location = New System.Drawing.Point(13, 259)
        Me.btnAbortPrgSubDevice.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAbortPrgSubDevice.Name = "btnAbortPrgSubDevice"
        Me.btnAbortPrgSubDevice.Size = New System.Drawing.Size(439, 72)
        Me.btnAbortPrgSubDevice.TabIndex = 10
        Me.btnAbortPrgSubDevice.Text = "Esci da programmazione"
        Me.btnAbortPrgSubDevice.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAbortPrgSubDevice.UseVisualStyleBackColor = False
        '
        'btnPrgSubDevice
        '
        Me.btnPrgSubDevice.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnPrgSubDevice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrgSubDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrgSubDevice.ForeColor = System.Drawing.Color.Lime
        Me.btnPrgSubDevice.Image = My.Resources.Resources.isOK
        Me.btnPrgSubDevice.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrgSubDevice.Location = New System.Drawing.Point(474, 259)
        Me.btnPrgSubDevice.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrgSubDevice.Name = "btnPrgSubDevice"
        Me.btnPrgSubDevice.Size = New System.Drawing.Size(439, 72)
        Me.btnPrgSubDevice.TabIndex = 9
        Me.btnPrgSubDevice.Text = "Programma sottodispositivo"
        Me.btnPrgSubDevice.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrgSubDevice.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)

    End Sub
End Class
