Imports System.Threading
Imports System.Management
Imports System.ComponentModel

Partial Public Class frmDiscover
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDiscover))
        Me.tipProgOffline = New System.Windows.Forms.ToolTip(Me.components)
        Me.mnuDialog = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmMoveUp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmMoveDown = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmStartSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmStopSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmStartSearchUid = New System.Windows.Forms.ToolStripMenuItem()
        Me.lstPlantDevices = New System.Windows.Forms.ListView()
        Me.hdr0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.tmrProg = New System.Windows.Forms.Timer(Me.components)
        Me.tsmImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.grpScan = New System.Windows.Forms.GroupBox()
        Me.pnlPartial = New System.Windows.Forms.Panel()
        Me.chkTipoB = New System.Windows.Forms.CheckBox()
        Me.lblTypeB = New System.Windows.Forms.Label()
        Me.chkTipoE = New System.Windows.Forms.CheckBox()
        Me.chkTipoD = New System.Windows.Forms.CheckBox()
        Me.chkTipoC = New System.Windows.Forms.CheckBox()
        Me.chkTipoA = New System.Windows.Forms.CheckBox()
        Me.chkTipo8 = New System.Windows.Forms.CheckBox()
        Me.chkTipo7 = New System.Windows.Forms.CheckBox()
        Me.chkTipo6 = New System.Windows.Forms.CheckBox()
        Me.chkTipo5 = New System.Windows.Forms.CheckBox()
        Me.chkTipo4 = New System.Windows.Forms.CheckBox()
        Me.chkTipo3 = New System.Windows.Forms.CheckBox()
        Me.lblType3 = New System.Windows.Forms.Label()
        Me.lblTypeE = New System.Windows.Forms.Label()
        Me.lblType4 = New System.Windows.Forms.Label()
        Me.lblTypeD = New System.Windows.Forms.Label()
        Me.lblType5 = New System.Windows.Forms.Label()
        Me.lblTypeC = New System.Windows.Forms.Label()
        Me.lblType6 = New System.Windows.Forms.Label()
        Me.lblTypeA = New System.Windows.Forms.Label()
        Me.lblType7 = New System.Windows.Forms.Label()
        Me.lblType8 = New System.Windows.Forms.Label()
        Me.rbPartial = New System.Windows.Forms.RadioButton()
        Me.rbComplete = New System.Windows.Forms.RadioButton()
        Me.mnuDialog.SuspendLayout()
        Me.grpScan.SuspendLayout()
        Me.pnlPartial.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuDialog
        '
        Me.mnuDialog.BackColor = System.Drawing.Color.Black
        Me.mnuDialog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuDialog.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.mnuDialog.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClear, Me.tsmSave, Me.tsSeparator2, Me.tsmMoveUp, Me.tsmRemove, Me.tsmMoveDown, Me.tsSeparator3, Me.tsmStartSearch, Me.tsmStopSearch, Me.tsmStartSearchUid})
        Me.mnuDialog.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.mnuDialog.Name = "mnuDialog"
        Me.mnuDialog.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mnuDialog.Size = New System.Drawing.Size(247, 342)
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
        'tsmSave
        '
        Me.tsmSave.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmSave.ForeColor = System.Drawing.Color.Lime
        Me.tsmSave.Image = CType(resources.GetObject("tsmSave.Image"), System.Drawing.Image)
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.Size = New System.Drawing.Size(246, 38)
        Me.tsmSave.Text = "Save List"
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
        'tsmStartSearch
        '
        Me.tsmStartSearch.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmStartSearch.ForeColor = System.Drawing.Color.Aqua
        Me.tsmStartSearch.Image = CType(resources.GetObject("tsmStartSearch.Image"), System.Drawing.Image)
        Me.tsmStartSearch.Name = "tsmStartSearch"
        Me.tsmStartSearch.Size = New System.Drawing.Size(246, 38)
        Me.tsmStartSearch.Text = "Send programming data"
        '
        'tsmStopSearch
        '
        Me.tsmStopSearch.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.tsmStopSearch.ForeColor = System.Drawing.Color.Aqua
        Me.tsmStopSearch.Image = My.Resources.Resources.Discover
        Me.tsmStopSearch.Name = "tsmStopSearch"
        Me.tsmStopSearch.Size = New System.Drawing.Size(246, 38)
        Me.tsmStopSearch.Text = "Stop Discovery"
        '
        'tsmStartSearchUid
        '
        Me.tsmStartSearchUid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.tsmStartSearchUid.ForeColor = System.Drawing.Color.Aqua
        Me.tsmStartSearchUid.Image = CType(resources.GetObject("tsmStartSearchUid.Image"), System.Drawing.Image)
        Me.tsmStartSearchUid.Name = "tsmStartSearchUid"
        Me.tsmStartSearchUid.Size = New System.Drawing.Size(246, 38)
        Me.tsmStartSearchUid.Text = "Ricerca UID"
        '
        'lstPlantDevices
        '
        Me.lstPlantDevices.BackColor = System.Drawing.Color.Black
        Me.lstPlantDevices.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstPlantDevices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.hdr0})
        Me.lstPlantDevices.ContextMenuStrip = Me.mnuDialog
        Me.lstPlantDevices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPlantDevices.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPlantDevices.ForeColor = System.Drawing.Color.LemonChiffon
        Me.lstPlantDevices.FullRowSelect = True
        Me.lstPlantDevices.GridLines = True
        Me.lstPlantDevices.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstPlantDevices.Location = New System.Drawing.Point(0, 0)
        Me.lstPlantDevices.MultiSelect = False
        Me.lstPlantDevices.Name = "lstPlantDevices"
        Me.lstPlantDevices.ShowGroups = False
        Me.lstPlantDevices.Size = New System.Drawing.Size(710, 322)
        Me.lstPlantDevices.TabIndex = 24
        Me.lstPlantDevices.UseCompatibleStateImageBehavior = False
        Me.lstPlantDevices.View = System.Windows.Forms.View.Details
        '
        'hdr0
        '
        Me.hdr0.Width = 1900
        '
        'tmrProg
        '
        Me.tmrProg.Enabled = True
        Me.tmrProg.Interval = 50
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
        'grpScan
        '
        Me.grpScan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpScan.BackColor = System.Drawing.Color.Transparent
        Me.grpScan.Controls.Add(Me.pnlPartial)
        Me.grpScan.Controls.Add(Me.rbPartial)
        Me.grpScan.Controls.Add(Me.rbComplete)
        Me.grpScan.ForeColor = System.Drawing.Color.DarkOrange
        Me.grpScan.Location = New System.Drawing.Point(482, 25)
        Me.grpScan.Name = "grpScan"
        Me.grpScan.Size = New System.Drawing.Size(216, 285)
        Me.grpScan.TabIndex = 25
        Me.grpScan.TabStop = False
        Me.grpScan.Text = "Scan mode"
        '
        'pnlPartial
        '
        Me.pnlPartial.Controls.Add(Me.chkTipoB)
        Me.pnlPartial.Controls.Add(Me.lblTypeB)
        Me.pnlPartial.Controls.Add(Me.chkTipoE)
        Me.pnlPartial.Controls.Add(Me.chkTipoD)
        Me.pnlPartial.Controls.Add(Me.chkTipoC)
        Me.pnlPartial.Controls.Add(Me.chkTipoA)
        Me.pnlPartial.Controls.Add(Me.chkTipo8)
        Me.pnlPartial.Controls.Add(Me.chkTipo7)
        Me.pnlPartial.Controls.Add(Me.chkTipo6)
        Me.pnlPartial.Controls.Add(Me.chkTipo5)
        Me.pnlPartial.Controls.Add(Me.chkTipo4)
        Me.pnlPartial.Controls.Add(Me.chkTipo3)
        Me.pnlPartial.Controls.Add(Me.lblType3)
        Me.pnlPartial.Controls.Add(Me.lblTypeE)
        Me.pnlPartial.Controls.Add(Me.lblType4)
        Me.pnlPartial.Controls.Add(Me.lblTypeD)
        Me.pnlPartial.Controls.Add(Me.lblType5)
        Me.pnlPartial.Controls.Add(Me.lblTypeC)
        Me.pnlPartial.Controls.Add(Me.lblType6)
        Me.pnlPartial.Controls.Add(Me.lblTypeA)
        Me.pnlPartial.Controls.Add(Me.lblType7)
        Me.pnlPartial.Controls.Add(Me.lblType8)
        Me.pnlPartial.Location = New System.Drawing.Point(19, 59)
        Me.pnlPartial.Name = "pnlPartial"
        Me.pnlPartial.Size = New System.Drawing.Size(191, 220)
        Me.pnlPartial.TabIndex = 28
        '
        'chkTipoB
        '
        Me.chkTipoB.AutoSize = True
        Me.chkTipoB.ForeColor = System.Drawing.Color.Beige
        Me.chkTipoB.Location = New System.Drawing.Point(6, 139)
        Me.chkTipoB.Name = "chkTipoB"
        Me.chkTipoB.Size = New System.Drawing.Size(15, 14)
        Me.chkTipoB.TabIndex = 37
        Me.chkTipoB.UseVisualStyleBackColor = True
        '
        'lblTypeB
        '
        Me.lblTypeB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeB.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblTypeB.Location = New System.Drawing.Point(26, 135)
        Me.lblTypeB.Name = "lblTypeB"
        Me.lblTypeB.Size = New System.Drawing.Size(162, 19)
        Me.lblTypeB.TabIndex = 36
        Me.lblTypeB.Text = "Tipo B"
        Me.lblTypeB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTipoE
        '
        Me.chkTipoE.AutoSize = True
        Me.chkTipoE.ForeColor = System.Drawing.Color.Beige
        Me.chkTipoE.Location = New System.Drawing.Point(6, 196)
        Me.chkTipoE.Name = "chkTipoE"
        Me.chkTipoE.Size = New System.Drawing.Size(15, 14)
        Me.chkTipoE.TabIndex = 35
        Me.chkTipoE.UseVisualStyleBackColor = True
        '
        'chkTipoD
        '
        Me.chkTipoD.AutoSize = True
        Me.chkTipoD.ForeColor = System.Drawing.Color.Beige
        Me.chkTipoD.Location = New System.Drawing.Point(6, 177)
        Me.chkTipoD.Name = "chkTipoD"
        Me.chkTipoD.Size = New System.Drawing.Size(15, 14)
        Me.chkTipoD.TabIndex = 34
        Me.chkTipoD.UseVisualStyleBackColor = True
        '
        'chkTipoC
        '
        Me.chkTipoC.AutoSize = True
        Me.chkTipoC.ForeColor = System.Drawing.Color.Beige
        Me.chkTipoC.Location = New System.Drawing.Point(6, 158)
        Me.chkTipoC.Name = "chkTipoC"
        Me.chkTipoC.Size = New System.Drawing.Size(15, 14)
        Me.chkTipoC.TabIndex = 33
        Me.chkTipoC.UseVisualStyleBackColor = True
        '
        'chkTipoA
        '
        Me.chkTipoA.AutoSize = True
        Me.chkTipoA.ForeColor = System.Drawing.Color.Beige
        Me.chkTipoA.Location = New System.Drawing.Point(6, 120)
        Me.chkTipoA.Name = "chkTipoA"
        Me.chkTipoA.Size = New System.Drawing.Size(15, 14)
        Me.chkTipoA.TabIndex = 32
        Me.chkTipoA.UseVisualStyleBackColor = True
        '
        'chkTipo8
        '
        Me.chkTipo8.AutoSize = True
        Me.chkTipo8.ForeColor = System.Drawing.Color.Beige
        Me.chkTipo8.Location = New System.Drawing.Point(6, 101)
        Me.chkTipo8.Name = "chkTipo8"
        Me.chkTipo8.Size = New System.Drawing.Size(15, 14)
        Me.chkTipo8.TabIndex = 31
        Me.chkTipo8.UseVisualStyleBackColor = True
        '
        'chkTipo7
        '
        Me.chkTipo7.AutoSize = True
        Me.chkTipo7.ForeColor = System.Drawing.Color.Beige
        Me.chkTipo7.Location = New System.Drawing.Point(6, 82)
        Me.chkTipo7.Name = "chkTipo7"
        Me.chkTipo7.Size = New System.Drawing.Size(15, 14)
        Me.chkTipo7.TabIndex = 30
        Me.chkTipo7.UseVisualStyleBackColor = True
        '
        'chkTipo6
        '
        Me.chkTipo6.AutoSize = True
        Me.chkTipo6.ForeColor = System.Drawing.Color.Beige
        Me.chkTipo6.Location = New System.Drawing.Point(6, 63)
        Me.chkTipo6.Name = "chkTipo6"
        Me.chkTipo6.Size = New System.Drawing.Size(15, 14)
        Me.chkTipo6.TabIndex = 29
        Me.chkTipo6.UseVisualStyleBackColor = True
        '
        'chkTipo5
        '
        Me.chkTipo5.AutoSize = True
        Me.chkTipo5.ForeColor = System.Drawing.Color.Beige
        Me.chkTipo5.Location = New System.Drawing.Point(6, 44)
        Me.chkTipo5.Name = "chkTipo5"
        Me.chkTipo5.Size = New System.Drawing.Size(15, 14)
        Me.chkTipo5.TabIndex = 28
        Me.chkTipo5.UseVisualStyleBackColor = True
        '
        'chkTipo4
        '
        Me.chkTipo4.AutoSize = True
        Me.chkTipo4.ForeColor = System.Drawing.Color.Beige
        Me.chkTipo4.Location = New System.Drawing.Point(6, 25)
        Me.chkTipo4.Name = "chkTipo4"
        Me.chkTipo4.Size = New System.Drawing.Size(15, 14)
        Me.chkTipo4.TabIndex = 27
        Me.chkTipo4.UseVisualStyleBackColor = True
        '
        'chkTipo3
        '
        Me.chkTipo3.AutoSize = True
        Me.chkTipo3.ForeColor = System.Drawing.Color.Beige
        Me.chkTipo3.Location = New System.Drawing.Point(6, 6)
        Me.chkTipo3.Name = "chkTipo3"
        Me.chkTipo3.Size = New System.Drawing.Size(15, 14)
        Me.chkTipo3.TabIndex = 26
        Me.chkTipo3.UseVisualStyleBackColor = True
        '
        'lblType3
        '
        Me.lblType3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType3.ForeColor = System.Drawing.Color.GreenYellow
        Me.lblType3.Location = New System.Drawing.Point(26, 2)
        Me.lblType3.Name = "lblType3"
        Me.lblType3.Size = New System.Drawing.Size(162, 19)
        Me.lblType3.TabIndex = 3
        Me.lblType3.Text = "Tipo 3"
        Me.lblType3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTypeE
        '
        Me.lblTypeE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeE.ForeColor = System.Drawing.Color.Red
        Me.lblTypeE.Location = New System.Drawing.Point(26, 192)
        Me.lblTypeE.Name = "lblTypeE"
        Me.lblTypeE.Size = New System.Drawing.Size(162, 19)
        Me.lblTypeE.TabIndex = 25
        Me.lblTypeE.Text = "Tipo E"
        Me.lblTypeE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType4
        '
        Me.lblType4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType4.ForeColor = System.Drawing.Color.Yellow
        Me.lblType4.Location = New System.Drawing.Point(26, 21)
        Me.lblType4.Name = "lblType4"
        Me.lblType4.Size = New System.Drawing.Size(162, 19)
        Me.lblType4.TabIndex = 5
        Me.lblType4.Text = "Tipo 4"
        Me.lblType4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTypeD
        '
        Me.lblTypeD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeD.ForeColor = System.Drawing.Color.Pink
        Me.lblTypeD.Location = New System.Drawing.Point(26, 173)
        Me.lblTypeD.Name = "lblTypeD"
        Me.lblTypeD.Size = New System.Drawing.Size(162, 19)
        Me.lblTypeD.TabIndex = 23
        Me.lblTypeD.Text = "Tipo D"
        Me.lblTypeD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType5
        '
        Me.lblType5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblType5.Location = New System.Drawing.Point(26, 40)
        Me.lblType5.Name = "lblType5"
        Me.lblType5.Size = New System.Drawing.Size(162, 19)
        Me.lblType5.TabIndex = 7
        Me.lblType5.Text = "Tipo 5"
        Me.lblType5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTypeC
        '
        Me.lblTypeC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeC.ForeColor = System.Drawing.Color.Violet
        Me.lblTypeC.Location = New System.Drawing.Point(26, 154)
        Me.lblTypeC.Name = "lblTypeC"
        Me.lblTypeC.Size = New System.Drawing.Size(162, 19)
        Me.lblTypeC.TabIndex = 21
        Me.lblTypeC.Text = "Tipo C"
        Me.lblTypeC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType6
        '
        Me.lblType6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType6.ForeColor = System.Drawing.Color.Orange
        Me.lblType6.Location = New System.Drawing.Point(26, 59)
        Me.lblType6.Name = "lblType6"
        Me.lblType6.Size = New System.Drawing.Size(162, 19)
        Me.lblType6.TabIndex = 9
        Me.lblType6.Text = "Tipo 6"
        Me.lblType6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTypeA
        '
        Me.lblTypeA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTypeA.ForeColor = System.Drawing.Color.Chocolate
        Me.lblTypeA.Location = New System.Drawing.Point(26, 116)
        Me.lblTypeA.Name = "lblTypeA"
        Me.lblTypeA.Size = New System.Drawing.Size(162, 19)
        Me.lblTypeA.TabIndex = 19
        Me.lblTypeA.Text = "Tipo A"
        Me.lblTypeA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType7
        '
        Me.lblType7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType7.ForeColor = System.Drawing.Color.Lime
        Me.lblType7.Location = New System.Drawing.Point(26, 78)
        Me.lblType7.Name = "lblType7"
        Me.lblType7.Size = New System.Drawing.Size(162, 19)
        Me.lblType7.TabIndex = 13
        Me.lblType7.Text = "Tipo 7"
        Me.lblType7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblType8
        '
        Me.lblType8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType8.ForeColor = System.Drawing.Color.LightBlue
        Me.lblType8.Location = New System.Drawing.Point(26, 97)
        Me.lblType8.Name = "lblType8"
        Me.lblType8.Size = New System.Drawing.Size(162, 19)
        Me.lblType8.TabIndex = 15
        Me.lblType8.Text = "Tipo 8"
        Me.lblType8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbPartial
        '
        Me.rbPartial.AutoSize = True
        Me.rbPartial.ForeColor = System.Drawing.Color.Beige
        Me.rbPartial.Location = New System.Drawing.Point(6, 39)
        Me.rbPartial.Name = "rbPartial"
        Me.rbPartial.Size = New System.Drawing.Size(128, 19)
        Me.rbPartial.TabIndex = 27
        Me.rbPartial.Text = "User defined scan"
        Me.rbPartial.UseVisualStyleBackColor = True
        '
        'rbComplete
        '
        Me.rbComplete.AutoSize = True
        Me.rbComplete.Checked = True
        Me.rbComplete.ForeColor = System.Drawing.Color.Beige
        Me.rbComplete.Location = New System.Drawing.Point(6, MAX_WAIT)
        Me.rbComplete.Name = "rbComplete"
        Me.rbComplete.Size = New System.Drawing.Size(75, 19)
        Me.rbComplete.TabIndex = 26
        Me.rbComplete.TabStop = True
        Me.rbComplete.Text = "Full scan"
        Me.rbComplete.UseVisualStyleBackColor = True
        '
        'frmDiscover
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(710, 322)
        Me.Controls.Add(Me.grpScan)
        Me.Controls.Add(Me.lstPlantDevices)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Location = New System.Drawing.Point(936, 74)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(235, 361)
        Me.Name = "frmDiscover"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Dispositivi rilevati sull'impianto"
        Me.mnuDialog.ResumeLayout(False)
        Me.grpScan.ResumeLayout(False)
        Me.grpScan.PerformLayout()
        Me.pnlPartial.ResumeLayout(False)
        Me.pnlPartial.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
