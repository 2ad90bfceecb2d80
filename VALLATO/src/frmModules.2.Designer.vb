Partial Class frmModules
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        cmbParam1Ch4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam1Ch4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam1Ch4.ForeColor = System.Drawing.Color.Lime
        cmbParam1Ch4.FormattingEnabled = True
        cmbParam1Ch4.Location = New System.Drawing.Point(21, 28)
        cmbParam1Ch4.Margin = New System.Windows.Forms.Padding(4)
        cmbParam1Ch4.Name = "cmbParam1Ch4"
        cmbParam1Ch4.Size = New System.Drawing.Size(346, 23)
        cmbParam1Ch4.TabIndex = 2
        '
        'cmbParam3Ch4
        '
        cmbParam3Ch4.BackColor = System.Drawing.Color.Black
        cmbParam3Ch4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam3Ch4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam3Ch4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam3Ch4.ForeColor = System.Drawing.Color.Lime
        cmbParam3Ch4.FormattingEnabled = True
        cmbParam3Ch4.Location = New System.Drawing.Point(21, 100)
        cmbParam3Ch4.Margin = New System.Windows.Forms.Padding(4)
        cmbParam3Ch4.Name = "cmbParam3Ch4"
        cmbParam3Ch4.Size = New System.Drawing.Size(346, 23)
        cmbParam3Ch4.TabIndex = 4
        '
        'cmbParam6Ch4
        '
        cmbParam6Ch4.BackColor = System.Drawing.Color.Black
        cmbParam6Ch4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam6Ch4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam6Ch4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam6Ch4.ForeColor = System.Drawing.Color.Lime
        cmbParam6Ch4.FormattingEnabled = True
        cmbParam6Ch4.Location = New System.Drawing.Point(21, 208)
        cmbParam6Ch4.Margin = New System.Windows.Forms.Padding(4)
        cmbParam6Ch4.Name = "cmbParam6Ch4"
        cmbParam6Ch4.Size = New System.Drawing.Size(346, 23)
        cmbParam6Ch4.TabIndex = 7
        '
        'cmbParam4Ch4
        '
        cmbParam4Ch4.BackColor = System.Drawing.Color.Black
        cmbParam4Ch4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam4Ch4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam4Ch4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam4Ch4.ForeColor = System.Drawing.Color.Lime
        cmbParam4Ch4.FormattingEnabled = True
        cmbParam4Ch4.Location = New System.Drawing.Point(21, 136)
        cmbParam4Ch4.Margin = New System.Windows.Forms.Padding(4)
        cmbParam4Ch4.Name = "cmbParam4Ch4"
        cmbParam4Ch4.Size = New System.Drawing.Size(346, 23)
        cmbParam4Ch4.TabIndex = 5
        '
        'cmbParam5Ch4
        '
        cmbParam5Ch4.BackColor = System.Drawing.Color.Black
        cmbParam5Ch4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam5Ch4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam5Ch4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam5Ch4.ForeColor = System.Drawing.Color.Lime
        cmbParam5Ch4.FormattingEnabled = True
        cmbParam5Ch4.Location = New System.Drawing.Point(21, 172)
        cmbParam5Ch4.Margin = New System.Windows.Forms.Padding(4)
        cmbParam5Ch4.Name = "cmbParam5Ch4"
        cmbParam5Ch4.Size = New System.Drawing.Size(346, 23)
        cmbParam5Ch4.TabIndex = 6
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label25.Location = New System.Drawing.Point(3, 212)
        Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(15, 15)
        Label25.TabIndex = 15
        Label25.Text = "6"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label26.Location = New System.Drawing.Point(3, 176)
        Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(15, 15)
        Label26.TabIndex = 14
        Label26.Text = "5"
        Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label27.Location = New System.Drawing.Point(3, 140)
        Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(15, 15)
        Label27.TabIndex = 13
        Label27.Text = "4"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label28.Location = New System.Drawing.Point(3, 104)
        Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(15, 15)
        Label28.TabIndex = 12
        Label28.Text = "3"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label29.Location = New System.Drawing.Point(3, 68)
        Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(15, 15)
        Label29.TabIndex = 11
        Label29.Text = "2"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label30.Location = New System.Drawing.Point(3, 32)
        Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(15, 15)
        Label30.TabIndex = 10
        Label30.Text = "1"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        TabPage5.BackColor = System.Drawing.Color.Black
        TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TabPage5.Controls.Add(grpAddress5)
        TabPage5.Controls.Add(grpFunzioni5)
        TabPage5.Controls.Add(GroupBox15)
        TabPage5.Location = New System.Drawing.Point(4, 24)
        TabPage5.Margin = New System.Windows.Forms.Padding(4)
        TabPage5.Name = "TabPage5"
        TabPage5.Padding = New System.Windows.Forms.Padding(4)
        TabPage5.Size = New System.Drawing.Size(748, 259)
        TabPage5.TabIndex = 4
        TabPage5.Text = "Canale 5"
        '
        'grpAddress5
        '
        grpAddress5.BackColor = System.Drawing.Color.Transparent
        grpAddress5.Controls.Add(lblWarningCh5)
        grpAddress5.Controls.Add(chkBroadCh5)
        grpAddress5.Controls.Add(AddLCh5)
        grpAddress5.Controls.Add(AddHCh5)
        grpAddress5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grpAddress5.ForeColor = System.Drawing.Color.DodgerBlue
        grpAddress5.Location = New System.Drawing.Point(5, 6)
        grpAddress5.Margin = New System.Windows.Forms.Padding(4)
        grpAddress5.Name = "grpAddress5"
        grpAddress5.Padding = New System.Windows.Forms.Padding(4)
        grpAddress5.Size = New System.Drawing.Size(344, 154)
        grpAddress5.TabIndex = 15
        grpAddress5.TabStop = False
        grpAddress5.Text = "Indirizzo Canale"
        '
        'lblWarningCh5
        '
        lblWarningCh5.BackColor = System.Drawing.Color.Yellow
        lblWarningCh5.ForeColor = System.Drawing.Color.Blue
        lblWarningCh5.Location = New System.Drawing.Point(7, 131)
        lblWarningCh5.Name = "lblWarningCh5"
        lblWarningCh5.Size = New System.Drawing.Size(331, 18)
        lblWarningCh5.TabIndex = 14
        lblWarningCh5.Text = "testo.."
        lblWarningCh5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblWarningCh5.Visible = False
        '
        'chkBroadCh5
        '
        chkBroadCh5.AutoSize = True
        chkBroadCh5.Location = New System.Drawing.Point(12, 112)
        chkBroadCh5.Margin = New System.Windows.Forms.Padding(4)
        chkBroadCh5.Name = "chkBroadCh5"
        chkBroadCh5.Size = New System.Drawing.Size(202, 19)
        chkBroadCh5.TabIndex = 12
        chkBroadCh5.Text = "Utilizza Indirizzamento Famiglie"
        chkBroadCh5.UseVisualStyleBackColor = True
        '
        'AddLCh5
        '
        AddLCh5.BackColor = System.Drawing.Color.Black
        AddLCh5.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        AddLCh5.ForeColor = System.Drawing.Color.Yellow
        AddLCh5.Hexadecimal = True
        AddLCh5.Location = New System.Drawing.Point(176, 22)
        AddLCh5.Margin = New System.Windows.Forms.Padding(4)
        AddLCh5.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        AddLCh5.Name = "AddLCh5"
        AddLCh5.Size = New System.Drawing.Size(100, 85)
        AddLCh5.TabIndex = 1
        AddLCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AddHCh5
        '
        AddHCh5.BackColor = System.Drawing.Color.Black
        AddHCh5.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        AddHCh5.ForeColor = System.Drawing.Color.Yellow
        AddHCh5.Hexadecimal = True
        AddHCh5.Location = New System.Drawing.Point(68, 22)
        AddHCh5.Margin = New System.Windows.Forms.Padding(4)
        AddHCh5.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        AddHCh5.Name = "AddHCh5"
        AddHCh5.Size = New System.Drawing.Size(100, 85)
        AddHCh5.TabIndex = 0
        AddHCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpFunzioni5
        '
        grpFunzioni5.BackColor = System.Drawing.Color.Transparent
        grpFunzioni5.Controls.Add(chkNoFunzioni5)
        grpFunzioni5.Controls.Add(cmbFunzioneCh5)
        grpFunzioni5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grpFunzioni5.ForeColor = System.Drawing.Color.DarkTurquoise
        grpFunzioni5.Location = New System.Drawing.Point(5, 165)
        grpFunzioni5.Margin = New System.Windows.Forms.Padding(4)
        grpFunzioni5.Name = "grpFunzioni5"
        grpFunzioni5.Padding = New System.Windows.Forms.Padding(4)
        grpFunzioni5.Size = New System.Drawing.Size(344, 83)
        grpFunzioni5.TabIndex = 14
        grpFunzioni5.TabStop = False
        grpFunzioni5.Text = "Funzioni programmabili"
        '
        'chkNoFunzioni5
        '
        chkNoFunzioni5.AutoCheck = False
        chkNoFunzioni5.AutoSize = True
        chkNoFunzioni5.Location = New System.Drawing.Point(12, 58)
        chkNoFunzioni5.Margin = New System.Windows.Forms.Padding(4)
        chkNoFunzioni5.Name = "chkNoFunzioni5"
        chkNoFunzioni5.Size = New System.Drawing.Size(194, 19)
        chkNoFunzioni5.TabIndex = 11
        chkNoFunzioni5.Text = "Solo Funzione (01) Disponibile"
        chkNoFunzioni5.UseVisualStyleBackColor = True
        '
        'cmbFunzioneCh5
        '
        cmbFunzioneCh5.BackColor = System.Drawing.Color.Black
        cmbFunzioneCh5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbFunzioneCh5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbFunzioneCh5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbFunzioneCh5.ForeColor = System.Drawing.Color.Yellow
        cmbFunzioneCh5.FormattingEnabled = True
        cmbFunzioneCh5.Location = New System.Drawing.Point(6, 26)
        cmbFunzioneCh5.Margin = New System.Windows.Forms.Padding(4)
        cmbFunzioneCh5.Name = "cmbFunzioneCh5"
        cmbFunzioneCh5.Size = New System.Drawing.Size(330, 23)
        cmbFunzioneCh5.Sorted = True
        cmbFunzioneCh5.TabIndex = 10
        '
        'GroupBox15
        '
        GroupBox15.BackColor = System.Drawing.Color.Transparent
        GroupBox15.Controls.Add(cmbParam2Ch5)
        GroupBox15.Controls.Add(cmbParam1Ch5)
        GroupBox15.Controls.Add(cmbParam3Ch5)
        GroupBox15.Controls.Add(cmbParam6Ch5)
        GroupBox15.Controls.Add(cmbParam4Ch5)
        GroupBox15.Controls.Add(cmbParam5Ch5)
        GroupBox15.Controls.Add(Label31)
        GroupBox15.Controls.Add(Label32)
        GroupBox15.Controls.Add(Label33)
        GroupBox15.Controls.Add(Label34)
        GroupBox15.Controls.Add(Label35)
        GroupBox15.Controls.Add(Label36)
        GroupBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox15.ForeColor = System.Drawing.Color.DeepSkyBlue
        GroupBox15.Location = New System.Drawing.Point(358, 6)
        GroupBox15.Margin = New System.Windows.Forms.Padding(4)
        GroupBox15.Name = "GroupBox15"
        GroupBox15.Padding = New System.Windows.Forms.Padding(4)
        GroupBox15.Size = New System.Drawing.Size(381, 242)
        GroupBox15.TabIndex = 13
        GroupBox15.TabStop = False
        GroupBox15.Text = "Parametri di impostazione"
        '
        'cmbParam2Ch5
        '
        cmbParam2Ch5.BackColor = System.Drawing.Color.Black
        cmbParam2Ch5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam2Ch5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam2Ch5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam2Ch5.ForeColor = System.Drawing.Color.Lime
        cmbParam2Ch5.FormattingEnabled = True
        cmbParam2Ch5.Location = New System.Drawing.Point(21, 64)
        cmbParam2Ch5.Margin = New System.Windows.Forms.Padding(4)
        cmbParam2Ch5.Name = "cmbParam2Ch5"
        cmbParam2Ch5.Size = New System.Drawing.Size(346, 23)
        cmbParam2Ch5.TabIndex = 3
        '
        'cmbParam1Ch5
        '
        cmbParam1Ch5.BackColor = System.Drawing.Color.Black
        cmbParam1Ch5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam1Ch5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam1Ch5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam1Ch5.ForeColor = System.Drawing.Color.Lime
        cmbParam1Ch5.FormattingEnabled = True
        cmbParam1Ch5.Location = New System.Drawing.Point(21, 28)
        cmbParam1Ch5.Margin = New System.Windows.Forms.Padding(4)
        cmbParam1Ch5.Name = "cmbParam1Ch5"
        cmbParam1Ch5.Size = New System.Drawing.Size(346, 23)
        cmbParam1Ch5.TabIndex = 2
        '
        'cmbParam3Ch5
        '
        cmbParam3Ch5.BackColor = System.Drawing.Color.Black
        cmbParam3Ch5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam3Ch5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam3Ch5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam3Ch5.ForeColor = System.Drawing.Color.Lime
        cmbParam3Ch5.FormattingEnabled = True
        cmbParam3Ch5.Location = New System.Drawing.Point(21, 100)
        cmbParam3Ch5.Margin = New System.Windows.Forms.Padding(4)
        cmbParam3Ch5.Name = "cmbParam3Ch5"
        cmbParam3Ch5.Size = New System.Drawing.Size(346, 23)
        cmbParam3Ch5.TabIndex = 4
        '
        'cmbParam6Ch5
        '
        cmbParam6Ch5.BackColor = System.Drawing.Color.Black
        cmbParam6Ch5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam6Ch5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam6Ch5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam6Ch5.ForeColor = System.Drawing.Color.Lime
        cmbParam6Ch5.FormattingEnabled = True
        cmbParam6Ch5.Location = New System.Drawing.Point(21, 208)
        cmbParam6Ch5.Margin = New System.Windows.Forms.Padding(4)
        cmbParam6Ch5.Name = "cmbParam6Ch5"
        cmbParam6Ch5.Size = New System.Drawing.Size(346, 23)
        cmbParam6Ch5.TabIndex = 7
        '
        'cmbParam4Ch5
        '
        cmbParam4Ch5.BackColor = System.Drawing.Color.Black
        cmbParam4Ch5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam4Ch5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam4Ch5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam4Ch5.ForeColor = System.Drawing.Color.Lime
        cmbParam4Ch5.FormattingEnabled = True
        cmbParam4Ch5.Location = New System.Drawing.Point(21, 136)
        cmbParam4Ch5.Margin = New System.Windows.Forms.Padding(4)
        cmbParam4Ch5.Name = "cmbParam4Ch5"
        cmbParam4Ch5.Size = New System.Drawing.Size(346, 23)
        cmbParam4Ch5.TabIndex = 5
        '
        'cmbParam5Ch5
        '
        cmbParam5Ch5.BackColor = System.Drawing.Color.Black
        cmbParam5Ch5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam5Ch5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam5Ch5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmbParam5Ch5.ForeColor = System.Drawing.Color.Lime
        cmbParam5Ch5.FormattingEnabled = True
        cmbParam5Ch5.Location = New System.Drawing.Point(21, 172)
        cmbParam5Ch5.Margin = New System.Windows.Forms.Padding(4)
        cmbParam5Ch5.Name = "cmbParam5Ch5"
        cmbParam5Ch5.Size = New System.Drawing.Size(346, 23)
        cmbParam5Ch5.TabIndex = 6
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label31.Location = New System.Drawing.Point(3, 212)
        Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(15, 15)
        Label31.TabIndex = 15
        Label31.Text = "6"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label32.Location = New System.Drawing.Point(3, 176)
        Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(15, 15)
        Label32.TabIndex = 14
        Label32.Text = "5"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label33.Location = New System.Drawing.Point(3, 140)
        Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(15, 15)
        Label33.TabIndex = 13
        Label33.Text = "4"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label34.Location = New System.Drawing.Point(3, 104)
        Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(15, 15)
        Label34.TabIndex = 12
        Label34.Text = "3"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label35.Location = New System.Drawing.Point(3, 68)
        Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(15, 15)
        Label35.TabIndex = 11
        Label35.Text = "2"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label36.Location = New System.Drawing.Point(3, 32)
        Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(15, 15)
        Label36.TabIndex = 10
        Label36.Text = "1"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage6
        '
        TabPage6.BackColor = System.Drawing.Color.Black
        TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TabPage6.Controls.Add(grpAddress6)
        TabPage6.Controls.Add(grpFunzioni6)
        TabPage6.Controls.Add(GroupBox18)
        TabPage6.Location = New System.Drawing.Point(4, 24)
        TabPage6.Margin = New System.Windows.Forms.Padding(4)
        TabPage6.Name = "TabPage6"
        TabPage6.Padding = New System.Windows.Forms.Padding(4)
        TabPage6.Size = New System.Drawing.Size(748, 259)
        TabPage6.TabIndex = 5
        TabPage6.Text = "Canale 6"
        '
        'grpAddress6
        '
        grpAddress6.BackColor = System.Drawing.Color.Transparent
        grpAddress6.Controls.Add(lblWarningCh6)
        grpAddress6.Controls.Add(chkBroadCh6)
        grpAddress6.Controls.Add(AddLCh6)
        grpAddress6.Controls.Add(AddHCh6)
        grpAddress6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grpAddress6.ForeColor = System.Drawing.Color.DodgerBlue
        grpAddress6.Location = New System.Drawing.Point(5, 6)
        grpAddress6.Margin = New System.Windows.Forms.Padding(4)
        grpAddress6.Name = "grpAddress6"
        grpAddress6.Padding = New System.Windows.Forms.Padding(4)
        grpAddress6.Size = New System.Drawing.Size(344, 154)
        grpAddress6.TabIndex = 15
        grpAddress6.TabStop = False
        grpAddress6.Text = "Indirizzo Canale"
        '
        'lblWarningCh6
        '
        lblWarningCh6.BackColor = System.Drawing.Color.Yellow
        lblWarningCh6.ForeColor = System.Drawing.Color.Blue
        lblWarningCh6.Location = New System.Drawing.Point(7, 131)
        lblWarningCh6.Name = "lblWarningCh6"
        lblWarningCh6.Size = New System.Drawing.Size(331, 18)
        lblWarningCh6.TabIndex = 14
        lblWarningCh6.Text = "testo.."
        lblWarningCh6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblWarningCh6.Visible = False
        '
        'chkBroadCh6
        '
        chkBroadCh6.AutoSize = True
        chkBroadCh6.Location = New System.Drawing.Point(12, 112)
        chkBroadCh6.Margin = New System.Windows.Forms.Padding(4)
        chkBroadCh6.Name = "chkBroadCh6"
        chkBroadCh6.Size = New System.Drawing.Size(202, 19)
        chkBroadCh6.TabIndex = 12
        chkBroadCh6.Text = "Utilizza Indirizzamento Famiglie"
        chkBroadCh6.UseVisualStyleBackColor = True
        '
        'AddLCh6
        '
        AddLCh6.BackColor = System.Drawing.Color.Black
        AddLCh6.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        AddLCh6.ForeColor = System.Drawing.Color.Yellow
        AddLCh6.Hexadecimal = True
        AddLCh6.Location = New System.Drawing.Point(176, 22)
        AddLCh6.Margin = New System.Windows.Forms.Padding(4)
        AddLCh6.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        AddLCh6.Name = "AddLCh6"
        AddLCh6.Size = New System.Drawing.Size(100, 85)
        AddLCh6.TabIndex = 1
        AddLCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AddHCh6
        '
        AddHCh6.BackColor = System.Drawing.Color.Black
        AddHCh6.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        AddHCh6.ForeColor = System.Drawing.Color.Yellow
        AddHCh6.Hexadecimal = True
        AddHCh6.Location = New System.Drawing.Point(68, 22)
        AddHCh6.Margin = New System.Windows.Forms.Padding(4)
        AddHCh6.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        AddHCh6.Name = "AddHCh6"
        AddHCh6.Size = New System.Drawing.Size(100, 85)
        AddHCh6.TabIndex = 0
        AddHCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpFunzioni6
        '
        grpFunzioni6.BackColor = System.Drawing.Color.Transparent
        grpFunzioni6.Controls.Add(chkNoFunzioni6)
        grpFunzioni6.Controls.Add(cmbFunzioneCh6)
        grpFunzioni6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        grpFunzioni6.ForeColor = System.Drawing.Color.DarkTurquoise
        grpFunzioni6.Location = New System.Drawing.Point(5, 165)
        grpFunzioni6.Margin = New System.Windows.Forms.Padding(4)
        grpFunzioni6.Name = "grpFunzioni6"
        grpFunzioni6.Padding = New System.Windows.Forms.Padding(4)
        grpFunzioni6.Size = New System.Drawing.Size(344, 83)
        grpFunzioni6.TabIndex = 14
        grpFunzioni6.TabStop = False
        grpFunzioni6.Text = "Funzioni programmabili"
        '
        'chkNoFunzioni6
        '
        chkNoFunzioni6.AutoCheck = False
        chkNoFunzioni6.AutoSize = True
        chkNoFunzioni6.Location = New System.Drawing.Point(12, 58)
        chkNoFunzioni6.Margin = New System.Windows.Forms.Padding(4)
        chkNoFunzioni6.Name = "chkNoFunzioni6"
        chkNoFunzioni6.Size = New System.Drawing.Size(194, 19)
        chkNoFunzioni6.TabIndex = 11
        chkNoFunzioni6.Text = "Solo Funzione (01) Disponibile"
        chkNoFunzioni6.UseVisualStyleBackColor = True
        '
        'cmbFunzioneCh6
        '
        cmbFunzioneCh6.BackColor = System.Drawing.Color.Black
        cmbFunzioneCh6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbFunzioneCh6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbFunzioneCh6.Font = New System.Drawing.Font("Arial", 9.0!)
        cmbFunzioneCh6.ForeColor = System.Drawing.Color.Yellow
        cmbFunzioneCh6.FormattingEnabled = True
        cmbFunzioneCh6.Location = New System.Drawing.Point(6, 26)
        cmbFunzioneCh6.Margin = New System.Windows.Forms.Padding(4)
        cmbFunzioneCh6.Name = "cmbFunzioneCh6"
        cmbFunzioneCh6.Size = New System.Drawing.Size(330, 23)
        cmbFunzioneCh6.Sorted = True
        cmbFunzioneCh6.TabIndex = 10
        '
        'GroupBox18
        '
        GroupBox18.BackColor = System.Drawing.Color.Transparent
        GroupBox18.Controls.Add(cmbParam2Ch6)
        GroupBox18.Controls.Add(cmbParam1Ch6)
        GroupBox18.Controls.Add(cmbParam3Ch6)
        GroupBox18.Controls.Add(cmbParam6Ch6)
        GroupBox18.Controls.Add(cmbParam4Ch6)
        GroupBox18.Controls.Add(cmbParam5Ch6)
        GroupBox18.Controls.Add(Label37)
        GroupBox18.Controls.Add(Label38)
        GroupBox18.Controls.Add(Label39)
        GroupBox18.Controls.Add(Label40)
        GroupBox18.Controls.Add(Label41)
        GroupBox18.Controls.Add(Label42)
        GroupBox18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox18.ForeColor = System.Drawing.Color.DeepSkyBlue
        GroupBox18.Location = New System.Drawing.Point(358, 6)
        GroupBox18.Margin = New System.Windows.Forms.Padding(4)
        GroupBox18.Name = "GroupBox18"
        GroupBox18.Padding = New System.Windows.Forms.Padding(4)
        GroupBox18.Size = New System.Drawing.Size(381, 242)
        GroupBox18.TabIndex = 13
        GroupBox18.TabStop = False
        GroupBox18.Text = "Parametri di impostazione"
        '
        'cmbParam2Ch6
        '
        cmbParam2Ch6.BackColor = System.Drawing.Color.Black
        cmbParam2Ch6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam2Ch6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam2Ch6.Font = New System.Drawing.Font("Arial", 9.0!)
        cmbParam2Ch6.ForeColor = System.Drawing.Color.Lime
        cmbParam2Ch6.FormattingEnabled = True
        cmbParam2Ch6.Location = New System.Drawing.Point(21, 64)
        cmbParam2Ch6.Margin = New System.Windows.Forms.Padding(4)
        cmbParam2Ch6.Name = "cmbParam2Ch6"
        cmbParam2Ch6.Size = New System.Drawing.Size(346, 23)
        cmbParam2Ch6.TabIndex = 3
        '
        'cmbParam1Ch6
        '
        cmbParam1Ch6.BackColor = System.Drawing.Color.Black
        cmbParam1Ch6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam1Ch6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam1Ch6.Font = New System.Drawing.Font("Arial", 9.0!)
        cmbParam1Ch6.ForeColor = System.Drawing.Color.Lime
        cmbParam1Ch6.FormattingEnabled = True
        cmbParam1Ch6.Location = New System.Drawing.Point(21, 28)
        cmbParam1Ch6.Margin = New System.Windows.Forms.Padding(4)
        cmbParam1Ch6.Name = "cmbParam1Ch6"
        cmbParam1Ch6.Size = New System.Drawing.Size(346, 23)
        cmbParam1Ch6.TabIndex = 2
        '
        'cmbParam3Ch6
        '
        cmbParam3Ch6.BackColor = System.Drawing.Color.Black
        cmbParam3Ch6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam3Ch6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam3Ch6.Font = New System.Drawing.Font("Arial", 9.0!)
        cmbParam3Ch6.ForeColor = System.Drawing.Color.Lime
        cmbParam3Ch6.FormattingEnabled = True
        cmbParam3Ch6.Location = New System.Drawing.Point(21, 100)
        cmbParam3Ch6.Margin = New System.Windows.Forms.Padding(4)
        cmbParam3Ch6.Name = "cmbParam3Ch6"
        cmbParam3Ch6.Size = New System.Drawing.Size(346, 23)
        cmbParam3Ch6.TabIndex = 4
        '
        'cmbParam6Ch6
        '
        cmbParam6Ch6.BackColor = System.Drawing.Color.Black
        cmbParam6Ch6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam6Ch6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam6Ch6.Font = New System.Drawing.Font("Arial", 9.0!)
        cmbParam6Ch6.ForeColor = System.Drawing.Color.Lime
        cmbParam6Ch6.FormattingEnabled = True
        cmbParam6Ch6.Location = New System.Drawing.Point(21, 208)
        cmbParam6Ch6.Margin = New System.Windows.Forms.Padding(4)
        cmbParam6Ch6.Name = "cmbParam6Ch6"
        cmbParam6Ch6.Size = New System.Drawing.Size(346, 23)
        cmbParam6Ch6.TabIndex = 7
        '
        'cmbParam4Ch6
        '
        cmbParam4Ch6.BackColor = System.Drawing.Color.Black
        cmbParam4Ch6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam4Ch6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam4Ch6.Font = New System.Drawing.Font("Arial", 9.0!)
        cmbParam4Ch6.ForeColor = System.Drawing.Color.Lime
        cmbParam4Ch6.FormattingEnabled = True
        cmbParam4Ch6.Location = New System.Drawing.Point(21, 136)
        cmbParam4Ch6.Margin = New System.Windows.Forms.Padding(4)
        cmbParam4Ch6.Name = "cmbParam4Ch6"
        cmbParam4Ch6.Size = New System.Drawing.Size(346, 23)
        cmbParam4Ch6.TabIndex = 5
        '
        'cmbParam5Ch6
        '
        cmbParam5Ch6.BackColor = System.Drawing.Color.Black
        cmbParam5Ch6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbParam5Ch6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbParam5Ch6.Font = New System.Drawing.Font("Arial", 9.0!)
        cmbParam5Ch6.ForeColor = System.Drawing.Color.Lime
        cmbParam5Ch6.FormattingEnabled = True
        cmbParam5Ch6.Location = New System.Drawing.Point(21, 172)
        cmbParam5Ch6.Margin = New System.Windows.Forms.Padding(4)
        cmbParam5Ch6.Name = "cmbParam5Ch6"
        cmbParam5Ch6.Size = New System.Drawing.Size(346, 23)
        cmbParam5Ch6.TabIndex = 6
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label37.Location = New System.Drawing.Point(3, 212)
        Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(15, 15)
        Label37.TabIndex = 15
        Label37.Text = "6"
        Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label38.Location = New System.Drawing.Point(3, 176)
        Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(15, 15)
        Label38.TabIndex = 14
        Label38.Text = "5"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label39.Location = New System.Drawing.Point(3, 140)
        Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(15, 15)
        Label39.TabIndex = 13
        Label39.Text = "4"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label40.Location = New System.Drawing.Point(3, 104)
        Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(15, 15)
        Label40.TabIndex = 12
        Label40.Text = "3"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label41.Location = New System.Drawing.Point(3, 68)
        Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(15, 15)
        Label41.TabIndex = 11
        Label41.Text = "2"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = System.Drawing.Color.DeepSkyBlue
        Label42.Location = New System.Drawing.Point(3, 32)
        Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(15, 15)
        Label42.TabIndex = 10
        Label42.Text = "1"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage7
        '
        TabPage7.BackColor = System.Drawing.Color.Black
        TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        TabPage7.Controls.Add(GroupBox19)
        TabPage7.Controls.Add(GroupBox20)
        TabPage7.Controls.Add(GroupBox21)
        TabPage7.Location = New System.Drawing.Point(4, 24)
        TabPage7.Margin = New System.Windows.Forms.Padding(4)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New System.Windows.Forms.Padding(4)
        TabPage7.Size = New System.Drawing.Size(748, 259)
        TabPage7.TabIndex = 6
        TabPage7.Text = "Canale 7"
        '
        'GroupBox19
        '
        GroupBox19.BackColor = System.Drawing.Color.Transparent
        GroupBox19.Controls.Add(lblWarningCh7)
        GroupBox19.Controls.Add(chkBroadCh7)
        GroupBox19.Controls.Add(AddLCh7)
        GroupBox19.Controls.Add(AddHCh7)
        GroupBox19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox19.ForeColor = System.Drawing.Color.DodgerBlue
        GroupBox19.Location = New System.Drawing.Point(5, 6)
        GroupBox19.Margin = New System.Windows.Forms.Padding(4)
        GroupBox19.Name = "GroupBox19"
        GroupBox19.Padding = New System.Windows.Forms.Padding(4)
        GroupBox19.Size = New System.Drawing.Size(344, 154)
        GroupBox19.TabIndex = 15
        GroupBox19.TabStop = False
        GroupBox19.Text = "Indirizzo Canale"
        '
        'lblWarningCh7
        '
        lblWarningCh7.BackColor = System.Drawing.Color.Yellow
        lblWarningCh7.ForeColor = System.Drawing.Color.Blue
        lblWarningCh7.Location = New System.Drawing.Point(7, 131)
        lblWarningCh7.Name = "lblWarningCh7"
        lblWarningCh7.Size = New System.Drawing.Size(331, 18)
        lblWarningCh7.TabIndex = 14
        lblWarningCh7.Text = "testo.."
        lblWarningCh7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblWarningCh7.Visible = False
        '
        'chkBroadCh7
        '
        chkBroadCh7.AutoSize = True
        chkBroadCh7.Location = New System.Drawing.Point(12, 112)
        chkBroadCh7.Margin = New System.Windows.Forms.Padding(4)
        chkBroadCh7.Name = "chkBroadCh7"
        chkBroadCh7.Size = New System.Drawing.Size(202, 19)
        chkBroadCh7.TabIndex = 12
        chkBroadCh7.Text = "Utilizza Indirizzamento Famiglie"
        chkBroadCh7.UseVisualStyleBackColor = True
        '
        'AddLCh7
        '
        AddLCh7.BackColor = System.Drawing.Color.Black
        AddLCh7.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        AddLCh7.ForeColor = System.Drawing.Color.Yellow
        AddLCh7.Hexadecimal = True
        AddLCh7.Location = New System.Drawing.Point(176, 22)
        AddLCh7.Margin = New System.Windows.Forms.Padding(4)
        AddLCh7.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        AddLCh7.Name = "AddLCh7"
        AddLCh7.Size = New System.Drawing.Size(100, 85)
        AddLCh7.TabIndex = 1
        AddLCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AddHCh7
        '
        AddHCh7.BackColor = System.Drawing.Color.Black
        AddHCh7.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        AddHCh7.ForeColor = System.Drawing.Color.Yellow
        AddHCh7.Hexadecimal = True
        AddHCh7.Location = New System.Drawing.Point(68, 22)
        AddHCh7.Margin = New System.Windows.Forms.Padding(4)
        AddHCh7.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        AddHCh7.Name = "AddHCh7"
        AddHCh7.Size = New System.Drawing.Size(100, 85)
        AddHCh7.TabIndex = 0
        AddHCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox20
        '
        GroupBox20.BackColor = System.Drawing.Color.Transparent
        GroupBox20.Controls.Add(chkNoFunzioni7)
        GroupBox20.Controls.Add(cmbFunzioneCh7)
        GroupBox20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox20.ForeColor = System.Drawing.Color.DarkTurquoise
        GroupBox20.Location = New System.Drawing.Point(5, 165)
        GroupBox20.Margin = New System.Windows.Forms.Padding(4)
        GroupBox20.Name = "GroupBox20"
        GroupBox20.Padding = New System.Windows.Forms.Padding(4)
        GroupBox20.Size = New System.Drawing.Size(344, 83)
        GroupBox20.TabIndex = 14
        GroupBox20.TabStop = False
        GroupBox20.Text = "Funzioni programmabili"
        '
        'chkNoFunzioni7
        '
        chkNoFunzioni7.AutoCheck = False
        chkNoFunzioni7.AutoSize = True
        chkNoFunzioni7.Location = New System.Drawing.Point(12, 58)
        chkNoFunzioni7.Margin = New System.Windows.Forms.Padding(4)
        chkNoFunzioni7.Name = "chkNoFunzioni7"
        chkNoFunzioni7.Size = New System.Drawing.Size(194, 19)
        chkNoFunzioni7.TabIndex = 11
        chkNoFunzioni7.Text = "Solo Funzione (01) Disponibile"
        chkNoFunzioni7.UseVisualStyleBackColor = True
        '
        'cmbFunzioneCh7
        '
        cmbFunzioneCh7.BackColor = System.Drawing.Color.Black
        cmbFunzioneCh7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbFunzioneCh7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmbFunzioneCh7.Font = New System.Drawing.Font("Arial", 9.0!)
        cmbFunzioneCh7.ForeColor = System.Drawing.Color.Yellow
        cmbFunzioneCh7.FormattingEnabled = True
        cmbFunzioneCh7.Location = New System.Drawing.Point(6, 26)
        cmbFunzioneCh7.Margin = New System.Windows.Forms.Padding(4)
        cmbFunzioneCh7.Name = "cmbFunzioneCh7"
    End Sub

End Class
