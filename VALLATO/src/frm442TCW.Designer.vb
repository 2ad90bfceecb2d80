<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm442TCW
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm442TCW))
        Me.grpShutter442TCW = New System.Windows.Forms.GroupBox()
        Me.pnl442TCWShutter = New System.Windows.Forms.Panel()
        Me.lblShutterReturnTimeOnClosing442TCWVal = New System.Windows.Forms.Label()
        Me.lblshutterStepInAccompainedMode442TCWVal = New System.Windows.Forms.Label()
        Me.lblShutterStepOffTime442TCWVal = New System.Windows.Forms.Label()
        Me.lblShutterReturnTimeOnClosing442TCW = New System.Windows.Forms.Label()
        Me.tbShutterReturnTimeOnClosing442TCW = New System.Windows.Forms.TrackBar()
        Me.lblShutterStepInAccompainedMode442TCW = New System.Windows.Forms.Label()
        Me.tbShutterStepInAccompainedMode442TCW = New System.Windows.Forms.TrackBar()
        Me.lblShutterStepOffTime442TCW = New System.Windows.Forms.Label()
        Me.tbShutterStepOffTime442TCW = New System.Windows.Forms.TrackBar()
        Me.lblShutterStepOnTime442TCW = New System.Windows.Forms.Label()
        Me.lblShutterStepOnTime442TCWVal = New System.Windows.Forms.Label()
        Me.tbShutterStepOnTime442TCW = New System.Windows.Forms.TrackBar()
        Me.cmb2PresetPos442TCW = New System.Windows.Forms.ComboBox()
        Me.cmb1PresetPos442TCW = New System.Windows.Forms.ComboBox()
        Me.lblPresetPosition2442TCW = New System.Windows.Forms.Label()
        Me.lblPresetPosition1442TCW = New System.Windows.Forms.Label()
        Me.btn53ECO11WPageExit = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblStartDelay442TCW = New System.Windows.Forms.Label()
        Me.lblStartDelay442TCWVal = New System.Windows.Forms.Label()
        Me.tbStartDelay442TCW = New System.Windows.Forms.TrackBar()
        Me.lblCloseTime442TCW = New System.Windows.Forms.Label()
        Me.lblCloseTime442TCWVal = New System.Windows.Forms.Label()
        Me.tbCloseTime442TCW = New System.Windows.Forms.TrackBar()
        Me.lblOpenTime442TCW = New System.Windows.Forms.Label()
        Me.lblOpenTime442TCWVal = New System.Windows.Forms.Label()
        Me.tbOpenTime442TCW = New System.Windows.Forms.TrackBar()
        Me.grpShutter442TCW.SuspendLayout()
        Me.pnl442TCWShutter.SuspendLayout()
        CType(Me.tbShutterReturnTimeOnClosing442TCW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbShutterStepInAccompainedMode442TCW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbShutterStepOffTime442TCW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbShutterStepOnTime442TCW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.tbStartDelay442TCW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbCloseTime442TCW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbOpenTime442TCW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpShutter442TCW
        '
        Me.grpShutter442TCW.Controls.Add(Me.pnl442TCWShutter)
        Me.grpShutter442TCW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpShutter442TCW.ForeColor = System.Drawing.Color.Red
        Me.grpShutter442TCW.Location = New System.Drawing.Point(8, 7)
        Me.grpShutter442TCW.Name = "grpShutter442TCW"
        Me.grpShutter442TCW.Size = New System.Drawing.Size(477, 257)
        Me.grpShutter442TCW.TabIndex = 122
        Me.grpShutter442TCW.TabStop = False
        Me.grpShutter442TCW.Text = "442TC-W SHUTTER PARAMETERS"
        '
        'pnl442TCWShutter
        '
        Me.pnl442TCWShutter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl442TCWShutter.Controls.Add(Me.lblShutterReturnTimeOnClosing442TCWVal)
        Me.pnl442TCWShutter.Controls.Add(Me.lblshutterStepInAccompainedMode442TCWVal)
        Me.pnl442TCWShutter.Controls.Add(Me.lblShutterStepOffTime442TCWVal)
        Me.pnl442TCWShutter.Controls.Add(Me.lblShutterReturnTimeOnClosing442TCW)
        Me.pnl442TCWShutter.Controls.Add(Me.tbShutterReturnTimeOnClosing442TCW)
        Me.pnl442TCWShutter.Controls.Add(Me.lblShutterStepInAccompainedMode442TCW)
        Me.pnl442TCWShutter.Controls.Add(Me.tbShutterStepInAccompainedMode442TCW)
        Me.pnl442TCWShutter.Controls.Add(Me.lblShutterStepOffTime442TCW)
        Me.pnl442TCWShutter.Controls.Add(Me.tbShutterStepOffTime442TCW)
        Me.pnl442TCWShutter.Controls.Add(Me.lblShutterStepOnTime442TCW)
        Me.pnl442TCWShutter.Controls.Add(Me.lblShutterStepOnTime442TCWVal)
        Me.pnl442TCWShutter.Controls.Add(Me.tbShutterStepOnTime442TCW)
        Me.pnl442TCWShutter.Location = New System.Drawing.Point(244, 22)
        Me.pnl442TCWShutter.Name = "pnl442TCWShutter"
        Me.pnl442TCWShutter.Size = New System.Drawing.Size(224, 200)
        Me.pnl442TCWShutter.TabIndex = 122
        '
        'lblShutterReturnTimeOnClosing442TCWVal
        '
        Me.lblShutterReturnTimeOnClosing442TCWVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShutterReturnTimeOnClosing442TCWVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShutterReturnTimeOnClosing442TCWVal.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblShutterReturnTimeOnClosing442TCWVal.Location = New System.Drawing.Point(172, 168)
        Me.lblShutterReturnTimeOnClosing442TCWVal.Name = "lblShutterReturnTimeOnClosing442TCWVal"
        Me.lblShutterReturnTimeOnClosing442TCWVal.Size = New System.Drawing.Size(45, 18)
        Me.lblShutterReturnTimeOnClosing442TCWVal.TabIndex = 59
        Me.lblShutterReturnTimeOnClosing442TCWVal.Text = "10"
        Me.lblShutterReturnTimeOnClosing442TCWVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblshutterStepInAccompainedMode442TCWVal
        '
        Me.lblshutterStepInAccompainedMode442TCWVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblshutterStepInAccompainedMode442TCWVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblshutterStepInAccompainedMode442TCWVal.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblshutterStepInAccompainedMode442TCWVal.Location = New System.Drawing.Point(172, 125)
        Me.lblshutterStepInAccompainedMode442TCWVal.Name = "lblshutterStepInAccompainedMode442TCWVal"
        Me.lblshutterStepInAccompainedMode442TCWVal.Size = New System.Drawing.Size(45, 18)
        Me.lblshutterStepInAccompainedMode442TCWVal.TabIndex = 56
        Me.lblshutterStepInAccompainedMode442TCWVal.Text = "3"
        Me.lblshutterStepInAccompainedMode442TCWVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShutterStepOffTime442TCWVal
        '
        Me.lblShutterStepOffTime442TCWVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShutterStepOffTime442TCWVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShutterStepOffTime442TCWVal.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblShutterStepOffTime442TCWVal.Location = New System.Drawing.Point(172, 80)
        Me.lblShutterStepOffTime442TCWVal.Name = "lblShutterStepOffTime442TCWVal"
        Me.lblShutterStepOffTime442TCWVal.Size = New System.Drawing.Size(45, 18)
        Me.lblShutterStepOffTime442TCWVal.TabIndex = 53
        Me.lblShutterStepOffTime442TCWVal.Text = "50"
        Me.lblShutterStepOffTime442TCWVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShutterReturnTimeOnClosing442TCW
        '
        Me.lblShutterReturnTimeOnClosing442TCW.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblShutterReturnTimeOnClosing442TCW.ForeColor = System.Drawing.Color.Orange
        Me.lblShutterReturnTimeOnClosing442TCW.Location = New System.Drawing.Point(1, 139)
        Me.lblShutterReturnTimeOnClosing442TCW.Name = "lblShutterReturnTimeOnClosing442TCW"
        Me.lblShutterReturnTimeOnClosing442TCW.Size = New System.Drawing.Size(169, 20)
        Me.lblShutterReturnTimeOnClosing442TCW.TabIndex = 60
        Me.lblShutterReturnTimeOnClosing442TCW.Text = "Return time on Closing (ms)"
        Me.lblShutterReturnTimeOnClosing442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbShutterReturnTimeOnClosing442TCW
        '
        Me.tbShutterReturnTimeOnClosing442TCW.AutoSize = False
        Me.tbShutterReturnTimeOnClosing442TCW.BackColor = System.Drawing.Color.Black
        Me.tbShutterReturnTimeOnClosing442TCW.LargeChange = 1
        Me.tbShutterReturnTimeOnClosing442TCW.Location = New System.Drawing.Point(5, 160)
        Me.tbShutterReturnTimeOnClosing442TCW.Maximum = 250
        Me.tbShutterReturnTimeOnClosing442TCW.Name = "tbShutterReturnTimeOnClosing442TCW"
        Me.tbShutterReturnTimeOnClosing442TCW.Size = New System.Drawing.Size(169, 23)
        Me.tbShutterReturnTimeOnClosing442TCW.TabIndex = 58
        Me.tbShutterReturnTimeOnClosing442TCW.TickFrequency = 10
        Me.tbShutterReturnTimeOnClosing442TCW.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbShutterReturnTimeOnClosing442TCW.Value = 100
        '
        'lblShutterStepInAccompainedMode442TCW
        '
        Me.lblShutterStepInAccompainedMode442TCW.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblShutterStepInAccompainedMode442TCW.ForeColor = System.Drawing.Color.Orange
        Me.lblShutterStepInAccompainedMode442TCW.Location = New System.Drawing.Point(1, 93)
        Me.lblShutterStepInAccompainedMode442TCW.Name = "lblShutterStepInAccompainedMode442TCW"
        Me.lblShutterStepInAccompainedMode442TCW.Size = New System.Drawing.Size(169, 20)
        Me.lblShutterStepInAccompainedMode442TCW.TabIndex = 57
        Me.lblShutterStepInAccompainedMode442TCW.Text = "Step in Accompained Mode "
        Me.lblShutterStepInAccompainedMode442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbShutterStepInAccompainedMode442TCW
        '
        Me.tbShutterStepInAccompainedMode442TCW.AutoSize = False
        Me.tbShutterStepInAccompainedMode442TCW.BackColor = System.Drawing.Color.Black
        Me.tbShutterStepInAccompainedMode442TCW.LargeChange = 1
        Me.tbShutterStepInAccompainedMode442TCW.Location = New System.Drawing.Point(5, 114)
        Me.tbShutterStepInAccompainedMode442TCW.Maximum = 30
        Me.tbShutterStepInAccompainedMode442TCW.Minimum = 3
        Me.tbShutterStepInAccompainedMode442TCW.Name = "tbShutterStepInAccompainedMode442TCW"
        Me.tbShutterStepInAccompainedMode442TCW.Size = New System.Drawing.Size(169, 23)
        Me.tbShutterStepInAccompainedMode442TCW.TabIndex = 55
        Me.tbShutterStepInAccompainedMode442TCW.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbShutterStepInAccompainedMode442TCW.Value = 7
        '
        'lblShutterStepOffTime442TCW
        '
        Me.lblShutterStepOffTime442TCW.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblShutterStepOffTime442TCW.ForeColor = System.Drawing.Color.Orange
        Me.lblShutterStepOffTime442TCW.Location = New System.Drawing.Point(1, 48)
        Me.lblShutterStepOffTime442TCW.Name = "lblShutterStepOffTime442TCW"
        Me.lblShutterStepOffTime442TCW.Size = New System.Drawing.Size(169, 20)
        Me.lblShutterStepOffTime442TCW.TabIndex = 54
        Me.lblShutterStepOffTime442TCW.Text = " Step Off time (ms)"
        Me.lblShutterStepOffTime442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbShutterStepOffTime442TCW
        '
        Me.tbShutterStepOffTime442TCW.AutoSize = False
        Me.tbShutterStepOffTime442TCW.BackColor = System.Drawing.Color.Black
        Me.tbShutterStepOffTime442TCW.LargeChange = 1
        Me.tbShutterStepOffTime442TCW.Location = New System.Drawing.Point(5, 67)
        Me.tbShutterStepOffTime442TCW.Maximum = 250
        Me.tbShutterStepOffTime442TCW.Minimum = 5
        Me.tbShutterStepOffTime442TCW.Name = "tbShutterStepOffTime442TCW"
        Me.tbShutterStepOffTime442TCW.Size = New System.Drawing.Size(169, 23)
        Me.tbShutterStepOffTime442TCW.TabIndex = 52
        Me.tbShutterStepOffTime442TCW.TickFrequency = 10
        Me.tbShutterStepOffTime442TCW.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbShutterStepOffTime442TCW.Value = 80
        '
        'lblShutterStepOnTime442TCW
        '
        Me.lblShutterStepOnTime442TCW.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblShutterStepOnTime442TCW.ForeColor = System.Drawing.Color.Orange
        Me.lblShutterStepOnTime442TCW.Location = New System.Drawing.Point(1, 2)
        Me.lblShutterStepOnTime442TCW.Name = "lblShutterStepOnTime442TCW"
        Me.lblShutterStepOnTime442TCW.Size = New System.Drawing.Size(169, 20)
        Me.lblShutterStepOnTime442TCW.TabIndex = 51
        Me.lblShutterStepOnTime442TCW.Text = "Step On time (ms)"
        Me.lblShutterStepOnTime442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShutterStepOnTime442TCWVal
        '
        Me.lblShutterStepOnTime442TCWVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShutterStepOnTime442TCWVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShutterStepOnTime442TCWVal.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblShutterStepOnTime442TCWVal.Location = New System.Drawing.Point(172, 30)
        Me.lblShutterStepOnTime442TCWVal.Name = "lblShutterStepOnTime442TCWVal"
        Me.lblShutterStepOnTime442TCWVal.Size = New System.Drawing.Size(45, 18)
        Me.lblShutterStepOnTime442TCWVal.TabIndex = 50
        Me.lblShutterStepOnTime442TCWVal.Text = "50"
        Me.lblShutterStepOnTime442TCWVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbShutterStepOnTime442TCW
        '
        Me.tbShutterStepOnTime442TCW.AutoSize = False
        Me.tbShutterStepOnTime442TCW.BackColor = System.Drawing.Color.Black
        Me.tbShutterStepOnTime442TCW.LargeChange = 1
        Me.tbShutterStepOnTime442TCW.Location = New System.Drawing.Point(5, 22)
        Me.tbShutterStepOnTime442TCW.Maximum = 250
        Me.tbShutterStepOnTime442TCW.Minimum = 5
        Me.tbShutterStepOnTime442TCW.Name = "tbShutterStepOnTime442TCW"
        Me.tbShutterStepOnTime442TCW.Size = New System.Drawing.Size(169, 23)
        Me.tbShutterStepOnTime442TCW.TabIndex = 49
        Me.tbShutterStepOnTime442TCW.TickFrequency = 10
        Me.tbShutterStepOnTime442TCW.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbShutterStepOnTime442TCW.Value = 15
        '
        'cmb2PresetPos442TCW
        '
        Me.cmb2PresetPos442TCW.BackColor = System.Drawing.Color.Black
        Me.cmb2PresetPos442TCW.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb2PresetPos442TCW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb2PresetPos442TCW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb2PresetPos442TCW.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.cmb2PresetPos442TCW.FormattingEnabled = True
        Me.cmb2PresetPos442TCW.Location = New System.Drawing.Point(171, 200)
        Me.cmb2PresetPos442TCW.Name = "cmb2PresetPos442TCW"
        Me.cmb2PresetPos442TCW.Size = New System.Drawing.Size(45, 23)
        Me.cmb2PresetPos442TCW.TabIndex = 51
        '
        'cmb1PresetPos442TCW
        '
        Me.cmb1PresetPos442TCW.BackColor = System.Drawing.Color.Black
        Me.cmb1PresetPos442TCW.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb1PresetPos442TCW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb1PresetPos442TCW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb1PresetPos442TCW.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.cmb1PresetPos442TCW.FormattingEnabled = True
        Me.cmb1PresetPos442TCW.Location = New System.Drawing.Point(171, 163)
        Me.cmb1PresetPos442TCW.Name = "cmb1PresetPos442TCW"
        Me.cmb1PresetPos442TCW.Size = New System.Drawing.Size(45, 23)
        Me.cmb1PresetPos442TCW.TabIndex = 50
        '
        'lblPresetPosition2442TCW
        '
        Me.lblPresetPosition2442TCW.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblPresetPosition2442TCW.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblPresetPosition2442TCW.Location = New System.Drawing.Point(7, 200)
        Me.lblPresetPosition2442TCW.Name = "lblPresetPosition2442TCW"
        Me.lblPresetPosition2442TCW.Size = New System.Drawing.Size(148, 20)
        Me.lblPresetPosition2442TCW.TabIndex = 36
        Me.lblPresetPosition2442TCW.Text = "2nd preset position (%)"
        Me.lblPresetPosition2442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPresetPosition1442TCW
        '
        Me.lblPresetPosition1442TCW.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblPresetPosition1442TCW.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblPresetPosition1442TCW.Location = New System.Drawing.Point(7, 164)
        Me.lblPresetPosition1442TCW.Name = "lblPresetPosition1442TCW"
        Me.lblPresetPosition1442TCW.Size = New System.Drawing.Size(148, 20)
        Me.lblPresetPosition1442TCW.TabIndex = 33
        Me.lblPresetPosition1442TCW.Text = "1st preset position (%)"
        Me.lblPresetPosition1442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn53ECO11WPageExit
        '
        Me.btn53ECO11WPageExit.BackColor = System.Drawing.Color.Black
        Me.btn53ECO11WPageExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn53ECO11WPageExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn53ECO11WPageExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn53ECO11WPageExit.Image = CType(resources.GetObject("btn53ECO11WPageExit.Image"), System.Drawing.Image)
        Me.btn53ECO11WPageExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn53ECO11WPageExit.Location = New System.Drawing.Point(8, 271)
        Me.btn53ECO11WPageExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btn53ECO11WPageExit.Name = "btn53ECO11WPageExit"
        Me.btn53ECO11WPageExit.Size = New System.Drawing.Size(112, 64)
        Me.btn53ECO11WPageExit.TabIndex = 123
        Me.btn53ECO11WPageExit.Text = "Chiudi parametri"
        Me.btn53ECO11WPageExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn53ECO11WPageExit.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblStartDelay442TCW)
        Me.Panel1.Controls.Add(Me.cmb2PresetPos442TCW)
        Me.Panel1.Controls.Add(Me.lblStartDelay442TCWVal)
        Me.Panel1.Controls.Add(Me.lblPresetPosition2442TCW)
        Me.Panel1.Controls.Add(Me.cmb1PresetPos442TCW)
        Me.Panel1.Controls.Add(Me.tbStartDelay442TCW)
        Me.Panel1.Controls.Add(Me.lblCloseTime442TCW)
        Me.Panel1.Controls.Add(Me.lblPresetPosition1442TCW)
        Me.Panel1.Controls.Add(Me.lblCloseTime442TCWVal)
        Me.Panel1.Controls.Add(Me.tbCloseTime442TCW)
        Me.Panel1.Controls.Add(Me.lblOpenTime442TCW)
        Me.Panel1.Controls.Add(Me.lblOpenTime442TCWVal)
        Me.Panel1.Controls.Add(Me.tbOpenTime442TCW)
        Me.Panel1.Location = New System.Drawing.Point(14, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(229, 228)
        Me.Panel1.TabIndex = 124
        '
        'lblStartDelay442TCW
        '
        Me.lblStartDelay442TCW.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblStartDelay442TCW.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblStartDelay442TCW.Location = New System.Drawing.Point(7, 102)
        Me.lblStartDelay442TCW.Name = "lblStartDelay442TCW"
        Me.lblStartDelay442TCW.Size = New System.Drawing.Size(169, 20)
        Me.lblStartDelay442TCW.TabIndex = 39
        Me.lblStartDelay442TCW.Text = "Start Delay (ms)"
        Me.lblStartDelay442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStartDelay442TCWVal
        '
        Me.lblStartDelay442TCWVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStartDelay442TCWVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartDelay442TCWVal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblStartDelay442TCWVal.Location = New System.Drawing.Point(171, 132)
        Me.lblStartDelay442TCWVal.Name = "lblStartDelay442TCWVal"
        Me.lblStartDelay442TCWVal.Size = New System.Drawing.Size(45, 18)
        Me.lblStartDelay442TCWVal.TabIndex = 38
        Me.lblStartDelay442TCWVal.Text = "0"
        Me.lblStartDelay442TCWVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbStartDelay442TCW
        '
        Me.tbStartDelay442TCW.AutoSize = False
        Me.tbStartDelay442TCW.BackColor = System.Drawing.Color.Black
        Me.tbStartDelay442TCW.LargeChange = 1
        Me.tbStartDelay442TCW.Location = New System.Drawing.Point(7, 121)
        Me.tbStartDelay442TCW.Maximum = 250
        Me.tbStartDelay442TCW.Name = "tbStartDelay442TCW"
        Me.tbStartDelay442TCW.Size = New System.Drawing.Size(169, 23)
        Me.tbStartDelay442TCW.TabIndex = 37
        Me.tbStartDelay442TCW.TickFrequency = 10
        Me.tbStartDelay442TCW.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'lblCloseTime442TCW
        '
        Me.lblCloseTime442TCW.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblCloseTime442TCW.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblCloseTime442TCW.Location = New System.Drawing.Point(7, 57)
        Me.lblCloseTime442TCW.Name = "lblCloseTime442TCW"
        Me.lblCloseTime442TCW.Size = New System.Drawing.Size(169, 20)
        Me.lblCloseTime442TCW.TabIndex = 36
        Me.lblCloseTime442TCW.Text = "Close time (s)"
        Me.lblCloseTime442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCloseTime442TCWVal
        '
        Me.lblCloseTime442TCWVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCloseTime442TCWVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCloseTime442TCWVal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblCloseTime442TCWVal.Location = New System.Drawing.Point(171, 87)
        Me.lblCloseTime442TCWVal.Name = "lblCloseTime442TCWVal"
        Me.lblCloseTime442TCWVal.Size = New System.Drawing.Size(45, 18)
        Me.lblCloseTime442TCWVal.TabIndex = 35
        Me.lblCloseTime442TCWVal.Text = "3"
        Me.lblCloseTime442TCWVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbCloseTime442TCW
        '
        Me.tbCloseTime442TCW.AutoSize = False
        Me.tbCloseTime442TCW.BackColor = System.Drawing.Color.Black
        Me.tbCloseTime442TCW.LargeChange = 1
        Me.tbCloseTime442TCW.Location = New System.Drawing.Point(7, 76)
        Me.tbCloseTime442TCW.Maximum = 240
        Me.tbCloseTime442TCW.Minimum = 3
        Me.tbCloseTime442TCW.Name = "tbCloseTime442TCW"
        Me.tbCloseTime442TCW.Size = New System.Drawing.Size(169, 23)
        Me.tbCloseTime442TCW.TabIndex = 34
        Me.tbCloseTime442TCW.TickFrequency = 10
        Me.tbCloseTime442TCW.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbCloseTime442TCW.Value = 30
        '
        'lblOpenTime442TCW
        '
        Me.lblOpenTime442TCW.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblOpenTime442TCW.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblOpenTime442TCW.Location = New System.Drawing.Point(7, 11)
        Me.lblOpenTime442TCW.Name = "lblOpenTime442TCW"
        Me.lblOpenTime442TCW.Size = New System.Drawing.Size(169, 20)
        Me.lblOpenTime442TCW.TabIndex = 33
        Me.lblOpenTime442TCW.Text = "Open time (s)"
        Me.lblOpenTime442TCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOpenTime442TCWVal
        '
        Me.lblOpenTime442TCWVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOpenTime442TCWVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpenTime442TCWVal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblOpenTime442TCWVal.Location = New System.Drawing.Point(171, 40)
        Me.lblOpenTime442TCWVal.Name = "lblOpenTime442TCWVal"
        Me.lblOpenTime442TCWVal.Size = New System.Drawing.Size(45, 18)
        Me.lblOpenTime442TCWVal.TabIndex = 32
        Me.lblOpenTime442TCWVal.Text = "3"
        Me.lblOpenTime442TCWVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbOpenTime442TCW
        '
        Me.tbOpenTime442TCW.AutoSize = False
        Me.tbOpenTime442TCW.BackColor = System.Drawing.Color.Black
        Me.tbOpenTime442TCW.LargeChange = 1
        Me.tbOpenTime442TCW.Location = New System.Drawing.Point(7, 31)
        Me.tbOpenTime442TCW.Maximum = 240
        Me.tbOpenTime442TCW.Minimum = 3
        Me.tbOpenTime442TCW.Name = "tbOpenTime442TCW"
        Me.tbOpenTime442TCW.Size = New System.Drawing.Size(169, 23)
        Me.tbOpenTime442TCW.TabIndex = 31
        Me.tbOpenTime442TCW.TickFrequency = 10
        Me.tbOpenTime442TCW.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbOpenTime442TCW.Value = 30
        '
        'frm442TCW
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(930, 340)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btn53ECO11WPageExit)
        Me.Controls.Add(Me.grpShutter442TCW)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 73)
        Me.Name = "frm442TCW"
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm442TCW"
        Me.grpShutter442TCW.ResumeLayout(False)
        Me.pnl442TCWShutter.ResumeLayout(False)
        CType(Me.tbShutterReturnTimeOnClosing442TCW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbShutterStepInAccompainedMode442TCW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbShutterStepOffTime442TCW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbShutterStepOnTime442TCW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.tbStartDelay442TCW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbCloseTime442TCW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbOpenTime442TCW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents grpShutter442TCW As System.Windows.Forms.GroupBox
    Friend WithEvents pnl442TCWShutter As System.Windows.Forms.Panel
    Friend WithEvents lblShutterReturnTimeOnClosing442TCWVal As System.Windows.Forms.Label
    Friend WithEvents lblshutterStepInAccompainedMode442TCWVal As System.Windows.Forms.Label
    Friend WithEvents lblShutterStepOffTime442TCWVal As System.Windows.Forms.Label
    Friend WithEvents lblShutterReturnTimeOnClosing442TCW As System.Windows.Forms.Label
    Friend WithEvents tbShutterReturnTimeOnClosing442TCW As System.Windows.Forms.TrackBar
    Friend WithEvents lblShutterStepInAccompainedMode442TCW As System.Windows.Forms.Label
    Friend WithEvents tbShutterStepInAccompainedMode442TCW As System.Windows.Forms.TrackBar
    Friend WithEvents lblShutterStepOffTime442TCW As System.Windows.Forms.Label
    Friend WithEvents tbShutterStepOffTime442TCW As System.Windows.Forms.TrackBar
    Friend WithEvents lblShutterStepOnTime442TCW As System.Windows.Forms.Label
    Friend WithEvents lblShutterStepOnTime442TCWVal As System.Windows.Forms.Label
    Friend WithEvents tbShutterStepOnTime442TCW As System.Windows.Forms.TrackBar
    Friend WithEvents cmb2PresetPos442TCW As System.Windows.Forms.ComboBox
    Friend WithEvents cmb1PresetPos442TCW As System.Windows.Forms.ComboBox
    Friend WithEvents lblPresetPosition2442TCW As System.Windows.Forms.Label
    Friend WithEvents lblPresetPosition1442TCW As System.Windows.Forms.Label
    Friend WithEvents btn53ECO11WPageExit As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblStartDelay442TCW As System.Windows.Forms.Label
    Friend WithEvents lblStartDelay442TCWVal As System.Windows.Forms.Label
    Friend WithEvents tbStartDelay442TCW As System.Windows.Forms.TrackBar
    Friend WithEvents lblCloseTime442TCW As System.Windows.Forms.Label
    Friend WithEvents lblCloseTime442TCWVal As System.Windows.Forms.Label
    Friend WithEvents tbCloseTime442TCW As System.Windows.Forms.TrackBar
    Friend WithEvents lblOpenTime442TCW As System.Windows.Forms.Label
    Friend WithEvents lblOpenTime442TCWVal As System.Windows.Forms.Label
    Friend WithEvents tbOpenTime442TCW As System.Windows.Forms.TrackBar
End Class
