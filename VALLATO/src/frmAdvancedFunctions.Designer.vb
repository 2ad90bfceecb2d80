<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdvancedFunctions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdvancedFunctions))
        Me.lstAdvMsg = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblPar1 = New System.Windows.Forms.Label()
        Me.lvwFunctionType = New System.Windows.Forms.ListBox()
        Me.lblPar4 = New System.Windows.Forms.Label()
        Me.lblPar3 = New System.Windows.Forms.Label()
        Me.lblPar2 = New System.Windows.Forms.Label()
        Me.lvwModalityTyp = New System.Windows.Forms.ListBox()
        Me.lvwDeviceSearchCommand = New System.Windows.Forms.ListBox()
        Me.numSearchFamily = New System.Windows.Forms.NumericUpDown()
        Me.numCmd4 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lvwFamilyTypes2 = New System.Windows.Forms.ListBox()
        Me.lvwFamilyTypes1 = New System.Windows.Forms.ListBox()
        Me.lblBlinkCommandStatus = New System.Windows.Forms.Label()
        Me.chkResetUid = New System.Windows.Forms.CheckBox()
        Me.numCmd3 = New System.Windows.Forms.NumericUpDown()
        Me.numCmd2 = New System.Windows.Forms.NumericUpDown()
        Me.numCmd1 = New System.Windows.Forms.NumericUpDown()
        Me.btnCloseAdv = New System.Windows.Forms.Button()
        Me.btnPlayAdv = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.tbxAdvancedFunctWait = New System.Windows.Forms.TextBox()
        Me.btnClearAdv = New System.Windows.Forms.Button()
        CType(Me.numSearchFamily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCmd4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numCmd3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCmd2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCmd1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstAdvMsg
        '
        Me.lstAdvMsg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstAdvMsg.AutoArrange = False
        Me.lstAdvMsg.BackColor = System.Drawing.Color.Black
        Me.lstAdvMsg.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstAdvMsg.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.lstAdvMsg.ForeColor = System.Drawing.Color.Yellow
        Me.lstAdvMsg.FullRowSelect = True
        Me.lstAdvMsg.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstAdvMsg.HideSelection = False
        Me.lstAdvMsg.Location = New System.Drawing.Point(280, 11)
        Me.lstAdvMsg.MultiSelect = False
        Me.lstAdvMsg.Name = "lstAdvMsg"
        Me.lstAdvMsg.ShowGroups = False
        Me.lstAdvMsg.Size = New System.Drawing.Size(454, 213)
        Me.lstAdvMsg.TabIndex = 10
        Me.lstAdvMsg.UseCompatibleStateImageBehavior = False
        Me.lstAdvMsg.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 1200
        '
        'lblPar1
        '
        Me.lblPar1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPar1.Location = New System.Drawing.Point(6, 70)
        Me.lblPar1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPar1.Name = "lblPar1"
        Me.lblPar1.Size = New System.Drawing.Size(86, 18)
        Me.lblPar1.TabIndex = 16
        Me.lblPar1.Text = "Modalità:"
        '
        'lvwFunctionType
        '
        Me.lvwFunctionType.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lvwFunctionType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lvwFunctionType.ForeColor = System.Drawing.Color.Yellow
        Me.lvwFunctionType.FormattingEnabled = True
        Me.lvwFunctionType.ItemHeight = 14
        Me.lvwFunctionType.Location = New System.Drawing.Point(4, 19)
        Me.lvwFunctionType.Name = "lvwFunctionType"
        Me.lvwFunctionType.Size = New System.Drawing.Size(250, 32)
        Me.lvwFunctionType.TabIndex = 44
        '
        'lblPar4
        '
        Me.lblPar4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPar4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPar4.Location = New System.Drawing.Point(6, 175)
        Me.lblPar4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPar4.Name = "lblPar4"
        Me.lblPar4.Size = New System.Drawing.Size(86, 18)
        Me.lblPar4.TabIndex = 46
        Me.lblPar4.Text = "UID:"
        '
        'lblPar3
        '
        Me.lblPar3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPar3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPar3.Location = New System.Drawing.Point(6, 146)
        Me.lblPar3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPar3.Name = "lblPar3"
        Me.lblPar3.Size = New System.Drawing.Size(86, 18)
        Me.lblPar3.TabIndex = 48
        Me.lblPar3.Text = "Famiglia:"
        '
        'lblPar2
        '
        Me.lblPar2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPar2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPar2.Location = New System.Drawing.Point(6, 106)
        Me.lblPar2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPar2.Name = "lblPar2"
        Me.lblPar2.Size = New System.Drawing.Size(86, 18)
        Me.lblPar2.TabIndex = 50
        Me.lblPar2.Text = "Comando:"
        '
        'lvwModalityTyp
        '
        Me.lvwModalityTyp.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lvwModalityTyp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lvwModalityTyp.ForeColor = System.Drawing.Color.White
        Me.lvwModalityTyp.FormattingEnabled = True
        Me.lvwModalityTyp.ItemHeight = 14
        Me.lvwModalityTyp.Location = New System.Drawing.Point(68, 70)
        Me.lvwModalityTyp.Name = "lvwModalityTyp"
        Me.lvwModalityTyp.Size = New System.Drawing.Size(186, 32)
        Me.lvwModalityTyp.TabIndex = 53
        '
        'lvwDeviceSearchCommand
        '
        Me.lvwDeviceSearchCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lvwDeviceSearchCommand.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lvwDeviceSearchCommand.ForeColor = System.Drawing.Color.White
        Me.lvwDeviceSearchCommand.FormattingEnabled = True
        Me.lvwDeviceSearchCommand.ItemHeight = 14
        Me.lvwDeviceSearchCommand.Location = New System.Drawing.Point(68, 108)
        Me.lvwDeviceSearchCommand.Name = "lvwDeviceSearchCommand"
        Me.lvwDeviceSearchCommand.Size = New System.Drawing.Size(186, 32)
        Me.lvwDeviceSearchCommand.TabIndex = 54
        '
        'numSearchFamily
        '
        Me.numSearchFamily.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.numSearchFamily.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.numSearchFamily.ForeColor = System.Drawing.Color.White
        Me.numSearchFamily.Hexadecimal = True
        Me.numSearchFamily.Location = New System.Drawing.Point(68, 145)
        Me.numSearchFamily.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.numSearchFamily.Name = "numSearchFamily"
        Me.numSearchFamily.Size = New System.Drawing.Size(118, 20)
        Me.numSearchFamily.TabIndex = 55
        Me.numSearchFamily.Visible = False
        '
        'numCmd4
        '
        Me.numCmd4.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.numCmd4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.numCmd4.ForeColor = System.Drawing.Color.White
        Me.numCmd4.Hexadecimal = True
        Me.numCmd4.Location = New System.Drawing.Point(68, 175)
        Me.numCmd4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numCmd4.Name = "numCmd4"
        Me.numCmd4.Size = New System.Drawing.Size(186, 20)
        Me.numCmd4.TabIndex = 56
        Me.numCmd4.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lvwFamilyTypes2)
        Me.GroupBox1.Controls.Add(Me.lvwFamilyTypes1)
        Me.GroupBox1.Controls.Add(Me.lblBlinkCommandStatus)
        Me.GroupBox1.Controls.Add(Me.chkResetUid)
        Me.GroupBox1.Controls.Add(Me.numCmd3)
        Me.GroupBox1.Controls.Add(Me.numCmd2)
        Me.GroupBox1.Controls.Add(Me.numCmd1)
        Me.GroupBox1.Controls.Add(Me.numCmd4)
        Me.GroupBox1.Controls.Add(Me.numSearchFamily)
        Me.GroupBox1.Controls.Add(Me.lvwDeviceSearchCommand)
        Me.GroupBox1.Controls.Add(Me.lvwModalityTyp)
        Me.GroupBox1.Controls.Add(Me.lblPar2)
        Me.GroupBox1.Controls.Add(Me.lblPar3)
        Me.GroupBox1.Controls.Add(Me.lblPar4)
        Me.GroupBox1.Controls.Add(Me.lvwFunctionType)
        Me.GroupBox1.Controls.Add(Me.lblPar1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(269, 290)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selezione funzione"
        '
        'lvwFamilyTypes2
        '
        Me.lvwFamilyTypes2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lvwFamilyTypes2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lvwFamilyTypes2.ForeColor = System.Drawing.Color.White
        Me.lvwFamilyTypes2.FormattingEnabled = True
        Me.lvwFamilyTypes2.ItemHeight = 14
        Me.lvwFamilyTypes2.Location = New System.Drawing.Point(68, 175)
        Me.lvwFamilyTypes2.Name = "lvwFamilyTypes2"
        Me.lvwFamilyTypes2.Size = New System.Drawing.Size(186, 32)
        Me.lvwFamilyTypes2.TabIndex = 62
        '
        'lvwFamilyTypes1
        '
        Me.lvwFamilyTypes1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lvwFamilyTypes1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lvwFamilyTypes1.ForeColor = System.Drawing.Color.White
        Me.lvwFamilyTypes1.FormattingEnabled = True
        Me.lvwFamilyTypes1.ItemHeight = 14
        Me.lvwFamilyTypes1.Location = New System.Drawing.Point(68, 146)
        Me.lvwFamilyTypes1.Name = "lvwFamilyTypes1"
        Me.lvwFamilyTypes1.Size = New System.Drawing.Size(186, 32)
        Me.lvwFamilyTypes1.TabIndex = 61
        '
        'lblBlinkCommandStatus
        '
        Me.lblBlinkCommandStatus.AutoSize = True
        Me.lblBlinkCommandStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblBlinkCommandStatus.Location = New System.Drawing.Point(6, 228)
        Me.lblBlinkCommandStatus.Name = "lblBlinkCommandStatus"
        Me.lblBlinkCommandStatus.Size = New System.Drawing.Size(261, 19)
        Me.lblBlinkCommandStatus.TabIndex = 60
        Me.lblBlinkCommandStatus.Text = "xxxxxxxxxxxxxxxxxxxxxxxxxxxx"
        '
        'chkResetUid
        '
        Me.chkResetUid.AutoSize = True
        Me.chkResetUid.BackColor = System.Drawing.Color.Transparent
        Me.chkResetUid.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.chkResetUid.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkResetUid.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkResetUid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkResetUid.ForeColor = System.Drawing.Color.DarkOrange
        Me.chkResetUid.Location = New System.Drawing.Point(6, 146)
        Me.chkResetUid.Name = "chkResetUid"
        Me.chkResetUid.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkResetUid.Size = New System.Drawing.Size(78, 18)
        Me.chkResetUid.TabIndex = 41
        Me.chkResetUid.Text = "Reset UID"
        Me.chkResetUid.UseVisualStyleBackColor = False
        '
        'numCmd3
        '
        Me.numCmd3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.numCmd3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.numCmd3.ForeColor = System.Drawing.Color.White
        Me.numCmd3.Hexadecimal = True
        Me.numCmd3.Location = New System.Drawing.Point(68, 145)
        Me.numCmd3.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.numCmd3.Name = "numCmd3"
        Me.numCmd3.Size = New System.Drawing.Size(186, 20)
        Me.numCmd3.TabIndex = 59
        Me.numCmd3.Visible = False
        '
        'numCmd2
        '
        Me.numCmd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.numCmd2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.numCmd2.ForeColor = System.Drawing.Color.White
        Me.numCmd2.Hexadecimal = True
        Me.numCmd2.Location = New System.Drawing.Point(68, 105)
        Me.numCmd2.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.numCmd2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCmd2.Name = "numCmd2"
        Me.numCmd2.Size = New System.Drawing.Size(186, 20)
        Me.numCmd2.TabIndex = 58
        Me.numCmd2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCmd2.Visible = False
        '
        'numCmd1
        '
        Me.numCmd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.numCmd1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.numCmd1.ForeColor = System.Drawing.Color.White
        Me.numCmd1.Hexadecimal = True
        Me.numCmd1.Location = New System.Drawing.Point(68, 69)
        Me.numCmd1.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.numCmd1.Name = "numCmd1"
        Me.numCmd1.Size = New System.Drawing.Size(186, 20)
        Me.numCmd1.TabIndex = 57
        Me.numCmd1.Visible = False
        '
        'btnCloseAdv
        '
        Me.btnCloseAdv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseAdv.BackColor = System.Drawing.Color.Black
        Me.btnCloseAdv.BackgroundImage = CType(resources.GetObject("btnCloseAdv.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseAdv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCloseAdv.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseAdv.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseAdv.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseAdv.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseAdv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseAdv.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnCloseAdv.Location = New System.Drawing.Point(401, 12)
        Me.btnCloseAdv.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseAdv.Name = "btnCloseAdv"
        Me.btnCloseAdv.Size = New System.Drawing.Size(44, 44)
        Me.btnCloseAdv.TabIndex = 16
        Me.btnCloseAdv.TabStop = False
        Me.btnCloseAdv.UseVisualStyleBackColor = False
        '
        'btnPlayAdv
        '
        Me.btnPlayAdv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlayAdv.BackColor = System.Drawing.Color.Black
        Me.btnPlayAdv.BackgroundImage = Global.VALLATO.My.Resources.Resources.Play
        Me.btnPlayAdv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPlayAdv.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPlayAdv.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPlayAdv.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPlayAdv.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPlayAdv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlayAdv.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnPlayAdv.Location = New System.Drawing.Point(309, 11)
        Me.btnPlayAdv.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPlayAdv.Name = "btnPlayAdv"
        Me.btnPlayAdv.Size = New System.Drawing.Size(44, 44)
        Me.btnPlayAdv.TabIndex = 14
        Me.btnPlayAdv.TabStop = False
        Me.btnPlayAdv.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.tbxAdvancedFunctWait)
        Me.GroupBox3.Controls.Add(Me.btnPlayAdv)
        Me.GroupBox3.Controls.Add(Me.btnCloseAdv)
        Me.GroupBox3.Controls.Add(Me.btnClearAdv)
        Me.GroupBox3.Location = New System.Drawing.Point(281, 232)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(453, 63)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        '
        'tbxAdvancedFunctWait
        '
        Me.tbxAdvancedFunctWait.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.tbxAdvancedFunctWait.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxAdvancedFunctWait.ForeColor = System.Drawing.Color.DarkOrange
        Me.tbxAdvancedFunctWait.Location = New System.Drawing.Point(7, 21)
        Me.tbxAdvancedFunctWait.Name = "tbxAdvancedFunctWait"
        Me.tbxAdvancedFunctWait.Size = New System.Drawing.Size(439, 26)
        Me.tbxAdvancedFunctWait.TabIndex = 17
        Me.tbxAdvancedFunctWait.Text = "ATTENDERE"
        Me.tbxAdvancedFunctWait.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnClearAdv
        '
        Me.btnClearAdv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearAdv.BackColor = System.Drawing.Color.Black
        Me.btnClearAdv.BackgroundImage = CType(resources.GetObject("btnClearAdv.BackgroundImage"), System.Drawing.Image)
        Me.btnClearAdv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnClearAdv.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnClearAdv.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClearAdv.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClearAdv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearAdv.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnClearAdv.Location = New System.Drawing.Point(217, 12)
        Me.btnClearAdv.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClearAdv.Name = "btnClearAdv"
        Me.btnClearAdv.Size = New System.Drawing.Size(44, 44)
        Me.btnClearAdv.TabIndex = 15
        Me.btnClearAdv.TabStop = False
        Me.btnClearAdv.UseVisualStyleBackColor = False
        '
        'frmAdvancedFunctions
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(742, 304)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lstAdvMsg)
        Me.Controls.Add(Me.GroupBox3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAdvancedFunctions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Funzioni avanzate"
        CType(Me.numSearchFamily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCmd4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numCmd3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCmd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCmd1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstAdvMsg As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblPar1 As System.Windows.Forms.Label
    Friend WithEvents lvwFunctionType As System.Windows.Forms.ListBox
    Friend WithEvents lblPar4 As System.Windows.Forms.Label
    Friend WithEvents lblPar3 As System.Windows.Forms.Label
    Friend WithEvents lblPar2 As System.Windows.Forms.Label
    Friend WithEvents lvwModalityTyp As System.Windows.Forms.ListBox
    Friend WithEvents lvwDeviceSearchCommand As System.Windows.Forms.ListBox
    Friend WithEvents numSearchFamily As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCmd4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkResetUid As System.Windows.Forms.CheckBox
    Friend WithEvents btnCloseAdv As System.Windows.Forms.Button
    Friend WithEvents btnPlayAdv As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClearAdv As System.Windows.Forms.Button
    Friend WithEvents numCmd2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCmd1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCmd3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBlinkCommandStatus As System.Windows.Forms.Label
    Friend WithEvents lvwFamilyTypes1 As System.Windows.Forms.ListBox
    Friend WithEvents lvwFamilyTypes2 As System.Windows.Forms.ListBox
    Friend WithEvents tbxAdvancedFunctWait As System.Windows.Forms.TextBox
End Class
