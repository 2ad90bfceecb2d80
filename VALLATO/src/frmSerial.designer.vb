<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSerial
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSerial))
        Me.serialeToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrRestoreCommunication = New System.Windows.Forms.Timer(Me.components)
        Me.images = New System.Windows.Forms.ImageList(Me.components)
        Me.tbCommunication = New System.Windows.Forms.TabControl()
        Me.tbpCOM = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pBoxBRALANOR232 = New System.Windows.Forms.PictureBox()
        Me.chkUSBonly = New System.Windows.Forms.CheckBox()
        Me.grpDebug = New System.Windows.Forms.GroupBox()
        Me.cmbStop = New System.Windows.Forms.ComboBox()
        Me.cmbSpeed = New System.Windows.Forms.ComboBox()
        Me.lblStop = New System.Windows.Forms.Label()
        Me.lblSpeed = New System.Windows.Forms.Label()
        Me.rbS = New System.Windows.Forms.RadioButton()
        Me.rbM = New System.Windows.Forms.RadioButton()
        Me.rbO = New System.Windows.Forms.RadioButton()
        Me.rbE = New System.Windows.Forms.RadioButton()
        Me.chkAutoRecover = New System.Windows.Forms.CheckBox()
        Me.rbN = New System.Windows.Forms.RadioButton()
        Me.lblParity = New System.Windows.Forms.Label()
        Me.grpBRALANOR232 = New System.Windows.Forms.GroupBox()
        Me.lblBRALANOROk = New System.Windows.Forms.Label()
        Me.lblBRALANORColl = New System.Windows.Forms.Label()
        Me.lblBRALANOROn = New System.Windows.Forms.Label()
        Me.pboxBRALANORTraffic = New System.Windows.Forms.PictureBox()
        Me.pboxBRALANORColl = New System.Windows.Forms.PictureBox()
        Me.pboxBRALANOROn = New System.Windows.Forms.PictureBox()
        Me.grpSeriale = New System.Windows.Forms.GroupBox()
        Me.lblSeriale = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.pboxSeriale = New System.Windows.Forms.PictureBox()
        Me.cmbPort = New System.Windows.Forms.ComboBox()
        Me.chkSeriale = New System.Windows.Forms.CheckBox()
        Me.tbpLAN = New System.Windows.Forms.TabPage()
        Me.btnCheckLAN = New System.Windows.Forms.Button()
        Me.lblRete = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblBSAlink = New System.Windows.Forms.Label()
        Me.lblBSAtx = New System.Windows.Forms.Label()
        Me.lblBSArx = New System.Windows.Forms.Label()
        Me.pboxBSAlink = New System.Windows.Forms.PictureBox()
        Me.pboxBSAtx = New System.Windows.Forms.PictureBox()
        Me.pboxBSArx = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pBoxRete = New System.Windows.Forms.PictureBox()
        Me.txtIPport = New System.Windows.Forms.TextBox()
        Me.txtIPAddress = New System.Windows.Forms.TextBox()
        Me.chkRete = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbpALB = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblSerialeALB = New System.Windows.Forms.Label()
        Me.btnSearchALB = New System.Windows.Forms.Button()
        Me.pboxSerialeALB = New System.Windows.Forms.PictureBox()
        Me.cmbPortALB = New System.Windows.Forms.ComboBox()
        Me.chkSerialeALB = New System.Windows.Forms.CheckBox()
        Me.tpbIOT = New System.Windows.Forms.TabPage()
        Me.lblReteIOT = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pBoxReteIOT = New System.Windows.Forms.PictureBox()
        Me.txtIPportIOT = New System.Windows.Forms.TextBox()
        Me.txtIPAddressIOT = New System.Windows.Forms.TextBox()
        Me.chkReteIOT = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tmrLED = New System.Windows.Forms.Timer(Me.components)
        Me.tbCommunication.SuspendLayout()
        Me.tbpCOM.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pBoxBRALANOR232, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDebug.SuspendLayout()
        Me.grpBRALANOR232.SuspendLayout()
        CType(Me.pboxBRALANORTraffic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxBRALANORColl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxBRALANOROn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSeriale.SuspendLayout()
        CType(Me.pboxSeriale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpLAN.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pboxBSAlink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxBSAtx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxBSArx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pBoxRete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpALB.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.pboxSerialeALB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpbIOT.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pBoxReteIOT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'serialeToolTip
        '
        Me.serialeToolTip.AutomaticDelay = 300
        Me.serialeToolTip.BackColor = System.Drawing.Color.Red
        Me.serialeToolTip.ForeColor = System.Drawing.Color.Yellow
        Me.serialeToolTip.IsBalloon = True
        Me.serialeToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.serialeToolTip.ToolTipTitle = "Informazioni supplementari"
        '
        'tmrRestoreCommunication
        '
        Me.tmrRestoreCommunication.Enabled = True
        Me.tmrRestoreCommunication.Interval = 1000
        '
        'images
        '
        Me.images.ImageStream = CType(resources.GetObject("images.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.images.TransparentColor = System.Drawing.Color.Transparent
        Me.images.Images.SetKeyName(0, "ARNET.png")
        Me.images.Images.SetKeyName(1, "if_usb.png")
        Me.images.Images.SetKeyName(2, "bubble48x48.png")
        '
        'tbCommunication
        '
        Me.tbCommunication.Controls.Add(Me.tbpCOM)
        Me.tbCommunication.Controls.Add(Me.tbpLAN)
        Me.tbCommunication.Controls.Add(Me.tbpALB)
        Me.tbCommunication.Controls.Add(Me.tpbIOT)
        Me.tbCommunication.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCommunication.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCommunication.ImageList = Me.images
        Me.tbCommunication.Location = New System.Drawing.Point(0, 0)
        Me.tbCommunication.Margin = New System.Windows.Forms.Padding(1)
        Me.tbCommunication.Name = "tbCommunication"
        Me.tbCommunication.SelectedIndex = 0
        Me.tbCommunication.Size = New System.Drawing.Size(235, 338)
        Me.tbCommunication.TabIndex = 10
        '
        'tbpCOM
        '
        Me.tbpCOM.BackColor = System.Drawing.Color.Black
        Me.tbpCOM.Controls.Add(Me.GroupBox1)
        Me.tbpCOM.Controls.Add(Me.grpDebug)
        Me.tbpCOM.Controls.Add(Me.grpBRALANOR232)
        Me.tbpCOM.Controls.Add(Me.grpSeriale)
        Me.tbpCOM.ImageIndex = 1
        Me.tbpCOM.Location = New System.Drawing.Point(4, 31)
        Me.tbpCOM.Name = "tbpCOM"
        Me.tbpCOM.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpCOM.Size = New System.Drawing.Size(227, 303)
        Me.tbpCOM.TabIndex = 0
        Me.tbpCOM.Text = "BRALANOR"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pBoxBRALANOR232)
        Me.GroupBox1.Controls.Add(Me.chkUSBonly)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(4, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(216, 72)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'pBoxBRALANOR232
        '
        Me.pBoxBRALANOR232.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxBRALANOR232.Cursor = System.Windows.Forms.Cursors.Default
        Me.pBoxBRALANOR232.Image = My.Resources.Resources.NoPhotoAvail
        Me.pBoxBRALANOR232.Location = New System.Drawing.Point(2, 8)
        Me.pBoxBRALANOR232.Margin = New System.Windows.Forms.Padding(4)
        Me.pBoxBRALANOR232.Name = "pBoxBRALANOR232"
        Me.pBoxBRALANOR232.Size = New System.Drawing.Size(92, 61)
        Me.pBoxBRALANOR232.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pBoxBRALANOR232.TabIndex = 7
        Me.pBoxBRALANOR232.TabStop = False
        '
        'chkUSBonly
        '
        Me.chkUSBonly.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUSBonly.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUSBonly.ForeColor = System.Drawing.Color.Red
        Me.chkUSBonly.Location = New System.Drawing.Point(89, 14)
        Me.chkUSBonly.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUSBonly.Name = "chkUSBonly"
        Me.chkUSBonly.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkUSBonly.Size = New System.Drawing.Size(122, 49)
        Me.chkUSBonly.TabIndex = 13
        Me.chkUSBonly.Text = "Attiva"
        Me.chkUSBonly.UseVisualStyleBackColor = True
        '
        'grpDebug
        '
        Me.grpDebug.Controls.Add(Me.cmbStop)
        Me.grpDebug.Controls.Add(Me.cmbSpeed)
        Me.grpDebug.Controls.Add(Me.lblStop)
        Me.grpDebug.Controls.Add(Me.lblSpeed)
        Me.grpDebug.Controls.Add(Me.rbS)
        Me.grpDebug.Controls.Add(Me.rbM)
        Me.grpDebug.Controls.Add(Me.rbO)
        Me.grpDebug.Controls.Add(Me.rbE)
        Me.grpDebug.Controls.Add(Me.chkAutoRecover)
        Me.grpDebug.Controls.Add(Me.rbN)
        Me.grpDebug.Controls.Add(Me.lblParity)
        Me.grpDebug.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpDebug.Location = New System.Drawing.Point(4, 139)
        Me.grpDebug.Name = "grpDebug"
        Me.grpDebug.Size = New System.Drawing.Size(218, 76)
        Me.grpDebug.TabIndex = 8
        Me.grpDebug.TabStop = False
        Me.grpDebug.Text = "Debug"
        Me.grpDebug.Visible = False
        '
        'cmbStop
        '
        Me.cmbStop.BackColor = System.Drawing.Color.Black
        Me.cmbStop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbStop.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStop.ForeColor = System.Drawing.Color.Yellow
        Me.cmbStop.FormattingEnabled = True
        Me.cmbStop.Items.AddRange(New Object() {"None", "1", "1.5", "2"})
        Me.cmbStop.Location = New System.Drawing.Point(164, 33)
        Me.cmbStop.Name = "cmbStop"
        Me.cmbStop.Size = New System.Drawing.Size(48, 23)
        Me.cmbStop.TabIndex = 17
        '
        'cmbSpeed
        '
        Me.cmbSpeed.BackColor = System.Drawing.Color.Black
        Me.cmbSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpeed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbSpeed.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSpeed.ForeColor = System.Drawing.Color.Yellow
        Me.cmbSpeed.FormattingEnabled = True
        Me.cmbSpeed.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "19200"})
        Me.cmbSpeed.Location = New System.Drawing.Point(56, 33)
        Me.cmbSpeed.Name = "cmbSpeed"
        Me.cmbSpeed.Size = New System.Drawing.Size(71, 23)
        Me.cmbSpeed.TabIndex = 15
        '
        'lblStop
        '
        Me.lblStop.AutoSize = True
        Me.lblStop.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop.ForeColor = System.Drawing.Color.Yellow
        Me.lblStop.Location = New System.Drawing.Point(131, 38)
        Me.lblStop.Name = "lblStop"
        Me.lblStop.Size = New System.Drawing.Size(28, 15)
        Me.lblStop.TabIndex = 16
        Me.lblStop.Text = "Stop"
        '
        'lblSpeed
        '
        Me.lblSpeed.AutoSize = True
        Me.lblSpeed.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeed.ForeColor = System.Drawing.Color.Yellow
        Me.lblSpeed.Location = New System.Drawing.Point(3, 38)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.Size = New System.Drawing.Size(52, 15)
        Me.lblSpeed.TabIndex = 14
        Me.lblSpeed.Text = "Velocidad"
        '
        'rbS
        '
        Me.rbS.AutoSize = True
        Me.rbS.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbS.ForeColor = System.Drawing.Color.Yellow
        Me.rbS.Location = New System.Drawing.Point(185, 13)
        Me.rbS.Name = "rbS"
        Me.rbS.Size = New System.Drawing.Size(31, 19)
        Me.rbS.TabIndex = 13
        Me.rbS.Text = "S"
        Me.rbS.UseVisualStyleBackColor = True
        '
        'rbM
        '
        Me.rbM.AutoSize = True
        Me.rbM.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbM.ForeColor = System.Drawing.Color.Yellow
        Me.rbM.Location = New System.Drawing.Point(148, 12)
        Me.rbM.Name = "rbM"
        Me.rbM.Size = New System.Drawing.Size(33, 19)
        Me.rbM.TabIndex = 12
        Me.rbM.Text = "M"
        Me.rbM.UseVisualStyleBackColor = True
        '
        'rbO
        '
        Me.rbO.AutoSize = True
        Me.rbO.Checked = True
        Me.rbO.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbO.ForeColor = System.Drawing.Color.Yellow
        Me.rbO.Location = New System.Drawing.Point(112, 13)
        Me.rbO.Name = "rbO"
        Me.rbO.Size = New System.Drawing.Size(32, 19)
        Me.rbO.TabIndex = 11
        Me.rbO.TabStop = True
        Me.rbO.Text = "O"
        Me.rbO.UseVisualStyleBackColor = True
        '
        'rbE
        '
        Me.rbE.AutoSize = True
        Me.rbE.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbE.ForeColor = System.Drawing.Color.Yellow
        Me.rbE.Location = New System.Drawing.Point(77, 13)
        Me.rbE.Name = "rbE"
        Me.rbE.Size = New System.Drawing.Size(31, 19)
        Me.rbE.TabIndex = 10
        Me.rbE.Text = "E"
        Me.rbE.UseVisualStyleBackColor = True
        '
        'chkAutoRecover
        '
        Me.chkAutoRecover.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoRecover.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAutoRecover.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoRecover.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkAutoRecover.Location = New System.Drawing.Point(6, 55)
        Me.chkAutoRecover.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAutoRecover.Name = "chkAutoRecover"
        Me.chkAutoRecover.Size = New System.Drawing.Size(206, 21)
        Me.chkAutoRecover.TabIndex = 18
        Me.chkAutoRecover.Text = "Autoripristino delle collisioni"
        Me.chkAutoRecover.UseVisualStyleBackColor = False
        '
        'rbN
        '
        Me.rbN.AutoSize = True
        Me.rbN.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbN.ForeColor = System.Drawing.Color.Yellow
        Me.rbN.Location = New System.Drawing.Point(41, 13)
        Me.rbN.Name = "rbN"
        Me.rbN.Size = New System.Drawing.Size(32, 19)
        Me.rbN.TabIndex = 9
        Me.rbN.Text = "N"
        Me.rbN.UseVisualStyleBackColor = True
        '
        'lblParity
        '
        Me.lblParity.AutoSize = True
        Me.lblParity.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParity.ForeColor = System.Drawing.Color.Yellow
        Me.lblParity.Location = New System.Drawing.Point(3, 15)
        Me.lblParity.Name = "lblParity"
        Me.lblParity.Size = New System.Drawing.Size(33, 15)
        Me.lblParity.TabIndex = 8
        Me.lblParity.Text = "Parity"
        '
        'grpBRALANOR232
        '
        Me.grpBRALANOR232.Controls.Add(Me.lblBRALANOROk)
        Me.grpBRALANOR232.Controls.Add(Me.lblBRALANORColl)
        Me.grpBRALANOR232.Controls.Add(Me.lblBRALANOROn)
        Me.grpBRALANOR232.Controls.Add(Me.pboxBRALANORTraffic)
        Me.grpBRALANOR232.Controls.Add(Me.pboxBRALANORColl)
        Me.grpBRALANOR232.Controls.Add(Me.pboxBRALANOROn)
        Me.grpBRALANOR232.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grpBRALANOR232.Location = New System.Drawing.Point(4, 217)
        Me.grpBRALANOR232.Margin = New System.Windows.Forms.Padding(4)
        Me.grpBRALANOR232.Name = "grpBRALANOR232"
        Me.grpBRALANOR232.Padding = New System.Windows.Forms.Padding(4)
        Me.grpBRALANOR232.Size = New System.Drawing.Size(218, 83)
        Me.grpBRALANOR232.TabIndex = 2
        Me.grpBRALANOR232.TabStop = False
        Me.grpBRALANOR232.Text = "Interfaccia BRALANOR-232/BRALANOR-USB"
        '
        'lblBRALANOROk
        '
        Me.lblBRALANOROk.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBRALANOROk.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBRALANOROk.ForeColor = System.Drawing.Color.Lime
        Me.lblBRALANOROk.Location = New System.Drawing.Point(32, 58)
        Me.lblBRALANOROk.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBRALANOROk.Name = "lblBRALANOROk"
        Me.lblBRALANOROk.Size = New System.Drawing.Size(179, 17)
        Me.lblBRALANOROk.TabIndex = 14
        Me.lblBRALANOROk.Text = "Non definito"
        Me.lblBRALANOROk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBRALANORColl
        '
        Me.lblBRALANORColl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBRALANORColl.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBRALANORColl.ForeColor = System.Drawing.Color.Lime
        Me.lblBRALANORColl.Location = New System.Drawing.Point(32, 37)
        Me.lblBRALANORColl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBRALANORColl.Name = "lblBRALANORColl"
        Me.lblBRALANORColl.Size = New System.Drawing.Size(179, 17)
        Me.lblBRALANORColl.TabIndex = 13
        Me.lblBRALANORColl.Text = "Non definito"
        Me.lblBRALANORColl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBRALANOROn
        '
        Me.lblBRALANOROn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBRALANOROn.BackColor = System.Drawing.Color.Transparent
        Me.lblBRALANOROn.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBRALANOROn.ForeColor = System.Drawing.Color.Lime
        Me.lblBRALANOROn.Location = New System.Drawing.Point(32, 16)
        Me.lblBRALANOROn.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBRALANOROn.Name = "lblBRALANOROn"
        Me.lblBRALANOROn.Size = New System.Drawing.Size(179, 17)
        Me.lblBRALANOROn.TabIndex = 12
        Me.lblBRALANOROn.Text = "Non definito"
        Me.lblBRALANOROn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pboxBRALANORTraffic
        '
        Me.pboxBRALANORTraffic.BackgroundImage = CType(resources.GetObject("pboxBRALANORTraffic.BackgroundImage"), System.Drawing.Image)
        Me.pboxBRALANORTraffic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxBRALANORTraffic.Location = New System.Drawing.Point(7, 58)
        Me.pboxBRALANORTraffic.Margin = New System.Windows.Forms.Padding(4)
        Me.pboxBRALANORTraffic.Name = "pboxBRALANORTraffic"
        Me.pboxBRALANORTraffic.Size = New System.Drawing.Size(16, 16)
        Me.pboxBRALANORTraffic.TabIndex = 11
        Me.pboxBRALANORTraffic.TabStop = False
        '
        'pboxBRALANORColl
        '
        Me.pboxBRALANORColl.BackgroundImage = CType(resources.GetObject("pboxBRALANORColl.BackgroundImage"), System.Drawing.Image)
        Me.pboxBRALANORColl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxBRALANORColl.Location = New System.Drawing.Point(7, 37)
        Me.pboxBRALANORColl.Margin = New System.Windows.Forms.Padding(4)
        Me.pboxBRALANORColl.Name = "pboxBRALANORColl"
        Me.pboxBRALANORColl.Size = New System.Drawing.Size(16, 16)
        Me.pboxBRALANORColl.TabIndex = 10
        Me.pboxBRALANORColl.TabStop = False
        '
        'pboxBRALANOROn
        '
        Me.pboxBRALANOROn.BackgroundImage = CType(resources.GetObject("pboxBRALANOROn.BackgroundImage"), System.Drawing.Image)
        Me.pboxBRALANOROn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxBRALANOROn.Location = New System.Drawing.Point(7, 16)
        Me.pboxBRALANOROn.Margin = New System.Windows.Forms.Padding(4)
        Me.pboxBRALANOROn.Name = "pboxBRALANOROn"
        Me.pboxBRALANOROn.Size = New System.Drawing.Size(16, 16)
        Me.pboxBRALANOROn.TabIndex = 9
        Me.pboxBRALANOROn.TabStop = False
        '
        'grpSeriale
        '
        Me.grpSeriale.BackColor = System.Drawing.Color.Black
        Me.grpSeriale.Controls.Add(Me.lblSeriale)
        Me.grpSeriale.Controls.Add(Me.btnSearch)
        Me.grpSeriale.Controls.Add(Me.pboxSeriale)
        Me.grpSeriale.Controls.Add(Me.cmbPort)
        Me.grpSeriale.Controls.Add(Me.chkSeriale)
        Me.grpSeriale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grpSeriale.Location = New System.Drawing.Point(4, 71)
        Me.grpSeriale.Margin = New System.Windows.Forms.Padding(4)
        Me.grpSeriale.Name = "grpSeriale"
        Me.grpSeriale.Padding = New System.Windows.Forms.Padding(4)
        Me.grpSeriale.Size = New System.Drawing.Size(218, 64)
        Me.grpSeriale.TabIndex = 5
        Me.grpSeriale.TabStop = False
        Me.grpSeriale.Text = "Porta Seriale"
        '
        'lblSeriale
        '
        Me.lblSeriale.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeriale.ForeColor = System.Drawing.Color.Lime
        Me.lblSeriale.Location = New System.Drawing.Point(26, 44)
        Me.lblSeriale.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSeriale.Name = "lblSeriale"
        Me.lblSeriale.Size = New System.Drawing.Size(133, 17)
        Me.lblSeriale.TabIndex = 9
        Me.lblSeriale.Text = "Non definito"
        Me.lblSeriale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.Black
        Me.btnSearch.BackgroundImage = CType(resources.GetObject("btnSearch.BackgroundImage"), System.Drawing.Image)
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSearch.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnSearch.FlatAppearance.BorderSize = 0
        Me.btnSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSearch.Location = New System.Drawing.Point(177, 9)
        Me.btnSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(32, 32)
        Me.btnSearch.TabIndex = 10
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'pboxSeriale
        '
        Me.pboxSeriale.BackgroundImage = CType(resources.GetObject("pboxSeriale.BackgroundImage"), System.Drawing.Image)
        Me.pboxSeriale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxSeriale.Location = New System.Drawing.Point(7, 44)
        Me.pboxSeriale.Margin = New System.Windows.Forms.Padding(4)
        Me.pboxSeriale.Name = "pboxSeriale"
        Me.pboxSeriale.Size = New System.Drawing.Size(16, 16)
        Me.pboxSeriale.TabIndex = 8
        Me.pboxSeriale.TabStop = False
        '
        'cmbPort
        '
        Me.cmbPort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPort.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.cmbPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPort.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPort.ForeColor = System.Drawing.Color.Lime
        Me.cmbPort.FormattingEnabled = True
        Me.cmbPort.Location = New System.Drawing.Point(7, 16)
        Me.cmbPort.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbPort.Name = "cmbPort"
        Me.cmbPort.Size = New System.Drawing.Size(143, 24)
        Me.cmbPort.TabIndex = 5
        '
        'chkSeriale
        '
        Me.chkSeriale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSeriale.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSeriale.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSeriale.ForeColor = System.Drawing.Color.Yellow
        Me.chkSeriale.Location = New System.Drawing.Point(112, 42)
        Me.chkSeriale.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSeriale.Name = "chkSeriale"
        Me.chkSeriale.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSeriale.Size = New System.Drawing.Size(103, 20)
        Me.chkSeriale.TabIndex = 7
        Me.chkSeriale.Text = "Attiva"
        Me.chkSeriale.UseVisualStyleBackColor = True
        '
        'tbpLAN
        '
        Me.tbpLAN.BackColor = System.Drawing.Color.Black
        Me.tbpLAN.Controls.Add(Me.btnCheckLAN)
        Me.tbpLAN.Controls.Add(Me.lblRete)
        Me.tbpLAN.Controls.Add(Me.GroupBox3)
        Me.tbpLAN.Controls.Add(Me.GroupBox4)
        Me.tbpLAN.ForeColor = System.Drawing.Color.White
        Me.tbpLAN.ImageIndex = 0
        Me.tbpLAN.Location = New System.Drawing.Point(4, 31)
        Me.tbpLAN.Margin = New System.Windows.Forms.Padding(1)
        Me.tbpLAN.Name = "tbpLAN"
        Me.tbpLAN.Padding = New System.Windows.Forms.Padding(1)
        Me.tbpLAN.Size = New System.Drawing.Size(227, 303)
        Me.tbpLAN.TabIndex = 1
        Me.tbpLAN.Text = "LAN"
        '
        'btnCheckLAN
        '
        Me.btnCheckLAN.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckLAN.BackgroundImage = CType(resources.GetObject("btnCheckLAN.BackgroundImage"), System.Drawing.Image)
        Me.btnCheckLAN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCheckLAN.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCheckLAN.FlatAppearance.BorderSize = 0
        Me.btnCheckLAN.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCheckLAN.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCheckLAN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheckLAN.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnCheckLAN.Location = New System.Drawing.Point(4, 179)
        Me.btnCheckLAN.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCheckLAN.Name = "btnCheckLAN"
        Me.btnCheckLAN.Size = New System.Drawing.Size(36, 36)
        Me.btnCheckLAN.TabIndex = 11
        Me.btnCheckLAN.UseVisualStyleBackColor = False
        '
        'lblRete
        '
        Me.lblRete.BackColor = System.Drawing.Color.Transparent
        Me.lblRete.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRete.ForeColor = System.Drawing.Color.Lime
        Me.lblRete.Location = New System.Drawing.Point(3, 155)
        Me.lblRete.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRete.Name = "lblRete"
        Me.lblRete.Size = New System.Drawing.Size(221, 16)
        Me.lblRete.TabIndex = 17
        Me.lblRete.Text = "Non definito"
        Me.lblRete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblBSAlink)
        Me.GroupBox3.Controls.Add(Me.lblBSAtx)
        Me.GroupBox3.Controls.Add(Me.lblBSArx)
        Me.GroupBox3.Controls.Add(Me.pboxBSAlink)
        Me.GroupBox3.Controls.Add(Me.pboxBSAtx)
        Me.GroupBox3.Controls.Add(Me.pboxBSArx)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(5, 215)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(216, 83)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Interfaccia BRALANOR-WiFi/53AB-WBS/TS0x"
        '
        'lblBSAlink
        '
        Me.lblBSAlink.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBSAlink.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBSAlink.ForeColor = System.Drawing.Color.Lime
        Me.lblBSAlink.Location = New System.Drawing.Point(32, 58)
        Me.lblBSAlink.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBSAlink.Name = "lblBSAlink"
        Me.lblBSAlink.Size = New System.Drawing.Size(177, 17)
        Me.lblBSAlink.TabIndex = 14
        Me.lblBSAlink.Text = "Non definito"
        Me.lblBSAlink.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBSAtx
        '
        Me.lblBSAtx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBSAtx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBSAtx.ForeColor = System.Drawing.Color.Lime
        Me.lblBSAtx.Location = New System.Drawing.Point(32, 37)
        Me.lblBSAtx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBSAtx.Name = "lblBSAtx"
        Me.lblBSAtx.Size = New System.Drawing.Size(177, 17)
        Me.lblBSAtx.TabIndex = 13
        Me.lblBSAtx.Text = "Non definito"
        Me.lblBSAtx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBSArx
        '
        Me.lblBSArx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBSArx.BackColor = System.Drawing.Color.Transparent
        Me.lblBSArx.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBSArx.ForeColor = System.Drawing.Color.Lime
        Me.lblBSArx.Location = New System.Drawing.Point(32, 16)
        Me.lblBSArx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBSArx.Name = "lblBSArx"
        Me.lblBSArx.Size = New System.Drawing.Size(177, 17)
        Me.lblBSArx.TabIndex = 12
        Me.lblBSArx.Text = "Non definito"
        Me.lblBSArx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pboxBSAlink
        '
        Me.pboxBSAlink.BackgroundImage = CType(resources.GetObject("pboxBSAlink.BackgroundImage"), System.Drawing.Image)
        Me.pboxBSAlink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxBSAlink.Location = New System.Drawing.Point(7, 58)
        Me.pboxBSAlink.Margin = New System.Windows.Forms.Padding(4)
        Me.pboxBSAlink.Name = "pboxBSAlink"
        Me.pboxBSAlink.Size = New System.Drawing.Size(16, 16)
        Me.pboxBSAlink.TabIndex = 11
        Me.pboxBSAlink.TabStop = False
        '
        'pboxBSAtx
        '
        Me.pboxBSAtx.BackgroundImage = CType(resources.GetObject("pboxBSAtx.BackgroundImage"), System.Drawing.Image)
        Me.pboxBSAtx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxBSAtx.Location = New System.Drawing.Point(7, 37)
        Me.pboxBSAtx.Margin = New System.Windows.Forms.Padding(4)
        Me.pboxBSAtx.Name = "pboxBSAtx"
        Me.pboxBSAtx.Size = New System.Drawing.Size(16, 16)
        Me.pboxBSAtx.TabIndex = 10
        Me.pboxBSAtx.TabStop = False
        '
        'pboxBSArx
        '
        Me.pboxBSArx.BackgroundImage = CType(resources.GetObject("pboxBSArx.BackgroundImage"), System.Drawing.Image)
        Me.pboxBSArx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxBSArx.Location = New System.Drawing.Point(7, 16)
        Me.pboxBSArx.Margin = New System.Windows.Forms.Padding(4)
        Me.pboxBSArx.Name = "pboxBSArx"
        Me.pboxBSArx.Size = New System.Drawing.Size(16, 16)
        Me.pboxBSArx.TabIndex = 9
        Me.pboxBSArx.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Black
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.pBoxRete)
        Me.GroupBox4.Controls.Add(Me.txtIPport)
        Me.GroupBox4.Controls.Add(Me.txtIPAddress)
        Me.GroupBox4.Controls.Add(Me.chkRete)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(3, 7)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(221, 144)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Comunicazione TCP/IP"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Location = New System.Drawing.Point(9, 18)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(85, 74)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Lime
        Me.Label1.Location = New System.Drawing.Point(12, 96)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Indirizzo IP"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pBoxRete
        '
        Me.pBoxRete.BackgroundImage = CType(resources.GetObject("pBoxRete.BackgroundImage"), System.Drawing.Image)
        Me.pBoxRete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pBoxRete.Location = New System.Drawing.Point(102, 18)
        Me.pBoxRete.Margin = New System.Windows.Forms.Padding(4)
        Me.pBoxRete.Name = "pBoxRete"
        Me.pBoxRete.Size = New System.Drawing.Size(16, 16)
        Me.pBoxRete.TabIndex = 16
        Me.pBoxRete.TabStop = False
        '
        'txtIPport
        '
        Me.txtIPport.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIPport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIPport.ForeColor = System.Drawing.Color.Lime
        Me.txtIPport.Location = New System.Drawing.Point(164, 116)
        Me.txtIPport.MaxLength = 15
        Me.txtIPport.Name = "txtIPport"
        Me.txtIPport.Size = New System.Drawing.Size(50, 22)
        Me.txtIPport.TabIndex = 13
        Me.txtIPport.Text = "7001"
        '
        'txtIPAddress
        '
        Me.txtIPAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIPAddress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIPAddress.ForeColor = System.Drawing.Color.Lime
        Me.txtIPAddress.Location = New System.Drawing.Point(5, 116)
        Me.txtIPAddress.MaxLength = 30
        Me.txtIPAddress.Name = "txtIPAddress"
        Me.txtIPAddress.Size = New System.Drawing.Size(153, 22)
        Me.txtIPAddress.TabIndex = 12
        Me.txtIPAddress.Text = "192.168.1.10"
        '
        'chkRete
        '
        Me.chkRete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkRete.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRete.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRete.ForeColor = System.Drawing.Color.Yellow
        Me.chkRete.Location = New System.Drawing.Point(142, 18)
        Me.chkRete.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRete.Name = "chkRete"
        Me.chkRete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRete.Size = New System.Drawing.Size(66, 20)
        Me.chkRete.TabIndex = 7
        Me.chkRete.Text = "Attiva"
        Me.chkRete.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Lime
        Me.Label2.Location = New System.Drawing.Point(156, 96)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 20)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Porta"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbpALB
        '
        Me.tbpALB.BackColor = System.Drawing.Color.Black
        Me.tbpALB.Controls.Add(Me.GroupBox5)
        Me.tbpALB.Controls.Add(Me.GroupBox6)
        Me.tbpALB.ImageIndex = 1
        Me.tbpALB.Location = New System.Drawing.Point(4, 31)
        Me.tbpALB.Name = "tbpALB"
        Me.tbpALB.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpALB.Size = New System.Drawing.Size(227, 303)
        Me.tbpALB.TabIndex = 3
        Me.tbpALB.Text = "ALB"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PictureBox3)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(216, 72)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox3.Image = My.Resources.Resources.BRALANOR_USB
        Me.PictureBox3.Location = New System.Drawing.Point(2, 8)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(92, 61)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 7
        Me.PictureBox3.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Black
        Me.GroupBox6.Controls.Add(Me.lblSerialeALB)
        Me.GroupBox6.Controls.Add(Me.btnSearchALB)
        Me.GroupBox6.Controls.Add(Me.pboxSerialeALB)
        Me.GroupBox6.Controls.Add(Me.cmbPortALB)
        Me.GroupBox6.Controls.Add(Me.chkSerialeALB)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(4, 75)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(218, 64)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Porta Seriale"
        '
        'lblSerialeALB
        '
        Me.lblSerialeALB.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialeALB.ForeColor = System.Drawing.Color.Lime
        Me.lblSerialeALB.Location = New System.Drawing.Point(26, 44)
        Me.lblSerialeALB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSerialeALB.Name = "lblSerialeALB"
        Me.lblSerialeALB.Size = New System.Drawing.Size(133, 17)
        Me.lblSerialeALB.TabIndex = 9
        Me.lblSerialeALB.Text = "Non definito"
        Me.lblSerialeALB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSearchALB
        '
        Me.btnSearchALB.BackColor = System.Drawing.Color.Black
        Me.btnSearchALB.BackgroundImage = CType(resources.GetObject("btnSearchALB.BackgroundImage"), System.Drawing.Image)
        Me.btnSearchALB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSearchALB.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnSearchALB.FlatAppearance.BorderSize = 0
        Me.btnSearchALB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSearchALB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSearchALB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchALB.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSearchALB.Location = New System.Drawing.Point(177, 9)
        Me.btnSearchALB.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSearchALB.Name = "btnSearchALB"
        Me.btnSearchALB.Size = New System.Drawing.Size(32, 32)
        Me.btnSearchALB.TabIndex = 10
        Me.btnSearchALB.UseVisualStyleBackColor = False
        '
        'pboxSerialeALB
        '
        Me.pboxSerialeALB.BackgroundImage = CType(resources.GetObject("pboxSerialeALB.BackgroundImage"), System.Drawing.Image)
        Me.pboxSerialeALB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxSerialeALB.Location = New System.Drawing.Point(7, 44)
        Me.pboxSerialeALB.Margin = New System.Windows.Forms.Padding(4)
        Me.pboxSerialeALB.Name = "pboxSerialeALB"
        Me.pboxSerialeALB.Size = New System.Drawing.Size(16, 16)
        Me.pboxSerialeALB.TabIndex = 8
        Me.pboxSerialeALB.TabStop = False
        '
        'cmbPortALB
        '
        Me.cmbPortALB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPortALB.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.cmbPortALB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPortALB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPortALB.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPortALB.ForeColor = System.Drawing.Color.Lime
        Me.cmbPortALB.FormattingEnabled = True
        Me.cmbPortALB.Location = New System.Drawing.Point(7, 16)
        Me.cmbPortALB.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbPortALB.Name = "cmbPortALB"
        Me.cmbPortALB.Size = New System.Drawing.Size(143, 24)
        Me.cmbPortALB.TabIndex = 5
        '
        'chkSerialeALB
        '
        Me.chkSerialeALB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSerialeALB.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSerialeALB.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSerialeALB.ForeColor = System.Drawing.Color.Yellow
        Me.chkSerialeALB.Location = New System.Drawing.Point(112, 42)
        Me.chkSerialeALB.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSerialeALB.Name = "chkSerialeALB"
        Me.chkSerialeALB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSerialeALB.Size = New System.Drawing.Size(103, 20)
        Me.chkSerialeALB.TabIndex = 7
        Me.chkSerialeALB.Text = "Attiva"
        Me.chkSerialeALB.UseVisualStyleBackColor = True
        '
        'tpbIOT
        '
        Me.tpbIOT.BackColor = System.Drawing.Color.Black
        Me.tpbIOT.Controls.Add(Me.lblReteIOT)
        Me.tpbIOT.Controls.Add(Me.GroupBox2)
        Me.tpbIOT.ImageIndex = 2
        Me.tpbIOT.Location = New System.Drawing.Point(4, 31)
        Me.tpbIOT.Name = "tpbIOT"
        Me.tpbIOT.Padding = New System.Windows.Forms.Padding(3)
        Me.tpbIOT.Size = New System.Drawing.Size(227, 303)
        Me.tpbIOT.TabIndex = 2
        Me.tpbIOT.Text = "IOT"
        '
        'lblReteIOT
        '
        Me.lblReteIOT.BackColor = System.Drawing.Color.Transparent
        Me.lblReteIOT.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReteIOT.ForeColor = System.Drawing.Color.Lime
        Me.lblReteIOT.Location = New System.Drawing.Point(3, 152)
        Me.lblReteIOT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblReteIOT.Name = "lblReteIOT"
        Me.lblReteIOT.Size = New System.Drawing.Size(221, 16)
        Me.lblReteIOT.TabIndex = 22
        Me.lblReteIOT.Text = "Non definito"
        Me.lblReteIOT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.pBoxReteIOT)
        Me.GroupBox2.Controls.Add(Me.txtIPportIOT)
        Me.GroupBox2.Controls.Add(Me.txtIPAddressIOT)
        Me.GroupBox2.Controls.Add(Me.chkReteIOT)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 4)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(221, 144)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comunicazione IOT"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Location = New System.Drawing.Point(9, 18)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(85, 74)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Lime
        Me.Label3.Location = New System.Drawing.Point(12, 96)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Indirizzo IP"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pBoxReteIOT
        '
        Me.pBoxReteIOT.BackgroundImage = CType(resources.GetObject("pBoxReteIOT.BackgroundImage"), System.Drawing.Image)
        Me.pBoxReteIOT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pBoxReteIOT.Location = New System.Drawing.Point(102, 18)
        Me.pBoxReteIOT.Margin = New System.Windows.Forms.Padding(4)
        Me.pBoxReteIOT.Name = "pBoxReteIOT"
        Me.pBoxReteIOT.Size = New System.Drawing.Size(16, 16)
        Me.pBoxReteIOT.TabIndex = 16
        Me.pBoxReteIOT.TabStop = False
        '
        'txtIPportIOT
        '
        Me.txtIPportIOT.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIPportIOT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIPportIOT.ForeColor = System.Drawing.Color.Lime
        Me.txtIPportIOT.Location = New System.Drawing.Point(164, 116)
        Me.txtIPportIOT.MaxLength = 15
        Me.txtIPportIOT.Name = "txtIPportIOT"
        Me.txtIPportIOT.Size = New System.Drawing.Size(50, 22)
        Me.txtIPportIOT.TabIndex = 13
        Me.txtIPportIOT.Text = "14001"
        '
        'txtIPAddressIOT
        '
        Me.txtIPAddressIOT.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIPAddressIOT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIPAddressIOT.ForeColor = System.Drawing.Color.Lime
        Me.txtIPAddressIOT.Location = New System.Drawing.Point(5, 116)
        Me.txtIPAddressIOT.MaxLength = 30
        Me.txtIPAddressIOT.Name = "txtIPAddressIOT"
        Me.txtIPAddressIOT.Size = New System.Drawing.Size(153, 22)
        Me.txtIPAddressIOT.TabIndex = 12
        Me.txtIPAddressIOT.Text = "192.168.1.10"
        '
        'chkReteIOT
        '
        Me.chkReteIOT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkReteIOT.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReteIOT.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkReteIOT.ForeColor = System.Drawing.Color.Yellow
        Me.chkReteIOT.Location = New System.Drawing.Point(142, 18)
        Me.chkReteIOT.Margin = New System.Windows.Forms.Padding(4)
        Me.chkReteIOT.Name = "chkReteIOT"
        Me.chkReteIOT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkReteIOT.Size = New System.Drawing.Size(66, 20)
        Me.chkReteIOT.TabIndex = 7
        Me.chkReteIOT.Text = "Attiva"
        Me.chkReteIOT.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Lime
        Me.Label4.Location = New System.Drawing.Point(156, 96)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 20)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Porta"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrLED
        '
        Me.tmrLED.Enabled = True
        Me.tmrLED.Interval = 20
        '
        'frmSerial
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(235, 338)
        Me.ControlBox = False
        Me.Controls.Add(Me.tbCommunication)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(936, 74)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(235, 338)
        Me.Name = "frmSerial"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.tbCommunication.ResumeLayout(False)
        Me.tbpCOM.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.pBoxBRALANOR232, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDebug.ResumeLayout(False)
        Me.grpDebug.PerformLayout()
        Me.grpBRALANOR232.ResumeLayout(False)
        CType(Me.pboxBRALANORTraffic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxBRALANORColl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxBRALANOROn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSeriale.ResumeLayout(False)
        CType(Me.pboxSeriale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpLAN.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pboxBSAlink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxBSAtx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxBSArx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pBoxRete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpALB.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.pboxSerialeALB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpbIOT.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pBoxReteIOT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents serialeToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents tmrRestoreCommunication As System.Windows.Forms.Timer
    Friend WithEvents images As System.Windows.Forms.ImageList
    Friend WithEvents tbCommunication As System.Windows.Forms.TabControl
    Friend WithEvents tbpCOM As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pBoxBRALANOR232 As System.Windows.Forms.PictureBox
    Friend WithEvents chkUSBonly As System.Windows.Forms.CheckBox
    Friend WithEvents grpDebug As System.Windows.Forms.GroupBox
    Friend WithEvents cmbStop As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents lblStop As System.Windows.Forms.Label
    Friend WithEvents lblSpeed As System.Windows.Forms.Label
    Friend WithEvents rbS As System.Windows.Forms.RadioButton
    Friend WithEvents rbM As System.Windows.Forms.RadioButton
    Friend WithEvents rbO As System.Windows.Forms.RadioButton
    Friend WithEvents rbE As System.Windows.Forms.RadioButton
    Friend WithEvents chkAutoRecover As System.Windows.Forms.CheckBox
    Friend WithEvents rbN As System.Windows.Forms.RadioButton
    Friend WithEvents lblParity As System.Windows.Forms.Label
    Friend WithEvents grpBRALANOR232 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBRALANOROk As System.Windows.Forms.Label
    Friend WithEvents lblBRALANORColl As System.Windows.Forms.Label
    Friend WithEvents lblBRALANOROn As System.Windows.Forms.Label
    Friend WithEvents pboxBRALANORTraffic As System.Windows.Forms.PictureBox
    Friend WithEvents pboxBRALANORColl As System.Windows.Forms.PictureBox
    Friend WithEvents pboxBRALANOROn As System.Windows.Forms.PictureBox
    Friend WithEvents grpSeriale As System.Windows.Forms.GroupBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents chkSeriale As System.Windows.Forms.CheckBox
    Friend WithEvents lblSeriale As System.Windows.Forms.Label
    Friend WithEvents pboxSeriale As System.Windows.Forms.PictureBox
    Friend WithEvents cmbPort As System.Windows.Forms.ComboBox
    Friend WithEvents tbpLAN As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBSAlink As System.Windows.Forms.Label
    Friend WithEvents lblBSAtx As System.Windows.Forms.Label
    Friend WithEvents lblBSArx As System.Windows.Forms.Label
    Friend WithEvents pboxBSAlink As System.Windows.Forms.PictureBox
    Friend WithEvents pboxBSArx As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkRete As System.Windows.Forms.CheckBox
    Friend WithEvents btnCheckLAN As System.Windows.Forms.Button
    Friend WithEvents txtIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents tmrLED As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtIPport As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblRete As System.Windows.Forms.Label
    Friend WithEvents pBoxRete As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tpbIOT As System.Windows.Forms.TabPage
    Friend WithEvents lblReteIOT As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pBoxReteIOT As System.Windows.Forms.PictureBox
    Friend WithEvents txtIPportIOT As System.Windows.Forms.TextBox
    Friend WithEvents txtIPAddressIOT As System.Windows.Forms.TextBox
    Friend WithEvents chkReteIOT As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pboxBSAtx As System.Windows.Forms.PictureBox
    Friend WithEvents tbpALB As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSerialeALB As System.Windows.Forms.Label
    Friend WithEvents btnSearchALB As System.Windows.Forms.Button
    Friend WithEvents pboxSerialeALB As System.Windows.Forms.PictureBox
    Friend WithEvents cmbPortALB As System.Windows.Forms.ComboBox
    Friend WithEvents chkSerialeALB As System.Windows.Forms.CheckBox

End Class
