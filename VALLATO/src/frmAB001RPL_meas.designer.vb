<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAB001RPL_meas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAB001RPL_meas))
        Me.adddressValue = New System.Windows.Forms.Label
        Me.addL1 = New System.Windows.Forms.NumericUpDown
        Me.addH1 = New System.Windows.Forms.NumericUpDown
        Me.lblfunc1 = New System.Windows.Forms.Label
        Me.functionValue = New System.Windows.Forms.Label
        Me.lblBrightnessCalibratedvalueVal = New System.Windows.Forms.Label
        Me.lblBrightnessCalibratedvalue = New System.Windows.Forms.Label
        Me.lblBrightnessAverageValueVal = New System.Windows.Forms.Label
        Me.lblBrightnessRowValueVal = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblBrightnessMinValueVal = New System.Windows.Forms.Label
        Me.lblBrightnessThrValueVal = New System.Windows.Forms.Label
        Me.lblBrightnessMaxValueVal = New System.Windows.Forms.Label
        Me.lblBrightnessRowValue = New System.Windows.Forms.Label
        Me.lblBrightnessAverageValue = New System.Windows.Forms.Label
        Me.lblBrightnessMaxValue = New System.Windows.Forms.Label
        Me.lblBrightnessMinValue = New System.Windows.Forms.Label
        Me.lblBrightnessThrValue = New System.Windows.Forms.Label
        Me.lblPresenceVal = New System.Windows.Forms.Label
        Me.lblPresence = New System.Windows.Forms.Label
        Me.lblGlobalStatus = New System.Windows.Forms.Label
        Me.lblGlobalStatusVal = New System.Windows.Forms.Label
        Me.lblAlarmPresenceVal = New System.Windows.Forms.Label
        Me.lblAlarmPresence = New System.Windows.Forms.Label
        Me.lblAct1Status = New System.Windows.Forms.Label
        Me.lblAct1StatusVal = New System.Windows.Forms.Label
        Me.lblAct2Status = New System.Windows.Forms.Label
        Me.lblAct2StatusVal = New System.Windows.Forms.Label
        Me.lblAct3Status = New System.Windows.Forms.Label
        Me.lblAct3StatusVal = New System.Windows.Forms.Label
        Me.lblAct4Status = New System.Windows.Forms.Label
        Me.lblAct4StatusVal = New System.Windows.Forms.Label
        Me.lblAct5Status = New System.Windows.Forms.Label
        Me.lblAct5StatusVal = New System.Windows.Forms.Label
        Me.lblSlave4Status = New System.Windows.Forms.Label
        Me.lblSlave4StatusVal = New System.Windows.Forms.Label
        Me.lblSlave3Status = New System.Windows.Forms.Label
        Me.lblSlave3StatusVal = New System.Windows.Forms.Label
        Me.lblSlave2Status = New System.Windows.Forms.Label
        Me.lblSlave2StatusVal = New System.Windows.Forms.Label
        Me.lblSlave1Status = New System.Windows.Forms.Label
        Me.lblSlave1StatusVal = New System.Windows.Forms.Label
        Me.btnCls = New System.Windows.Forms.Button
        CType(Me.addL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addH1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'adddressValue
        '
        Me.adddressValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adddressValue.BackColor = System.Drawing.Color.Black
        Me.adddressValue.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adddressValue.ForeColor = System.Drawing.Color.Lime
        Me.adddressValue.Location = New System.Drawing.Point(607, 14)
        Me.adddressValue.Name = "adddressValue"
        Me.adddressValue.Size = New System.Drawing.Size(97, 26)
        Me.adddressValue.TabIndex = 53
        Me.adddressValue.Text = "Address"
        Me.adddressValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'addL1
        '
        Me.addL1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addL1.BackColor = System.Drawing.Color.Black
        Me.addL1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addL1.ForeColor = System.Drawing.Color.Lime
        Me.addL1.Hexadecimal = True
        Me.addL1.Location = New System.Drawing.Point(755, 13)
        Me.addL1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addL1.Name = "addL1"
        Me.addL1.Size = New System.Drawing.Size(41, 29)
        Me.addL1.TabIndex = 52
        Me.addL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.addL1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'addH1
        '
        Me.addH1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addH1.BackColor = System.Drawing.Color.Black
        Me.addH1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addH1.ForeColor = System.Drawing.Color.Lime
        Me.addH1.Hexadecimal = True
        Me.addH1.Location = New System.Drawing.Point(711, 13)
        Me.addH1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addH1.Name = "addH1"
        Me.addH1.Size = New System.Drawing.Size(41, 29)
        Me.addH1.TabIndex = 51
        Me.addH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblfunc1
        '
        Me.lblfunc1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblfunc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblfunc1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfunc1.ForeColor = System.Drawing.Color.Lime
        Me.lblfunc1.Location = New System.Drawing.Point(8, 48)
        Me.lblfunc1.Name = "lblfunc1"
        Me.lblfunc1.Size = New System.Drawing.Size(788, 27)
        Me.lblfunc1.TabIndex = 50
        Me.lblfunc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'functionValue
        '
        Me.functionValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.functionValue.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.functionValue.ForeColor = System.Drawing.Color.Lime
        Me.functionValue.Location = New System.Drawing.Point(9, 26)
        Me.functionValue.Name = "functionValue"
        Me.functionValue.Size = New System.Drawing.Size(362, 18)
        Me.functionValue.TabIndex = 49
        Me.functionValue.Text = "Function"
        Me.functionValue.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblBrightnessCalibratedvalueVal
        '
        Me.lblBrightnessCalibratedvalueVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessCalibratedvalueVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBrightnessCalibratedvalueVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessCalibratedvalueVal.ForeColor = System.Drawing.Color.Lime
        Me.lblBrightnessCalibratedvalueVal.Location = New System.Drawing.Point(207, 88)
        Me.lblBrightnessCalibratedvalueVal.Name = "lblBrightnessCalibratedvalueVal"
        Me.lblBrightnessCalibratedvalueVal.Size = New System.Drawing.Size(197, 24)
        Me.lblBrightnessCalibratedvalueVal.TabIndex = 56
        Me.lblBrightnessCalibratedvalueVal.Text = "---"
        Me.lblBrightnessCalibratedvalueVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrightnessCalibratedvalue
        '
        Me.lblBrightnessCalibratedvalue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessCalibratedvalue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessCalibratedvalue.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblBrightnessCalibratedvalue.Location = New System.Drawing.Point(9, 88)
        Me.lblBrightnessCalibratedvalue.Name = "lblBrightnessCalibratedvalue"
        Me.lblBrightnessCalibratedvalue.Size = New System.Drawing.Size(185, 24)
        Me.lblBrightnessCalibratedvalue.TabIndex = 55
        Me.lblBrightnessCalibratedvalue.Text = "Brightness calibrated value"
        Me.lblBrightnessCalibratedvalue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBrightnessAverageValueVal
        '
        Me.lblBrightnessAverageValueVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessAverageValueVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBrightnessAverageValueVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessAverageValueVal.ForeColor = System.Drawing.Color.Lime
        Me.lblBrightnessAverageValueVal.Location = New System.Drawing.Point(207, 156)
        Me.lblBrightnessAverageValueVal.Name = "lblBrightnessAverageValueVal"
        Me.lblBrightnessAverageValueVal.Size = New System.Drawing.Size(197, 24)
        Me.lblBrightnessAverageValueVal.TabIndex = 58
        Me.lblBrightnessAverageValueVal.Text = "---"
        Me.lblBrightnessAverageValueVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrightnessRowValueVal
        '
        Me.lblBrightnessRowValueVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessRowValueVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBrightnessRowValueVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessRowValueVal.ForeColor = System.Drawing.Color.Lime
        Me.lblBrightnessRowValueVal.Location = New System.Drawing.Point(207, 122)
        Me.lblBrightnessRowValueVal.Name = "lblBrightnessRowValueVal"
        Me.lblBrightnessRowValueVal.Size = New System.Drawing.Size(197, 24)
        Me.lblBrightnessRowValueVal.TabIndex = 60
        Me.lblBrightnessRowValueVal.Text = "---"
        Me.lblBrightnessRowValueVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 24)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "v"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBrightnessMinValueVal
        '
        Me.lblBrightnessMinValueVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessMinValueVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBrightnessMinValueVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessMinValueVal.ForeColor = System.Drawing.Color.Lime
        Me.lblBrightnessMinValueVal.Location = New System.Drawing.Point(207, 224)
        Me.lblBrightnessMinValueVal.Name = "lblBrightnessMinValueVal"
        Me.lblBrightnessMinValueVal.Size = New System.Drawing.Size(197, 24)
        Me.lblBrightnessMinValueVal.TabIndex = 66
        Me.lblBrightnessMinValueVal.Text = "---"
        Me.lblBrightnessMinValueVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrightnessThrValueVal
        '
        Me.lblBrightnessThrValueVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessThrValueVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBrightnessThrValueVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessThrValueVal.ForeColor = System.Drawing.Color.Lime
        Me.lblBrightnessThrValueVal.Location = New System.Drawing.Point(207, 258)
        Me.lblBrightnessThrValueVal.Name = "lblBrightnessThrValueVal"
        Me.lblBrightnessThrValueVal.Size = New System.Drawing.Size(197, 24)
        Me.lblBrightnessThrValueVal.TabIndex = 64
        Me.lblBrightnessThrValueVal.Text = "---"
        Me.lblBrightnessThrValueVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrightnessMaxValueVal
        '
        Me.lblBrightnessMaxValueVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessMaxValueVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblBrightnessMaxValueVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessMaxValueVal.ForeColor = System.Drawing.Color.Lime
        Me.lblBrightnessMaxValueVal.Location = New System.Drawing.Point(207, 190)
        Me.lblBrightnessMaxValueVal.Name = "lblBrightnessMaxValueVal"
        Me.lblBrightnessMaxValueVal.Size = New System.Drawing.Size(197, 24)
        Me.lblBrightnessMaxValueVal.TabIndex = 62
        Me.lblBrightnessMaxValueVal.Text = "---"
        Me.lblBrightnessMaxValueVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBrightnessRowValue
        '
        Me.lblBrightnessRowValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessRowValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessRowValue.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblBrightnessRowValue.Location = New System.Drawing.Point(9, 122)
        Me.lblBrightnessRowValue.Name = "lblBrightnessRowValue"
        Me.lblBrightnessRowValue.Size = New System.Drawing.Size(185, 24)
        Me.lblBrightnessRowValue.TabIndex = 67
        Me.lblBrightnessRowValue.Text = "Brightness row value"
        Me.lblBrightnessRowValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBrightnessAverageValue
        '
        Me.lblBrightnessAverageValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessAverageValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessAverageValue.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblBrightnessAverageValue.Location = New System.Drawing.Point(9, 156)
        Me.lblBrightnessAverageValue.Name = "lblBrightnessAverageValue"
        Me.lblBrightnessAverageValue.Size = New System.Drawing.Size(185, 24)
        Me.lblBrightnessAverageValue.TabIndex = 68
        Me.lblBrightnessAverageValue.Text = "Brightness average value"
        Me.lblBrightnessAverageValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBrightnessMaxValue
        '
        Me.lblBrightnessMaxValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessMaxValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessMaxValue.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblBrightnessMaxValue.Location = New System.Drawing.Point(9, 190)
        Me.lblBrightnessMaxValue.Name = "lblBrightnessMaxValue"
        Me.lblBrightnessMaxValue.Size = New System.Drawing.Size(185, 24)
        Me.lblBrightnessMaxValue.TabIndex = 69
        Me.lblBrightnessMaxValue.Text = "Brightness maximum value"
        Me.lblBrightnessMaxValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBrightnessMinValue
        '
        Me.lblBrightnessMinValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessMinValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessMinValue.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblBrightnessMinValue.Location = New System.Drawing.Point(9, 224)
        Me.lblBrightnessMinValue.Name = "lblBrightnessMinValue"
        Me.lblBrightnessMinValue.Size = New System.Drawing.Size(185, 24)
        Me.lblBrightnessMinValue.TabIndex = 70
        Me.lblBrightnessMinValue.Text = "Brightness minimum value"
        Me.lblBrightnessMinValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBrightnessThrValue
        '
        Me.lblBrightnessThrValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrightnessThrValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrightnessThrValue.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblBrightnessThrValue.Location = New System.Drawing.Point(9, 258)
        Me.lblBrightnessThrValue.Name = "lblBrightnessThrValue"
        Me.lblBrightnessThrValue.Size = New System.Drawing.Size(185, 24)
        Me.lblBrightnessThrValue.TabIndex = 71
        Me.lblBrightnessThrValue.Text = "Brightness threshold value"
        Me.lblBrightnessThrValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPresenceVal
        '
        Me.lblPresenceVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPresenceVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPresenceVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresenceVal.ForeColor = System.Drawing.Color.Lime
        Me.lblPresenceVal.Location = New System.Drawing.Point(597, 88)
        Me.lblPresenceVal.Name = "lblPresenceVal"
        Me.lblPresenceVal.Size = New System.Drawing.Size(197, 24)
        Me.lblPresenceVal.TabIndex = 73
        Me.lblPresenceVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPresence
        '
        Me.lblPresence.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPresence.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresence.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblPresence.Location = New System.Drawing.Point(428, 88)
        Me.lblPresence.Name = "lblPresence"
        Me.lblPresence.Size = New System.Drawing.Size(92, 24)
        Me.lblPresence.TabIndex = 72
        Me.lblPresence.Text = "Presence"
        Me.lblPresence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGlobalStatus
        '
        Me.lblGlobalStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGlobalStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalStatus.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblGlobalStatus.Location = New System.Drawing.Point(9, 292)
        Me.lblGlobalStatus.Name = "lblGlobalStatus"
        Me.lblGlobalStatus.Size = New System.Drawing.Size(185, 24)
        Me.lblGlobalStatus.TabIndex = 75
        Me.lblGlobalStatus.Text = "Global status"
        Me.lblGlobalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGlobalStatusVal
        '
        Me.lblGlobalStatusVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGlobalStatusVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblGlobalStatusVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalStatusVal.ForeColor = System.Drawing.Color.Lime
        Me.lblGlobalStatusVal.Location = New System.Drawing.Point(207, 292)
        Me.lblGlobalStatusVal.Name = "lblGlobalStatusVal"
        Me.lblGlobalStatusVal.Size = New System.Drawing.Size(197, 24)
        Me.lblGlobalStatusVal.TabIndex = 74
        Me.lblGlobalStatusVal.Text = "---"
        Me.lblGlobalStatusVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlarmPresenceVal
        '
        Me.lblAlarmPresenceVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAlarmPresenceVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAlarmPresenceVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarmPresenceVal.ForeColor = System.Drawing.Color.Lime
        Me.lblAlarmPresenceVal.Location = New System.Drawing.Point(597, 291)
        Me.lblAlarmPresenceVal.Name = "lblAlarmPresenceVal"
        Me.lblAlarmPresenceVal.Size = New System.Drawing.Size(26, 24)
        Me.lblAlarmPresenceVal.TabIndex = 74
        Me.lblAlarmPresenceVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlarmPresence
        '
        Me.lblAlarmPresence.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAlarmPresence.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarmPresence.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblAlarmPresence.Location = New System.Drawing.Point(428, 292)
        Me.lblAlarmPresence.Name = "lblAlarmPresence"
        Me.lblAlarmPresence.Size = New System.Drawing.Size(110, 24)
        Me.lblAlarmPresence.TabIndex = 75
        Me.lblAlarmPresence.Text = "Alarm presence"
        Me.lblAlarmPresence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAct1Status
        '
        Me.lblAct1Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAct1Status.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAct1Status.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblAct1Status.Location = New System.Drawing.Point(428, 122)
        Me.lblAct1Status.Name = "lblAct1Status"
        Me.lblAct1Status.Size = New System.Drawing.Size(110, 24)
        Me.lblAct1Status.TabIndex = 77
        Me.lblAct1Status.Text = "Actuator 1 status"
        Me.lblAct1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAct1StatusVal
        '
        Me.lblAct1StatusVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAct1StatusVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAct1StatusVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAct1StatusVal.ForeColor = System.Drawing.Color.Lime
        Me.lblAct1StatusVal.Location = New System.Drawing.Point(597, 122)
        Me.lblAct1StatusVal.Name = "lblAct1StatusVal"
        Me.lblAct1StatusVal.Size = New System.Drawing.Size(197, 24)
        Me.lblAct1StatusVal.TabIndex = 76
        Me.lblAct1StatusVal.Text = "---"
        Me.lblAct1StatusVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAct2Status
        '
        Me.lblAct2Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAct2Status.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAct2Status.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblAct2Status.Location = New System.Drawing.Point(428, 156)
        Me.lblAct2Status.Name = "lblAct2Status"
        Me.lblAct2Status.Size = New System.Drawing.Size(110, 24)
        Me.lblAct2Status.TabIndex = 79
        Me.lblAct2Status.Text = "Actuator 2 status"
        Me.lblAct2Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAct2StatusVal
        '
        Me.lblAct2StatusVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAct2StatusVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAct2StatusVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAct2StatusVal.ForeColor = System.Drawing.Color.Lime
        Me.lblAct2StatusVal.Location = New System.Drawing.Point(597, 156)
        Me.lblAct2StatusVal.Name = "lblAct2StatusVal"
        Me.lblAct2StatusVal.Size = New System.Drawing.Size(197, 24)
        Me.lblAct2StatusVal.TabIndex = 78
        Me.lblAct2StatusVal.Text = "---"
        Me.lblAct2StatusVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAct3Status
        '
        Me.lblAct3Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAct3Status.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAct3Status.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblAct3Status.Location = New System.Drawing.Point(428, 190)
        Me.lblAct3Status.Name = "lblAct3Status"
        Me.lblAct3Status.Size = New System.Drawing.Size(110, 24)
        Me.lblAct3Status.TabIndex = 81
        Me.lblAct3Status.Text = "Actuator 3 status"
        Me.lblAct3Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAct3StatusVal
        '
        Me.lblAct3StatusVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAct3StatusVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAct3StatusVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAct3StatusVal.ForeColor = System.Drawing.Color.Lime
        Me.lblAct3StatusVal.Location = New System.Drawing.Point(597, 190)
        Me.lblAct3StatusVal.Name = "lblAct3StatusVal"
        Me.lblAct3StatusVal.Size = New System.Drawing.Size(197, 24)
        Me.lblAct3StatusVal.TabIndex = 80
        Me.lblAct3StatusVal.Text = "---"
        Me.lblAct3StatusVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAct4Status
        '
        Me.lblAct4Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAct4Status.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAct4Status.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblAct4Status.Location = New System.Drawing.Point(428, 224)
        Me.lblAct4Status.Name = "lblAct4Status"
        Me.lblAct4Status.Size = New System.Drawing.Size(110, 24)
        Me.lblAct4Status.TabIndex = 83
        Me.lblAct4Status.Text = "Actuator 4 status"
        Me.lblAct4Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAct4StatusVal
        '
        Me.lblAct4StatusVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAct4StatusVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAct4StatusVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAct4StatusVal.ForeColor = System.Drawing.Color.Lime
        Me.lblAct4StatusVal.Location = New System.Drawing.Point(597, 224)
        Me.lblAct4StatusVal.Name = "lblAct4StatusVal"
        Me.lblAct4StatusVal.Size = New System.Drawing.Size(197, 24)
        Me.lblAct4StatusVal.TabIndex = 82
        Me.lblAct4StatusVal.Text = "---"
        Me.lblAct4StatusVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAct5Status
        '
        Me.lblAct5Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAct5Status.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAct5Status.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblAct5Status.Location = New System.Drawing.Point(428, 258)
        Me.lblAct5Status.Name = "lblAct5Status"
        Me.lblAct5Status.Size = New System.Drawing.Size(110, 24)
        Me.lblAct5Status.TabIndex = 85
        Me.lblAct5Status.Text = "Actuator 5 status"
        Me.lblAct5Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAct5StatusVal
        '
        Me.lblAct5StatusVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAct5StatusVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAct5StatusVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAct5StatusVal.ForeColor = System.Drawing.Color.Lime
        Me.lblAct5StatusVal.Location = New System.Drawing.Point(597, 258)
        Me.lblAct5StatusVal.Name = "lblAct5StatusVal"
        Me.lblAct5StatusVal.Size = New System.Drawing.Size(197, 24)
        Me.lblAct5StatusVal.TabIndex = 84
        Me.lblAct5StatusVal.Text = "---"
        Me.lblAct5StatusVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlave4Status
        '
        Me.lblSlave4Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSlave4Status.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlave4Status.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSlave4Status.Location = New System.Drawing.Point(428, 363)
        Me.lblSlave4Status.Name = "lblSlave4Status"
        Me.lblSlave4Status.Size = New System.Drawing.Size(110, 24)
        Me.lblSlave4Status.TabIndex = 93
        Me.lblSlave4Status.Text = "Slave 4 status"
        Me.lblSlave4Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlave4StatusVal
        '
        Me.lblSlave4StatusVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSlave4StatusVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSlave4StatusVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlave4StatusVal.ForeColor = System.Drawing.Color.Lime
        Me.lblSlave4StatusVal.Location = New System.Drawing.Point(597, 362)
        Me.lblSlave4StatusVal.Name = "lblSlave4StatusVal"
        Me.lblSlave4StatusVal.Size = New System.Drawing.Size(197, 24)
        Me.lblSlave4StatusVal.TabIndex = 92
        Me.lblSlave4StatusVal.Text = "---"
        Me.lblSlave4StatusVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlave3Status
        '
        Me.lblSlave3Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSlave3Status.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlave3Status.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSlave3Status.Location = New System.Drawing.Point(9, 363)
        Me.lblSlave3Status.Name = "lblSlave3Status"
        Me.lblSlave3Status.Size = New System.Drawing.Size(110, 24)
        Me.lblSlave3Status.TabIndex = 91
        Me.lblSlave3Status.Text = "Slave 3 status"
        Me.lblSlave3Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlave3StatusVal
        '
        Me.lblSlave3StatusVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSlave3StatusVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSlave3StatusVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlave3StatusVal.ForeColor = System.Drawing.Color.Lime
        Me.lblSlave3StatusVal.Location = New System.Drawing.Point(207, 362)
        Me.lblSlave3StatusVal.Name = "lblSlave3StatusVal"
        Me.lblSlave3StatusVal.Size = New System.Drawing.Size(197, 24)
        Me.lblSlave3StatusVal.TabIndex = 90
        Me.lblSlave3StatusVal.Text = "---"
        Me.lblSlave3StatusVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlave2Status
        '
        Me.lblSlave2Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSlave2Status.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlave2Status.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSlave2Status.Location = New System.Drawing.Point(428, 326)
        Me.lblSlave2Status.Name = "lblSlave2Status"
        Me.lblSlave2Status.Size = New System.Drawing.Size(110, 24)
        Me.lblSlave2Status.TabIndex = 89
        Me.lblSlave2Status.Text = "Slave 2 status"
        Me.lblSlave2Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlave2StatusVal
        '
        Me.lblSlave2StatusVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSlave2StatusVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSlave2StatusVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlave2StatusVal.ForeColor = System.Drawing.Color.Lime
        Me.lblSlave2StatusVal.Location = New System.Drawing.Point(597, 325)
        Me.lblSlave2StatusVal.Name = "lblSlave2StatusVal"
        Me.lblSlave2StatusVal.Size = New System.Drawing.Size(197, 24)
        Me.lblSlave2StatusVal.TabIndex = 88
        Me.lblSlave2StatusVal.Text = "---"
        Me.lblSlave2StatusVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSlave1Status
        '
        Me.lblSlave1Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSlave1Status.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlave1Status.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblSlave1Status.Location = New System.Drawing.Point(9, 326)
        Me.lblSlave1Status.Name = "lblSlave1Status"
        Me.lblSlave1Status.Size = New System.Drawing.Size(110, 24)
        Me.lblSlave1Status.TabIndex = 87
        Me.lblSlave1Status.Text = "Slave 1 status"
        Me.lblSlave1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSlave1StatusVal
        '
        Me.lblSlave1StatusVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSlave1StatusVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSlave1StatusVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlave1StatusVal.ForeColor = System.Drawing.Color.Lime
        Me.lblSlave1StatusVal.Location = New System.Drawing.Point(207, 326)
        Me.lblSlave1StatusVal.Name = "lblSlave1StatusVal"
        Me.lblSlave1StatusVal.Size = New System.Drawing.Size(197, 24)
        Me.lblSlave1StatusVal.TabIndex = 86
        Me.lblSlave1StatusVal.Text = "---"
        Me.lblSlave1StatusVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCls
        '
        Me.btnCls.BackColor = System.Drawing.Color.Black
        Me.btnCls.BackgroundImage = CType(resources.GetObject("btnCls.BackgroundImage"), System.Drawing.Image)
        Me.btnCls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCls.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCls.FlatAppearance.BorderSize = 0
        Me.btnCls.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCls.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCls.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCls.Location = New System.Drawing.Point(743, 410)
        Me.btnCls.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCls.Name = "btnCls"
        Me.btnCls.Size = New System.Drawing.Size(48, 48)
        Me.btnCls.TabIndex = 94
        Me.btnCls.UseVisualStyleBackColor = False
        '
        'frmAB001RPL_meas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(804, 461)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCls)
        Me.Controls.Add(Me.lblSlave4Status)
        Me.Controls.Add(Me.lblSlave4StatusVal)
        Me.Controls.Add(Me.lblSlave3Status)
        Me.Controls.Add(Me.lblSlave3StatusVal)
        Me.Controls.Add(Me.lblSlave2Status)
        Me.Controls.Add(Me.lblSlave2StatusVal)
        Me.Controls.Add(Me.lblSlave1Status)
        Me.Controls.Add(Me.lblSlave1StatusVal)
        Me.Controls.Add(Me.lblAct5Status)
        Me.Controls.Add(Me.lblAct5StatusVal)
        Me.Controls.Add(Me.lblAct4Status)
        Me.Controls.Add(Me.lblAct4StatusVal)
        Me.Controls.Add(Me.lblAct3Status)
        Me.Controls.Add(Me.lblAct3StatusVal)
        Me.Controls.Add(Me.lblAct2Status)
        Me.Controls.Add(Me.lblAct2StatusVal)
        Me.Controls.Add(Me.lblAct1Status)
        Me.Controls.Add(Me.lblAct1StatusVal)
        Me.Controls.Add(Me.lblAlarmPresence)
        Me.Controls.Add(Me.lblAlarmPresenceVal)
        Me.Controls.Add(Me.lblGlobalStatus)
        Me.Controls.Add(Me.lblGlobalStatusVal)
        Me.Controls.Add(Me.lblPresenceVal)
        Me.Controls.Add(Me.lblPresence)
        Me.Controls.Add(Me.lblBrightnessThrValue)
        Me.Controls.Add(Me.lblBrightnessMinValue)
        Me.Controls.Add(Me.lblBrightnessMaxValue)
        Me.Controls.Add(Me.lblBrightnessAverageValue)
        Me.Controls.Add(Me.lblBrightnessRowValue)
        Me.Controls.Add(Me.lblBrightnessMinValueVal)
        Me.Controls.Add(Me.lblBrightnessThrValueVal)
        Me.Controls.Add(Me.lblBrightnessMaxValueVal)
        Me.Controls.Add(Me.lblBrightnessRowValueVal)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblBrightnessAverageValueVal)
        Me.Controls.Add(Me.lblBrightnessCalibratedvalueVal)
        Me.Controls.Add(Me.lblBrightnessCalibratedvalue)
        Me.Controls.Add(Me.adddressValue)
        Me.Controls.Add(Me.addL1)
        Me.Controls.Add(Me.addH1)
        Me.Controls.Add(Me.lblfunc1)
        Me.Controls.Add(Me.functionValue)
        Me.Location = New System.Drawing.Point(12, 120)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(820, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(820, 500)
        Me.Name = "frmAB001RPL_meas"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "AB001RPL"
        Me.TopMost = True
        CType(Me.addL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addH1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents adddressValue As System.Windows.Forms.Label
    Friend WithEvents addL1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents addH1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblfunc1 As System.Windows.Forms.Label
    Friend WithEvents functionValue As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessCalibratedvalueVal As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessCalibratedvalue As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessAverageValueVal As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessRowValueVal As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessMinValueVal As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessThrValueVal As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessMaxValueVal As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessRowValue As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessAverageValue As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessMaxValue As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessMinValue As System.Windows.Forms.Label
    Friend WithEvents lblBrightnessThrValue As System.Windows.Forms.Label
    Friend WithEvents lblPresenceVal As System.Windows.Forms.Label
    Friend WithEvents lblPresence As System.Windows.Forms.Label
    Friend WithEvents lblGlobalStatus As System.Windows.Forms.Label
    Friend WithEvents lblGlobalStatusVal As System.Windows.Forms.Label
    Friend WithEvents lblAlarmPresenceVal As System.Windows.Forms.Label
    Friend WithEvents lblAlarmPresence As System.Windows.Forms.Label
    Friend WithEvents lblAct1Status As System.Windows.Forms.Label
    Friend WithEvents lblAct1StatusVal As System.Windows.Forms.Label
    Friend WithEvents lblAct2Status As System.Windows.Forms.Label
    Friend WithEvents lblAct2StatusVal As System.Windows.Forms.Label
    Friend WithEvents lblAct3Status As System.Windows.Forms.Label
    Friend WithEvents lblAct3StatusVal As System.Windows.Forms.Label
    Friend WithEvents lblAct4Status As System.Windows.Forms.Label
    Friend WithEvents lblAct4StatusVal As System.Windows.Forms.Label
    Friend WithEvents lblAct5Status As System.Windows.Forms.Label
    Friend WithEvents lblAct5StatusVal As System.Windows.Forms.Label
    Friend WithEvents lblSlave4Status As System.Windows.Forms.Label
    Friend WithEvents lblSlave4StatusVal As System.Windows.Forms.Label
    Friend WithEvents lblSlave3Status As System.Windows.Forms.Label
    Friend WithEvents lblSlave3StatusVal As System.Windows.Forms.Label
    Friend WithEvents lblSlave2Status As System.Windows.Forms.Label
    Friend WithEvents lblSlave2StatusVal As System.Windows.Forms.Label
    Friend WithEvents lblSlave1Status As System.Windows.Forms.Label
    Friend WithEvents lblSlave1StatusVal As System.Windows.Forms.Label
    Friend WithEvents btnCls As System.Windows.Forms.Button
End Class
