<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProgOffline
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProgOffline))
        Me.tipProgOffline = New System.Windows.Forms.ToolTip(Me.components)
        Me.mnuDialog = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmImport = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem
        Me.tsSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmDescRow = New System.Windows.Forms.ToolStripMenuItem
        Me.tsSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmMoveUp = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmRemove = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmMoveDown = New System.Windows.Forms.ToolStripMenuItem
        Me.tsSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmSetProg = New System.Windows.Forms.ToolStripMenuItem
        Me.lstProgMsg = New System.Windows.Forms.ListView
        Me.hdr0 = New System.Windows.Forms.ColumnHeader
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog
        Me.pnlDesc = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblCH6 = New System.Windows.Forms.Label
        Me.lblCH5 = New System.Windows.Forms.Label
        Me.lblCH4 = New System.Windows.Forms.Label
        Me.lblCH3 = New System.Windows.Forms.Label
        Me.lblCH2 = New System.Windows.Forms.Label
        Me.lblCH1 = New System.Windows.Forms.Label
        Me.txtDesc6 = New System.Windows.Forms.TextBox
        Me.txtDesc5 = New System.Windows.Forms.TextBox
        Me.txtDesc4 = New System.Windows.Forms.TextBox
        Me.txtDesc3 = New System.Windows.Forms.TextBox
        Me.txtDesc2 = New System.Windows.Forms.TextBox
        Me.lblItem = New System.Windows.Forms.Label
        Me.btnDesc = New System.Windows.Forms.Button
        Me.txtDesc1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDesc = New System.Windows.Forms.Label
        Me.pnlDescS = New System.Windows.Forms.Panel
        Me.tmrProg = New System.Windows.Forms.Timer(Me.components)
        Me.pnlAddS = New System.Windows.Forms.Panel
        Me.pnlAdd = New System.Windows.Forms.Panel
        Me.btnAdd = New System.Windows.Forms.Button
        Me.numL = New System.Windows.Forms.NumericUpDown
        Me.numH = New System.Windows.Forms.NumericUpDown
        Me.lblAdd = New System.Windows.Forms.Label
        Me.lblRowDesc = New System.Windows.Forms.Label
        Me.pnlRowDesc = New System.Windows.Forms.Panel
        Me.txtRowDesc = New System.Windows.Forms.TextBox
        Me.btnRowCanc = New System.Windows.Forms.Button
        Me.btnRowOK = New System.Windows.Forms.Button
        Me.pnlRowDescS = New System.Windows.Forms.Panel
        Me.mnuDialog.SuspendLayout()
        Me.pnlDesc.SuspendLayout()
        Me.pnlAdd.SuspendLayout()
        CType(Me.numL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRowDesc.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuDialog
        '
        Me.mnuDialog.BackColor = System.Drawing.Color.Black
        Me.mnuDialog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuDialog.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.mnuDialog.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClear, Me.tsmImport, Me.tsmSave, Me.tsSeparator1, Me.tsmDescRow, Me.tsSeparator2, Me.tsmMoveUp, Me.tsmRemove, Me.tsmMoveDown, Me.tsSeparator3, Me.tsmSetProg})
        Me.mnuDialog.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.mnuDialog.Name = "mnuDialog"
        Me.mnuDialog.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mnuDialog.Size = New System.Drawing.Size(247, 326)
        '
        'tsmClear
        '
        Me.tsmClear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmClear.ForeColor = System.Drawing.Color.Yellow
        Me.tsmClear.Image = CType(resources.GetObject("tsmClear.Image"), System.Drawing.Image)
        Me.tsmClear.Name = "tsmClear"
        Me.tsmClear.Size = New System.Drawing.Size(246, 38)
        Me.tsmClear.Text = "Clear List"
        '
        'tsmImport
        '
        Me.tsmImport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmImport.ForeColor = System.Drawing.Color.Red
        Me.tsmImport.Image = CType(resources.GetObject("tsmImport.Image"), System.Drawing.Image)
        Me.tsmImport.Name = "tsmImport"
        Me.tsmImport.Size = New System.Drawing.Size(246, 38)
        Me.tsmImport.Text = "Import list"
        '
        'tsmSave
        '
        Me.tsmSave.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmSave.ForeColor = System.Drawing.Color.Lime
        Me.tsmSave.Image = CType(resources.GetObject("tsmSave.Image"), System.Drawing.Image)
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.Size = New System.Drawing.Size(246, 38)
        Me.tsmSave.Text = "Save List"
        '
        'tsSeparator1
        '
        Me.tsSeparator1.Name = "tsSeparator1"
        Me.tsSeparator1.Size = New System.Drawing.Size(243, 6)
        '
        'tsmDescRow
        '
        Me.tsmDescRow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmDescRow.ForeColor = System.Drawing.Color.Magenta
        Me.tsmDescRow.Image = CType(resources.GetObject("tsmDescRow.Image"), System.Drawing.Image)
        Me.tsmDescRow.Name = "tsmDescRow"
        Me.tsmDescRow.Size = New System.Drawing.Size(246, 38)
        Me.tsmDescRow.Text = "Inserisce descrizione"
        '
        'tsSeparator2
        '
        Me.tsSeparator2.Name = "tsSeparator2"
        Me.tsSeparator2.Size = New System.Drawing.Size(243, 6)
        '
        'tsmMoveUp
        '
        Me.tsmMoveUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmMoveUp.ForeColor = System.Drawing.Color.Lime
        Me.tsmMoveUp.Image = CType(resources.GetObject("tsmMoveUp.Image"), System.Drawing.Image)
        Me.tsmMoveUp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsmMoveUp.Name = "tsmMoveUp"
        Me.tsmMoveUp.Size = New System.Drawing.Size(246, 38)
        Me.tsmMoveUp.Text = "Move Up"
        '
        'tsmRemove
        '
        Me.tsmRemove.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmRemove.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsmRemove.Image = CType(resources.GetObject("tsmRemove.Image"), System.Drawing.Image)
        Me.tsmRemove.Name = "tsmRemove"
        Me.tsmRemove.Size = New System.Drawing.Size(246, 38)
        Me.tsmRemove.Text = "Remove element"
        '
        'tsmMoveDown
        '
        Me.tsmMoveDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmMoveDown.ForeColor = System.Drawing.Color.Lime
        Me.tsmMoveDown.Image = CType(resources.GetObject("tsmMoveDown.Image"), System.Drawing.Image)
        Me.tsmMoveDown.Name = "tsmMoveDown"
        Me.tsmMoveDown.Size = New System.Drawing.Size(246, 38)
        Me.tsmMoveDown.Text = "Move Down"
        '
        'tsSeparator3
        '
        Me.tsSeparator3.Name = "tsSeparator3"
        Me.tsSeparator3.Size = New System.Drawing.Size(243, 6)
        '
        'tsmSetProg
        '
        Me.tsmSetProg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmSetProg.ForeColor = System.Drawing.Color.Aqua
        Me.tsmSetProg.Image = CType(resources.GetObject("tsmSetProg.Image"), System.Drawing.Image)
        Me.tsmSetProg.Name = "tsmSetProg"
        Me.tsmSetProg.Size = New System.Drawing.Size(246, 38)
        Me.tsmSetProg.Text = "Send programming data"
        '
        'lstProgMsg
        '
        Me.lstProgMsg.BackColor = System.Drawing.Color.Black
        Me.lstProgMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstProgMsg.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.hdr0})
        Me.lstProgMsg.ContextMenuStrip = Me.mnuDialog
        Me.lstProgMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstProgMsg.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstProgMsg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lstProgMsg.FullRowSelect = True
        Me.lstProgMsg.GridLines = True
        Me.lstProgMsg.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstProgMsg.Location = New System.Drawing.Point(0, 0)
        Me.lstProgMsg.MultiSelect = False
        Me.lstProgMsg.Name = "lstProgMsg"
        Me.lstProgMsg.ShowGroups = False
        Me.lstProgMsg.Size = New System.Drawing.Size(710, 322)
        Me.lstProgMsg.TabIndex = 24
        Me.lstProgMsg.UseCompatibleStateImageBehavior = False
        Me.lstProgMsg.View = System.Windows.Forms.View.Details
        '
        'hdr0
        '
        Me.hdr0.Width = 1900
        '
        'pnlDesc
        '
        Me.pnlDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlDesc.BackColor = System.Drawing.Color.Black
        Me.pnlDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDesc.Controls.Add(Me.btnCancel)
        Me.pnlDesc.Controls.Add(Me.lblCH6)
        Me.pnlDesc.Controls.Add(Me.lblCH5)
        Me.pnlDesc.Controls.Add(Me.lblCH4)
        Me.pnlDesc.Controls.Add(Me.lblCH3)
        Me.pnlDesc.Controls.Add(Me.lblCH2)
        Me.pnlDesc.Controls.Add(Me.lblCH1)
        Me.pnlDesc.Controls.Add(Me.txtDesc6)
        Me.pnlDesc.Controls.Add(Me.txtDesc5)
        Me.pnlDesc.Controls.Add(Me.txtDesc4)
        Me.pnlDesc.Controls.Add(Me.txtDesc3)
        Me.pnlDesc.Controls.Add(Me.txtDesc2)
        Me.pnlDesc.Controls.Add(Me.lblItem)
        Me.pnlDesc.Controls.Add(Me.btnDesc)
        Me.pnlDesc.Controls.Add(Me.txtDesc1)
        Me.pnlDesc.Controls.Add(Me.Label1)
        Me.pnlDesc.Location = New System.Drawing.Point(5, 113)
        Me.pnlDesc.Name = "pnlDesc"
        Me.pnlDesc.Size = New System.Drawing.Size(350, 194)
        Me.pnlDesc.TabIndex = 25
        Me.pnlDesc.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.ForeColor = System.Drawing.Color.Red
        Me.btnCancel.Location = New System.Drawing.Point(293, 86)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(48, 48)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblCH6
        '
        Me.lblCH6.AutoSize = True
        Me.lblCH6.ForeColor = System.Drawing.Color.Goldenrod
        Me.lblCH6.Location = New System.Drawing.Point(18, 140)
        Me.lblCH6.Name = "lblCH6"
        Me.lblCH6.Size = New System.Drawing.Size(14, 15)
        Me.lblCH6.TabIndex = 14
        Me.lblCH6.Text = "6"
        '
        'lblCH5
        '
        Me.lblCH5.AutoSize = True
        Me.lblCH5.ForeColor = System.Drawing.Color.Goldenrod
        Me.lblCH5.Location = New System.Drawing.Point(18, 116)
        Me.lblCH5.Name = "lblCH5"
        Me.lblCH5.Size = New System.Drawing.Size(14, 15)
        Me.lblCH5.TabIndex = 13
        Me.lblCH5.Text = "5"
        '
        'lblCH4
        '
        Me.lblCH4.AutoSize = True
        Me.lblCH4.ForeColor = System.Drawing.Color.Goldenrod
        Me.lblCH4.Location = New System.Drawing.Point(18, 92)
        Me.lblCH4.Name = "lblCH4"
        Me.lblCH4.Size = New System.Drawing.Size(14, 15)
        Me.lblCH4.TabIndex = 12
        Me.lblCH4.Text = "4"
        '
        'lblCH3
        '
        Me.lblCH3.AutoSize = True
        Me.lblCH3.ForeColor = System.Drawing.Color.Goldenrod
        Me.lblCH3.Location = New System.Drawing.Point(18, 68)
        Me.lblCH3.Name = "lblCH3"
        Me.lblCH3.Size = New System.Drawing.Size(14, 15)
        Me.lblCH3.TabIndex = 11
        Me.lblCH3.Text = "3"
        '
        'lblCH2
        '
        Me.lblCH2.AutoSize = True
        Me.lblCH2.ForeColor = System.Drawing.Color.Goldenrod
        Me.lblCH2.Location = New System.Drawing.Point(18, 44)
        Me.lblCH2.Name = "lblCH2"
        Me.lblCH2.Size = New System.Drawing.Size(14, 15)
        Me.lblCH2.TabIndex = 10
        Me.lblCH2.Text = "2"
        '
        'lblCH1
        '
        Me.lblCH1.AutoSize = True
        Me.lblCH1.ForeColor = System.Drawing.Color.Goldenrod
        Me.lblCH1.Location = New System.Drawing.Point(18, 20)
        Me.lblCH1.Name = "lblCH1"
        Me.lblCH1.Size = New System.Drawing.Size(14, 15)
        Me.lblCH1.TabIndex = 9
        Me.lblCH1.Text = "1"
        '
        'txtDesc6
        '
        Me.txtDesc6.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDesc6.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc6.ForeColor = System.Drawing.Color.Yellow
        Me.txtDesc6.Location = New System.Drawing.Point(40, 136)
        Me.txtDesc6.MaxLength = 32
        Me.txtDesc6.Name = "txtDesc6"
        Me.txtDesc6.Size = New System.Drawing.Size(245, 22)
        Me.txtDesc6.TabIndex = 8
        '
        'txtDesc5
        '
        Me.txtDesc5.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDesc5.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc5.ForeColor = System.Drawing.Color.Yellow
        Me.txtDesc5.Location = New System.Drawing.Point(40, 112)
        Me.txtDesc5.MaxLength = 32
        Me.txtDesc5.Name = "txtDesc5"
        Me.txtDesc5.Size = New System.Drawing.Size(245, 22)
        Me.txtDesc5.TabIndex = 7
        '
        'txtDesc4
        '
        Me.txtDesc4.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDesc4.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc4.ForeColor = System.Drawing.Color.Yellow
        Me.txtDesc4.Location = New System.Drawing.Point(40, 88)
        Me.txtDesc4.MaxLength = 32
        Me.txtDesc4.Name = "txtDesc4"
        Me.txtDesc4.Size = New System.Drawing.Size(245, 22)
        Me.txtDesc4.TabIndex = 6
        '
        'txtDesc3
        '
        Me.txtDesc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDesc3.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc3.ForeColor = System.Drawing.Color.Yellow
        Me.txtDesc3.Location = New System.Drawing.Point(40, 64)
        Me.txtDesc3.MaxLength = 32
        Me.txtDesc3.Name = "txtDesc3"
        Me.txtDesc3.Size = New System.Drawing.Size(245, 22)
        Me.txtDesc3.TabIndex = 5
        '
        'txtDesc2
        '
        Me.txtDesc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDesc2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc2.ForeColor = System.Drawing.Color.Yellow
        Me.txtDesc2.Location = New System.Drawing.Point(40, 40)
        Me.txtDesc2.MaxLength = 32
        Me.txtDesc2.Name = "txtDesc2"
        Me.txtDesc2.Size = New System.Drawing.Size(245, 22)
        Me.txtDesc2.TabIndex = 4
        '
        'lblItem
        '
        Me.lblItem.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem.ForeColor = System.Drawing.Color.Aqua
        Me.lblItem.Location = New System.Drawing.Point(17, 164)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(266, 20)
        Me.lblItem.TabIndex = 2
        Me.lblItem.Text = "44_ABTM03B"
        Me.lblItem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDesc
        '
        Me.btnDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btnDesc.BackgroundImage = CType(resources.GetObject("btnDesc.BackgroundImage"), System.Drawing.Image)
        Me.btnDesc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnDesc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDesc.Location = New System.Drawing.Point(293, 139)
        Me.btnDesc.Name = "btnDesc"
        Me.btnDesc.Size = New System.Drawing.Size(48, 48)
        Me.btnDesc.TabIndex = 1
        Me.btnDesc.UseVisualStyleBackColor = False
        '
        'txtDesc1
        '
        Me.txtDesc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDesc1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc1.ForeColor = System.Drawing.Color.Yellow
        Me.txtDesc1.Location = New System.Drawing.Point(40, 16)
        Me.txtDesc1.MaxLength = 32
        Me.txtDesc1.Name = "txtDesc1"
        Me.txtDesc1.Size = New System.Drawing.Size(245, 22)
        Me.txtDesc1.TabIndex = 0
        Me.txtDesc1.Text = "123456789012345678901234"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 162)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 24)
        Me.Label1.TabIndex = 3
        '
        'lblDesc
        '
        Me.lblDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDesc.BackColor = System.Drawing.Color.Yellow
        Me.lblDesc.ForeColor = System.Drawing.Color.Black
        Me.lblDesc.Location = New System.Drawing.Point(15, 101)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(197, 21)
        Me.lblDesc.TabIndex = 26
        Me.lblDesc.Text = "Descrizione dispositivo"
        Me.lblDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDesc.Visible = False
        '
        'pnlDescS
        '
        Me.pnlDescS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlDescS.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlDescS.Location = New System.Drawing.Point(10, 116)
        Me.pnlDescS.Name = "pnlDescS"
        Me.pnlDescS.Size = New System.Drawing.Size(350, 194)
        Me.pnlDescS.TabIndex = 27
        Me.pnlDescS.Visible = False
        '
        'tmrProg
        '
        Me.tmrProg.Enabled = True
        Me.tmrProg.Interval = 50
        '
        'pnlAddS
        '
        Me.pnlAddS.BackColor = System.Drawing.Color.DimGray
        Me.pnlAddS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAddS.Location = New System.Drawing.Point(18, 20)
        Me.pnlAddS.Name = "pnlAddS"
        Me.pnlAddS.Size = New System.Drawing.Size(221, 74)
        Me.pnlAddS.TabIndex = 29
        Me.pnlAddS.Visible = False
        '
        'pnlAdd
        '
        Me.pnlAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAdd.Controls.Add(Me.btnAdd)
        Me.pnlAdd.Controls.Add(Me.numL)
        Me.pnlAdd.Controls.Add(Me.numH)
        Me.pnlAdd.Location = New System.Drawing.Point(15, 18)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(220, 74)
        Me.pnlAdd.TabIndex = 30
        Me.pnlAdd.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.ForeColor = System.Drawing.Color.Lime
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.Location = New System.Drawing.Point(166, 16)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(48, 48)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'numL
        '
        Me.numL.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.numL.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numL.ForeColor = System.Drawing.Color.Lime
        Me.numL.Hexadecimal = True
        Me.numL.Location = New System.Drawing.Point(67, 23)
        Me.numL.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numL.Name = "numL"
        Me.numL.Size = New System.Drawing.Size(54, 35)
        Me.numL.TabIndex = 1
        Me.numL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numH
        '
        Me.numH.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.numH.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numH.ForeColor = System.Drawing.Color.Lime
        Me.numH.Hexadecimal = True
        Me.numH.Location = New System.Drawing.Point(7, 23)
        Me.numH.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numH.Name = "numH"
        Me.numH.Size = New System.Drawing.Size(54, 35)
        Me.numH.TabIndex = 0
        Me.numH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAdd
        '
        Me.lblAdd.BackColor = System.Drawing.Color.Lime
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(23, 9)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(169, 21)
        Me.lblAdd.TabIndex = 31
        Me.lblAdd.Text = "Address of the first channel"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAdd.Visible = False
        '
        'lblRowDesc
        '
        Me.lblRowDesc.BackColor = System.Drawing.Color.Lime
        Me.lblRowDesc.ForeColor = System.Drawing.Color.Black
        Me.lblRowDesc.Location = New System.Drawing.Point(9, 8)
        Me.lblRowDesc.Name = "lblRowDesc"
        Me.lblRowDesc.Size = New System.Drawing.Size(226, 21)
        Me.lblRowDesc.TabIndex = 34
        Me.lblRowDesc.Text = "Address of the first channel"
        Me.lblRowDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRowDesc.Visible = False
        '
        'pnlRowDesc
        '
        Me.pnlRowDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRowDesc.Controls.Add(Me.txtRowDesc)
        Me.pnlRowDesc.Controls.Add(Me.btnRowCanc)
        Me.pnlRowDesc.Controls.Add(Me.btnRowOK)
        Me.pnlRowDesc.Location = New System.Drawing.Point(5, 17)
        Me.pnlRowDesc.Name = "pnlRowDesc"
        Me.pnlRowDesc.Size = New System.Drawing.Size(354, 44)
        Me.pnlRowDesc.TabIndex = 33
        Me.pnlRowDesc.Visible = False
        '
        'txtRowDesc
        '
        Me.txtRowDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtRowDesc.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRowDesc.ForeColor = System.Drawing.Color.Yellow
        Me.txtRowDesc.Location = New System.Drawing.Point(3, 14)
        Me.txtRowDesc.MaxLength = 32
        Me.txtRowDesc.Name = "txtRowDesc"
        Me.txtRowDesc.Size = New System.Drawing.Size(269, 22)
        Me.txtRowDesc.TabIndex = 4
        Me.txtRowDesc.Text = "12345678901234567890123456789012"
        '
        'btnRowCanc
        '
        Me.btnRowCanc.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btnRowCanc.BackgroundImage = CType(resources.GetObject("btnRowCanc.BackgroundImage"), System.Drawing.Image)
        Me.btnRowCanc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnRowCanc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRowCanc.ForeColor = System.Drawing.Color.Red
        Me.btnRowCanc.Location = New System.Drawing.Point(316, 4)
        Me.btnRowCanc.Name = "btnRowCanc"
        Me.btnRowCanc.Size = New System.Drawing.Size(32, 32)
        Me.btnRowCanc.TabIndex = 3
        Me.btnRowCanc.UseVisualStyleBackColor = False
        '
        'btnRowOK
        '
        Me.btnRowOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btnRowOK.BackgroundImage = CType(resources.GetObject("btnRowOK.BackgroundImage"), System.Drawing.Image)
        Me.btnRowOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnRowOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRowOK.ForeColor = System.Drawing.Color.Lime
        Me.btnRowOK.Location = New System.Drawing.Point(278, 4)
        Me.btnRowOK.Name = "btnRowOK"
        Me.btnRowOK.Size = New System.Drawing.Size(32, 32)
        Me.btnRowOK.TabIndex = 2
        Me.btnRowOK.UseVisualStyleBackColor = False
        '
        'pnlRowDescS
        '
        Me.pnlRowDescS.BackColor = System.Drawing.Color.DimGray
        Me.pnlRowDescS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRowDescS.Location = New System.Drawing.Point(9, 20)
        Me.pnlRowDescS.Name = "pnlRowDescS"
        Me.pnlRowDescS.Size = New System.Drawing.Size(354, 44)
        Me.pnlRowDescS.TabIndex = 32
        Me.pnlRowDescS.Visible = False
        '
        'frmProgOffline
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(710, 322)
        Me.Controls.Add(Me.lblRowDesc)
        Me.Controls.Add(Me.pnlRowDesc)
        Me.Controls.Add(Me.pnlRowDescS)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.pnlAddS)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.pnlDesc)
        Me.Controls.Add(Me.pnlDescS)
        Me.Controls.Add(Me.lstProgMsg)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Location = New System.Drawing.Point(936, 74)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(235, 361)
        Me.Name = "frmProgOffline"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Dispositivi da programmare"
        Me.mnuDialog.ResumeLayout(False)
        Me.pnlDesc.ResumeLayout(False)
        Me.pnlDesc.PerformLayout()
        Me.pnlAdd.ResumeLayout(False)
        CType(Me.numL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRowDesc.ResumeLayout(False)
        Me.pnlRowDesc.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tipProgOffline As System.Windows.Forms.ToolTip
    Friend WithEvents mnuDialog As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstProgMsg As System.Windows.Forms.ListView
    Friend WithEvents hdr0 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmRemove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents pnlDesc As System.Windows.Forms.Panel
    Friend WithEvents txtDesc1 As System.Windows.Forms.TextBox
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents btnDesc As System.Windows.Forms.Button
    Friend WithEvents pnlDescS As System.Windows.Forms.Panel
    Friend WithEvents tsmSetProg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblItem As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tmrProg As System.Windows.Forms.Timer
    Friend WithEvents pnlAddS As System.Windows.Forms.Panel
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents numL As System.Windows.Forms.NumericUpDown
    Friend WithEvents numH As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAdd As System.Windows.Forms.Label
    Friend WithEvents txtDesc6 As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc5 As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDesc2 As System.Windows.Forms.TextBox
    Friend WithEvents lblCH6 As System.Windows.Forms.Label
    Friend WithEvents lblCH5 As System.Windows.Forms.Label
    Friend WithEvents lblCH4 As System.Windows.Forms.Label
    Friend WithEvents lblCH3 As System.Windows.Forms.Label
    Friend WithEvents lblCH2 As System.Windows.Forms.Label
    Friend WithEvents lblCH1 As System.Windows.Forms.Label
    Friend WithEvents tsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmDescRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblRowDesc As System.Windows.Forms.Label
    Friend WithEvents pnlRowDesc As System.Windows.Forms.Panel
    Friend WithEvents txtRowDesc As System.Windows.Forms.TextBox
    Friend WithEvents btnRowCanc As System.Windows.Forms.Button
    Friend WithEvents btnRowOK As System.Windows.Forms.Button
    Friend WithEvents pnlRowDescS As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tsmMoveUp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMoveDown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSeparator3 As System.Windows.Forms.ToolStripSeparator
End Class
