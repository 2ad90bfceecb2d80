Partial Class frmModules
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(272, 148)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Indirizzo Canale"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(25, 117)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(233, 19)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = "Utilizza Indirizzamento Famiglie"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.Bisque
        Me.NumericUpDown1.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown1.Hexadecimal = True
        Me.NumericUpDown1.Location = New System.Drawing.Point(136, 26)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(75, 66)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.Bisque
        Me.NumericUpDown2.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown2.Hexadecimal = True
        Me.NumericUpDown2.Location = New System.Drawing.Point(55, 26)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(75, 66)
        Me.NumericUpDown2.TabIndex = 0
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(272, 81)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Funzioni programmabili"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(9, 57)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(225, 19)
        Me.CheckBox2.TabIndex = 11
        Me.CheckBox2.Text = "Solo Funzione (01) Disponibile"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(284, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(273, 239)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Parametri di impostazione"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(6, 211)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 15)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "6"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(6, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "5"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(6, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 15)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(6, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 15)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(5, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 15)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(5, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 15)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'moduliToolTip
        '
        Me.moduliToolTip.BackColor = System.Drawing.Color.Red
        Me.moduliToolTip.ForeColor = System.Drawing.Color.Yellow
        Me.moduliToolTip.IsBalloon = True
        Me.moduliToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.moduliToolTip.ToolTipTitle = "."
        '
        'dgwPanels
        '
        Me.dgwPanels.AllowUserToAddRows = False
        Me.dgwPanels.AllowUserToDeleteRows = False
        Me.dgwPanels.AllowUserToResizeColumns = False
        Me.dgwPanels.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        Me.dgwPanels.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgwPanels.AutoGenerateColumns = False
        Me.dgwPanels.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgwPanels.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgwPanels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwPanels.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TipoDescL1, Me.TipoDescL2, Me.TipoDescL3, Me.TipoDescL4, Me.TipoDescL5, Me.LimiteIndirizzo, Me.PannelloL1, Me.PannelloL2, Me.PannelloL3, Me.PannelloL5, Me.PannelloL4, Me.CodiceAVE, Me.ID, Me.Immagine, Me.TipoPannHex, Me.CodAVEBusHex, Me.NrFunzioni, Me.NrParametri, Me.NrCanali, Me.CodAVEBusDec, Me.ParVersion})
        Me.dgwPanels.DataSource = Me.QPannelliBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgwPanels.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgwPanels.GridColor = System.Drawing.SystemColors.WindowFrame
        Me.dgwPanels.Location = New System.Drawing.Point(1, 3)
        Me.dgwPanels.Margin = New System.Windows.Forms.Padding(4)
        Me.dgwPanels.MultiSelect = False
        Me.dgwPanels.Name = "dgwPanels"
        Me.dgwPanels.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgwPanels.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgwPanels.RowHeadersVisible = False
        Me.dgwPanels.RowHeadersWidth = 51
        Me.dgwPanels.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Blue
        Me.dgwPanels.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgwPanels.RowTemplate.Height = 20
        Me.dgwPanels.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgwPanels.Size = New System.Drawing.Size(929, 338)
        Me.dgwPanels.TabIndex = 0
        Me.moduliToolTip.SetToolTip(Me.dgwPanels, "Lista dei dispositivi programmabili della serie 'Domina'")
        '
        'TipoDescL1
        '
        Me.TipoDescL1.DataPropertyName = "TipoDescL1"
        Me.TipoDescL1.FillWeight = 10.0!
        Me.TipoDescL1.HeaderText = "TipoDescL1"
        Me.TipoDescL1.MinimumWidth = 10
        Me.TipoDescL1.Name = "TipoDescL1"
        Me.TipoDescL1.ReadOnly = True
        Me.TipoDescL1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TipoDescL1.Visible = False
        Me.TipoDescL1.Width = 340
        '
        'TipoDescL2
        '
        Me.TipoDescL2.DataPropertyName = "TipoDescL2"
        Me.TipoDescL2.HeaderText = "TipoDescL2"
        Me.TipoDescL2.MinimumWidth = 10
        Me.TipoDescL2.Name = "TipoDescL2"
        Me.TipoDescL2.ReadOnly = True
        Me.TipoDescL2.Visible = False
        Me.TipoDescL2.Width = 340
        '
        'TipoDescL3
        '
        Me.TipoDescL3.DataPropertyName = "TipoDescL3"
        Me.TipoDescL3.HeaderText = "TipoDescL3"
        Me.TipoDescL3.MinimumWidth = 10
        Me.TipoDescL3.Name = "TipoDescL3"
        Me.TipoDescL3.ReadOnly = True
        Me.TipoDescL3.Visible = False
        Me.TipoDescL3.Width = 340
        '
        'TipoDescL4
        '
        Me.TipoDescL4.DataPropertyName = "TipoDescL4"
        Me.TipoDescL4.HeaderText = "TipoDescL4"
        Me.TipoDescL4.MinimumWidth = 10
        Me.TipoDescL4.Name = "TipoDescL4"
        Me.TipoDescL4.ReadOnly = True
        Me.TipoDescL4.Visible = False
        Me.TipoDescL4.Width = 340
        '
        'TipoDescL5
        '
        Me.TipoDescL5.DataPropertyName = "TipoDescL5"
        Me.TipoDescL5.HeaderText = "TipoDescL5"
        Me.TipoDescL5.MinimumWidth = 10
        Me.TipoDescL5.Name = "TipoDescL5"
        Me.TipoDescL5.ReadOnly = True
        Me.TipoDescL5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TipoDescL5.Visible = False
        Me.TipoDescL5.Width = 340
        '
        'LimiteIndirizzo
        '
        Me.LimiteIndirizzo.DataPropertyName = "LimiteIndirizzo"
        Me.LimiteIndirizzo.HeaderText = "LimiteIndirizzo"
        Me.LimiteIndirizzo.MinimumWidth = 6
        Me.LimiteIndirizzo.Name = "LimiteIndirizzo"
        Me.LimiteIndirizzo.ReadOnly = True
        Me.LimiteIndirizzo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LimiteIndirizzo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LimiteIndirizzo.Visible = False
        Me.LimiteIndirizzo.Width = 103
        '
        'PannelloL1
        '
        Me.PannelloL1.DataPropertyName = "PannelloL1"
        Me.PannelloL1.HeaderText = "Descrizione"
        Me.PannelloL1.MinimumWidth = 10
        Me.PannelloL1.Name = "PannelloL1"
        Me.PannelloL1.ReadOnly = True
        Me.PannelloL1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PannelloL1.Width = 445
        '
        'PannelloL2
        '
        Me.PannelloL2.DataPropertyName = "PannelloL2"
        Me.PannelloL2.HeaderText = "Description"
        Me.PannelloL2.MinimumWidth = 10
        Me.PannelloL2.Name = "PannelloL2"
        Me.PannelloL2.ReadOnly = True
        Me.PannelloL2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PannelloL2.Width = 445
        '
        'PannelloL3
        '
        Me.PannelloL3.DataPropertyName = "PannelloL3"
        Me.PannelloL3.HeaderText = "Descripción"
        Me.PannelloL3.MinimumWidth = 10
        Me.PannelloL3.Name = "PannelloL3"
        Me.PannelloL3.ReadOnly = True
        Me.PannelloL3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PannelloL3.Width = 445
        '
        'PannelloL5
        '
        Me.PannelloL5.DataPropertyName = "PannelloL5"
        Me.PannelloL5.HeaderText = "Beschreibung"
        Me.PannelloL5.MinimumWidth = 10
        Me.PannelloL5.Name = "PannelloL5"
        Me.PannelloL5.ReadOnly = True
        Me.PannelloL5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PannelloL5.Width = 445
        '
        'PannelloL4
        '
        Me.PannelloL4.DataPropertyName = "PannelloL4"
        Me.PannelloL4.HeaderText = "Description"
        Me.PannelloL4.MinimumWidth = 10
        Me.PannelloL4.Name = "PannelloL4"
        Me.PannelloL4.ReadOnly = True
        Me.PannelloL4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PannelloL4.Width = 445
        '
        'CodiceAVE
        '
        Me.CodiceAVE.DataPropertyName = "CodiceAVE"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CodiceAVE.DefaultCellStyle = DataGridViewCellStyle3
        Me.CodiceAVE.HeaderText = "Codice"
        Me.CodiceAVE.MinimumWidth = 6
        Me.CodiceAVE.Name = "CodiceAVE"
        Me.CodiceAVE.ReadOnly = True
        Me.CodiceAVE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CodiceAVE.Width = 110
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.MinimumWidth = 6
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID.Visible = False
        Me.ID.Width = 27
        '
        'Immagine
        '
        Me.Immagine.DataPropertyName = "Immagine"
        Me.Immagine.HeaderText = "Immagine"
        Me.Immagine.MinimumWidth = 6
        Me.Immagine.Name = "Immagine"
        Me.Immagine.ReadOnly = True
        Me.Immagine.Visible = False
        Me.Immagine.Width = 93
        '
        'TipoPannHex
        '
        Me.TipoPannHex.DataPropertyName = "TipoPannHex"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TipoPannHex.DefaultCellStyle = DataGridViewCellStyle4
        Me.TipoPannHex.HeaderText = "Tipo"
        Me.TipoPannHex.MinimumWidth = 6
        Me.TipoPannHex.Name = "TipoPannHex"
        Me.TipoPannHex.ReadOnly = True
        Me.TipoPannHex.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TipoPannHex.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TipoPannHex.Width = 60
        '
        'CodAVEBusHex
        '
        Me.CodAVEBusHex.DataPropertyName = "CodAVEBusHex"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CodAVEBusHex.DefaultCellStyle = DataGridViewCellStyle5
        Me.CodAVEBusHex.HeaderText = "UABC"
        Me.CodAVEBusHex.MinimumWidth = 6
        Me.CodAVEBusHex.Name = "CodAVEBusHex"
        Me.CodAVEBusHex.ReadOnly = True
        Me.CodAVEBusHex.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CodAVEBusHex.Width = 60
        '
        'NrFunzioni
        '
        Me.NrFunzioni.DataPropertyName = "NrFunzioni"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NrFunzioni.DefaultCellStyle = DataGridViewCellStyle7
        Me.NrFunzioni.HeaderText = "Funz."
        Me.NrFunzioni.MinimumWidth = 6
        Me.NrFunzioni.Name = "NrFunzioni"
        Me.NrFunzioni.ReadOnly = True
        Me.NrFunzioni.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NrFunzioni.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NrFunzioni.Width = 75
        '
        'NrParametri
        '
        Me.NrParametri.DataPropertyName = "NrParametri"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NrParametri.DefaultCellStyle = DataGridViewCellStyle10
        Me.NrParametri.HeaderText = "Param."
        Me.NrParametri.MinimumWidth = 6
        Me.NrParametri.Name = "NrParametri"
        Me.NrParametri.ReadOnly = True
        Me.NrParametri.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NrParametri.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NrParametri.Width = 75
        '
        'NrCanali
        '
        Me.NrCanali.DataPropertyName = "NrCanali"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NrCanali.DefaultCellStyle = DataGridViewCellStyle11
        Me.NrCanali.HeaderText = "Canali"
        Me.NrCanali.MinimumWidth = 6
        Me.NrCanali.Name = "NrCanali"
        Me.NrCanali.ReadOnly = True
        Me.NrCanali.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NrCanali.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NrCanali.Width = 75
        '
        'CodAVEBusDec
        '
        Me.CodAVEBusDec.DataPropertyName = "CodAVEBusDec"
        Me.CodAVEBusDec.HeaderText = "CodAVEBusDec"
        Me.CodAVEBusDec.MinimumWidth = 6
        Me.CodAVEBusDec.Name = "CodAVEBusDec"
        Me.CodAVEBusDec.ReadOnly = True
        Me.CodAVEBusDec.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CodAVEBusDec.Visible = False
        Me.CodAVEBusDec.Width = 134
        '
        'ParVersion
        '
        Me.ParVersion.DataPropertyName = "ParVersion"
        Me.ParVersion.HeaderText = "ParVersion"
        Me.ParVersion.MinimumWidth = 6
        Me.ParVersion.Name = "ParVersion"
        Me.ParVersion.ReadOnly = True
        Me.ParVersion.Visible = False
        Me.ParVersion.Width = 103
        '
        'QPannelliBindingSource
        '
        Me.QPannelliBindingSource.AllowNew = False
        Me.QPannelliBindingSource.DataMember = "qPannelli"
        Me.QPannelliBindingSource.DataSource = Me.AveBus
        '
        'AveBus
        '
        Me.AveBus.DataSetName = "AveBusDataSet"
        Me.AveBus.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tmrCheck
        '
        Me.tmrCheck.Enabled = True
        '
        'TipoDispositiviBindingSource
        '
        Me.TipoDispositiviBindingSource.DataMember = "TipoDispositivi"
        Me.TipoDispositiviBindingSource.DataSource = Me.AveBus
        '
        'QPannelliTableAdapter
        '
        Me.QPannelliTableAdapter.ClearBeforeFill = True
        '
        'TipoDispositiviTableAdapter
        '
        Me.TipoDispositiviTableAdapter.ClearBeforeFill = True
        '
        'tmrWarning
        '
        Me.tmrWarning.Enabled = True
        Me.tmrWarning.Interval = 750
        '
        'frmModules
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(930, 340)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpProgrammazione)
        Me.Controls.Add(Me.grpProgNext)
        Me.Controls.Add(Me.grpDescr)
        Me.Controls.Add(Me.dgwPanels)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 73)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(930, 340)
        Me.Name = "frmModules"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.grpProgrammazione.ResumeLayout(False)
        Me.grpProgrammazione.PerformLayout()
        Me.grpEsitoPrg.ResumeLayout(False)
        CType(Me.pBoxEsito, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pBoxWait, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCtrl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.grpAddress1.ResumeLayout(False)
        Me.grpAddress1.PerformLayout()
        CType(Me.AddLCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddHCh1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFunzioni1.ResumeLayout(False)
        Me.grpFunzioni1.PerformLayout()
        Me.grpParametri1.ResumeLayout(False)
        Me.grpParametri1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.grpAddress2.ResumeLayout(False)
        Me.grpAddress2.PerformLayout()
        CType(Me.AddLCh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddHCh2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFunzioni2.ResumeLayout(False)
        Me.grpFunzioni2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.grpAddress3.ResumeLayout(False)
        Me.grpAddress3.PerformLayout()
        CType(Me.AddLCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddHCh3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFunzioni3.ResumeLayout(False)
        Me.grpFunzioni3.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.grpAddress4.ResumeLayout(False)
        Me.grpAddress4.PerformLayout()
        CType(Me.AddLCh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddHCh4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFunzioni4.ResumeLayout(False)
        Me.grpFunzioni4.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.grpAddress5.ResumeLayout(False)
        Me.grpAddress5.PerformLayout()
        CType(Me.AddLCh5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddHCh5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFunzioni5.ResumeLayout(False)
        Me.grpFunzioni5.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.grpAddress6.ResumeLayout(False)
        Me.grpAddress6.PerformLayout()
        CType(Me.AddLCh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddHCh6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFunzioni6.ResumeLayout(False)
        Me.grpFunzioni6.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.AddLCh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddHCh7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.AddLCh8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddHCh8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.grpDescr.ResumeLayout(False)
        Me.grpCH8.ResumeLayout(False)
        Me.grpCH8.PerformLayout()
        Me.grpCH4.ResumeLayout(False)
        Me.grpCH4.PerformLayout()
        Me.grpCH7.ResumeLayout(False)
        Me.grpCH7.PerformLayout()
        Me.grpCH3.ResumeLayout(False)
        Me.grpCH3.PerformLayout()
        Me.grpCH6.ResumeLayout(False)
        Me.grpCH6.PerformLayout()
        Me.grpCH2.ResumeLayout(False)
        Me.grpCH2.PerformLayout()
        Me.grpCH5.ResumeLayout(False)
        Me.grpCH5.PerformLayout()
        Me.grpCH1.ResumeLayout(False)
        Me.grpCH1.PerformLayout()
        Me.grpProgNext.ResumeLayout(False)
        Me.grpProgNext.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgwPanels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QPannelliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AveBus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QPannelliBindingSource.Sort = "PannelloL1"
        CType(Me.TipoDispositiviBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
