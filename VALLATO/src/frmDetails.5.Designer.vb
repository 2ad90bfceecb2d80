Partial Class frmDetails
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        '
        'lblPresetPosition1Val
        '
        Me.lblPresetPosition1Val.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresetPosition1Val.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblPresetPosition1Val.Location = New System.Drawing.Point(169, 168)
        Me.lblPresetPosition1Val.Name = "lblPresetPosition1Val"
        Me.lblPresetPosition1Val.Size = New System.Drawing.Size(45, 18)
        Me.lblPresetPosition1Val.TabIndex = 59
        Me.lblPresetPosition1Val.Text = "0"
        Me.lblPresetPosition1Val.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbPresetPosition1
        '
        Me.tbPresetPosition1.AutoSize = False
        Me.tbPresetPosition1.BackColor = System.Drawing.Color.Black
        Me.tbPresetPosition1.LargeChange = 1
        Me.tbPresetPosition1.Location = New System.Drawing.Point(5, 158)
        Me.tbPresetPosition1.Maximum = 100
        Me.tbPresetPosition1.Name = "tbPresetPosition1"
        Me.tbPresetPosition1.Size = New System.Drawing.Size(169, 23)
        Me.tbPresetPosition1.TabIndex = 58
        Me.tbPresetPosition1.TickFrequency = 5
        Me.tbPresetPosition1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'lblStartDelay
        '
        Me.lblStartDelay.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblStartDelay.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblStartDelay.Location = New System.Drawing.Point(5, 93)
        Me.lblStartDelay.Name = "lblStartDelay"
        Me.lblStartDelay.Size = New System.Drawing.Size(169, 20)
        Me.lblStartDelay.TabIndex = 57
        Me.lblStartDelay.Text = "Start Delay (ms)"
        Me.lblStartDelay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStartDelayVal
        '
        Me.lblStartDelayVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStartDelayVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartDelayVal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblStartDelayVal.Location = New System.Drawing.Point(169, 123)
        Me.lblStartDelayVal.Name = "lblStartDelayVal"
        Me.lblStartDelayVal.Size = New System.Drawing.Size(45, 18)
        Me.lblStartDelayVal.TabIndex = 56
        Me.lblStartDelayVal.Text = "0"
        Me.lblStartDelayVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbStartDelay
        '
        Me.tbStartDelay.AutoSize = False
        Me.tbStartDelay.BackColor = System.Drawing.Color.Black
        Me.tbStartDelay.LargeChange = 1
        Me.tbStartDelay.Location = New System.Drawing.Point(5, 112)
        Me.tbStartDelay.Maximum = 250
        Me.tbStartDelay.Name = "tbStartDelay"
        Me.tbStartDelay.Size = New System.Drawing.Size(169, 23)
        Me.tbStartDelay.TabIndex = 55
        Me.tbStartDelay.TickFrequency = 10
        Me.tbStartDelay.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'lblCloseTime
        '
        Me.lblCloseTime.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblCloseTime.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblCloseTime.Location = New System.Drawing.Point(5, 48)
        Me.lblCloseTime.Name = "lblCloseTime"
        Me.lblCloseTime.Size = New System.Drawing.Size(169, 20)
        Me.lblCloseTime.TabIndex = 54
        Me.lblCloseTime.Text = "Close time (s)"
        Me.lblCloseTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCloseTimeVal
        '
        Me.lblCloseTimeVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCloseTimeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCloseTimeVal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblCloseTimeVal.Location = New System.Drawing.Point(169, 78)
        Me.lblCloseTimeVal.Name = "lblCloseTimeVal"
        Me.lblCloseTimeVal.Size = New System.Drawing.Size(45, 18)
        Me.lblCloseTimeVal.TabIndex = 53
        Me.lblCloseTimeVal.Text = "3"
        Me.lblCloseTimeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbCloseTime
        '
        Me.tbCloseTime.AutoSize = False
        Me.tbCloseTime.BackColor = System.Drawing.Color.Black
        Me.tbCloseTime.LargeChange = 1
        Me.tbCloseTime.Location = New System.Drawing.Point(5, 67)
        Me.tbCloseTime.Maximum = 240
        Me.tbCloseTime.Minimum = 3
        Me.tbCloseTime.Name = "tbCloseTime"
        Me.tbCloseTime.Size = New System.Drawing.Size(169, 23)
        Me.tbCloseTime.TabIndex = 52
        Me.tbCloseTime.TickFrequency = 10
        Me.tbCloseTime.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbCloseTime.Value = 30
        '
        'lblOpenTime
        '
        Me.lblOpenTime.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lblOpenTime.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblOpenTime.Location = New System.Drawing.Point(5, 2)
        Me.lblOpenTime.Name = "lblOpenTime"
        Me.lblOpenTime.Size = New System.Drawing.Size(169, 20)
        Me.lblOpenTime.TabIndex = 51
        Me.lblOpenTime.Text = "Open time (s)"
        Me.lblOpenTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOpenTimeVal
        '
        Me.lblOpenTimeVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOpenTimeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpenTimeVal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblOpenTimeVal.Location = New System.Drawing.Point(169, 31)
        Me.lblOpenTimeVal.Name = "lblOpenTimeVal"
        Me.lblOpenTimeVal.Size = New System.Drawing.Size(45, 18)
        Me.lblOpenTimeVal.TabIndex = 50
        Me.lblOpenTimeVal.Text = "3"
        Me.lblOpenTimeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbOpenTime
        '
        Me.tbOpenTime.AutoSize = False
        Me.tbOpenTime.BackColor = System.Drawing.Color.Black
        Me.tbOpenTime.LargeChange = 1
        Me.tbOpenTime.Location = New System.Drawing.Point(5, 22)
        Me.tbOpenTime.Maximum = 240
        Me.tbOpenTime.Minimum = 3
        Me.tbOpenTime.Name = "tbOpenTime"
        Me.tbOpenTime.Size = New System.Drawing.Size(169, 23)
        Me.tbOpenTime.TabIndex = 49
        Me.tbOpenTime.TickFrequency = 10
        Me.tbOpenTime.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbOpenTime.Value = 30
        '
        'grpShutterColoreLed
        '
        Me.grpShutterColoreLed.Controls.Add(Me.shutterLumOn)
        Me.grpShutterColoreLed.Controls.Add(Me.shutterLumOff)
        Me.grpShutterColoreLed.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpShutterColoreLed.Location = New System.Drawing.Point(467, 106)
        Me.grpShutterColoreLed.Name = "grpShutterColoreLed"
        Me.grpShutterColoreLed.Size = New System.Drawing.Size(147, 71)
        Me.grpShutterColoreLed.TabIndex = 49
        Me.grpShutterColoreLed.TabStop = False
        Me.grpShutterColoreLed.Text = "Colore LED"
        '
        'shutterLumOn
        '
        Me.shutterLumOn.Checked = True
        Me.shutterLumOn.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.shutterLumOn.ForeColor = System.Drawing.Color.DodgerBlue
        Me.shutterLumOn.Location = New System.Drawing.Point(8, 45)
        Me.shutterLumOn.Name = "shutterLumOn"
        Me.shutterLumOn.Size = New System.Drawing.Size(115, 19)
        Me.shutterLumOn.TabIndex = 3
        Me.shutterLumOn.TabStop = True
        Me.shutterLumOn.Text = "Blu"
        Me.shutterLumOn.UseVisualStyleBackColor = True
        '
        'shutterLumOff
        '
        Me.shutterLumOff.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.shutterLumOff.ForeColor = System.Drawing.Color.DimGray
        Me.shutterLumOff.Location = New System.Drawing.Point(8, 20)
        Me.shutterLumOff.Name = "shutterLumOff"
        Me.shutterLumOff.Size = New System.Drawing.Size(115, 19)
        Me.shutterLumOff.TabIndex = 2
        Me.shutterLumOff.TabStop = True
        Me.shutterLumOff.Text = "Spento"
        Me.shutterLumOff.UseVisualStyleBackColor = True
        '
        'grpShutterStatoLed
        '
        Me.grpShutterStatoLed.Controls.Add(Me.shutterBrightMax)
        Me.grpShutterStatoLed.Controls.Add(Me.shutterBrightMed)
        Me.grpShutterStatoLed.Controls.Add(Me.shutterBrightMin)
        Me.grpShutterStatoLed.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpShutterStatoLed.Location = New System.Drawing.Point(466, 10)
        Me.grpShutterStatoLed.Name = "grpShutterStatoLed"
        Me.grpShutterStatoLed.Size = New System.Drawing.Size(148, 89)
        Me.grpShutterStatoLed.TabIndex = 29
        Me.grpShutterStatoLed.TabStop = False
        Me.grpShutterStatoLed.Text = "Luminosità LED"
        '
        'shutterBrightMax
        '
        Me.shutterBrightMax.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.shutterBrightMax.ForeColor = System.Drawing.Color.DodgerBlue
        Me.shutterBrightMax.Location = New System.Drawing.Point(8, 62)
        Me.shutterBrightMax.Name = "shutterBrightMax"
        Me.shutterBrightMax.Size = New System.Drawing.Size(128, 19)
        Me.shutterBrightMax.TabIndex = 3
        Me.shutterBrightMax.TabStop = True
        Me.shutterBrightMax.Text = "Massima (Standard)"
        Me.shutterBrightMax.UseVisualStyleBackColor = True
        '
        'shutterBrightMed
        '
        Me.shutterBrightMed.Checked = True
        Me.shutterBrightMed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.shutterBrightMed.ForeColor = System.Drawing.Color.DodgerBlue
        Me.shutterBrightMed.Location = New System.Drawing.Point(8, 40)
        Me.shutterBrightMed.Name = "shutterBrightMed"
        Me.shutterBrightMed.Size = New System.Drawing.Size(128, 19)
        Me.shutterBrightMed.TabIndex = 1
        Me.shutterBrightMed.TabStop = True
        Me.shutterBrightMed.Text = "Intermedia"
        Me.shutterBrightMed.UseVisualStyleBackColor = True
        '
        'shutterBrightMin
        '
        Me.shutterBrightMin.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.shutterBrightMin.ForeColor = System.Drawing.Color.DodgerBlue
        Me.shutterBrightMin.Location = New System.Drawing.Point(8, 18)
        Me.shutterBrightMin.Name = "shutterBrightMin"
        Me.shutterBrightMin.Size = New System.Drawing.Size(128, 19)
        Me.shutterBrightMin.TabIndex = 0
        Me.shutterBrightMin.TabStop = True
        Me.shutterBrightMin.Text = "Minima"
        Me.shutterBrightMin.UseVisualStyleBackColor = True
        '
        'grpABIN06
        '
        Me.grpABIN06.BackColor = System.Drawing.Color.Black
        Me.grpABIN06.Controls.Add(Me.PictureBox2)
        Me.grpABIN06.Location = New System.Drawing.Point(547, 2)
        Me.grpABIN06.Name = "grpABIN06"
        Me.grpABIN06.Size = New System.Drawing.Size(623, 240)
        Me.grpABIN06.TabIndex = 116
        Me.grpABIN06.TabStop = False
        Me.grpABIN06.Text = "00"
        Me.grpABIN06.Visible = False
        '
        'grp44074w
        '
        Me.grp44074w.Controls.Add(Me.grp44074wTolleranceTime)
        Me.grp44074w.Controls.Add(Me.grp44074wSwitchOffPower)
        Me.grp44074w.Controls.Add(Me.grp4407wStatoLed)
        Me.grp44074w.Controls.Add(Me.grp4407wIntensitàLed)
        Me.grp44074w.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp44074w.ForeColor = System.Drawing.Color.Red
        Me.grp44074w.Location = New System.Drawing.Point(544, 1)
        Me.grp44074w.Name = "grp44074w"
        Me.grp44074w.Size = New System.Drawing.Size(611, 164)
        Me.grp44074w.TabIndex = 120
        Me.grp44074w.TabStop = False
        Me.grp44074w.Text = "44074-W"
        Me.grp44074w.Visible = False
        '
        'grp44074wTolleranceTime
        '
        Me.grp44074wTolleranceTime.Controls.Add(Me.tbTolleranceTimeVal)
        Me.grp44074wTolleranceTime.Controls.Add(Me.tbTolleranceTime)
        Me.grp44074wTolleranceTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp44074wTolleranceTime.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grp44074wTolleranceTime.Location = New System.Drawing.Point(7, 87)
        Me.grp44074wTolleranceTime.Name = "grp44074wTolleranceTime"
        Me.grp44074wTolleranceTime.Size = New System.Drawing.Size(274, 67)
        Me.grp44074wTolleranceTime.TabIndex = 30
        Me.grp44074wTolleranceTime.TabStop = False
        Me.grp44074wTolleranceTime.Text = "Tollerance Time (s)"
        '
        'tbTolleranceTimeVal
        '
        Me.tbTolleranceTimeVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTolleranceTimeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTolleranceTimeVal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.tbTolleranceTimeVal.Location = New System.Drawing.Point(217, 24)
        Me.tbTolleranceTimeVal.Name = "tbTolleranceTimeVal"
        Me.tbTolleranceTimeVal.Size = New System.Drawing.Size(54, 24)
        Me.tbTolleranceTimeVal.TabIndex = 26
        Me.tbTolleranceTimeVal.Text = "0"
        Me.tbTolleranceTimeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTolleranceTime
        '
        Me.tbTolleranceTime.AutoSize = False
        Me.tbTolleranceTime.BackColor = System.Drawing.Color.Black
        Me.tbTolleranceTime.LargeChange = 1
        Me.tbTolleranceTime.Location = New System.Drawing.Point(1, 22)
        Me.tbTolleranceTime.Maximum = 255
        Me.tbTolleranceTime.Name = "tbTolleranceTime"
        Me.tbTolleranceTime.Size = New System.Drawing.Size(219, 29)
        Me.tbTolleranceTime.TabIndex = 25
        Me.tbTolleranceTime.TickFrequency = 15
        Me.tbTolleranceTime.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbTolleranceTime.Value = 30
        '
        'grp44074wSwitchOffPower
        '
        Me.grp44074wSwitchOffPower.Controls.Add(Me.lblSwitchOffPowerVal)
        Me.grp44074wSwitchOffPower.Controls.Add(Me.tbSwitchOffPower)
        Me.grp44074wSwitchOffPower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp44074wSwitchOffPower.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grp44074wSwitchOffPower.Location = New System.Drawing.Point(7, 13)
        Me.grp44074wSwitchOffPower.Name = "grp44074wSwitchOffPower"
        Me.grp44074wSwitchOffPower.Size = New System.Drawing.Size(274, 67)
        Me.grp44074wSwitchOffPower.TabIndex = 29
        Me.grp44074wSwitchOffPower.TabStop = False
        Me.grp44074wSwitchOffPower.Text = "Switch Off power (W)"
        '
        'lblSwitchOffPowerVal
        '
        Me.lblSwitchOffPowerVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSwitchOffPowerVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSwitchOffPowerVal.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblSwitchOffPowerVal.Location = New System.Drawing.Point(217, 30)
        Me.lblSwitchOffPowerVal.Name = "lblSwitchOffPowerVal"
        Me.lblSwitchOffPowerVal.Size = New System.Drawing.Size(54, 24)
        Me.lblSwitchOffPowerVal.TabIndex = 14
        Me.lblSwitchOffPowerVal.Text = "0"
        Me.lblSwitchOffPowerVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbSwitchOffPower
        '
        Me.tbSwitchOffPower.AutoSize = False
        Me.tbSwitchOffPower.BackColor = System.Drawing.Color.Black
        Me.tbSwitchOffPower.LargeChange = 1
        Me.tbSwitchOffPower.Location = New System.Drawing.Point(2, 25)
        Me.tbSwitchOffPower.Maximum = 255
        Me.tbSwitchOffPower.Name = "tbSwitchOffPower"
        Me.tbSwitchOffPower.Size = New System.Drawing.Size(219, 29)
        Me.tbSwitchOffPower.TabIndex = 5
        Me.tbSwitchOffPower.TickFrequency = 15
        Me.tbSwitchOffPower.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbSwitchOffPower.Value = 67
        '
        'grp4407wStatoLed
        '
        Me.grp4407wStatoLed.Controls.Add(Me.rb4407wLumOn)
        Me.grp4407wStatoLed.Controls.Add(Me.rb4407wLumOff)
        Me.grp4407wStatoLed.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grp4407wStatoLed.Location = New System.Drawing.Point(471, 24)
        Me.grp4407wStatoLed.Name = "grp4407wStatoLed"
        Me.grp4407wStatoLed.Size = New System.Drawing.Size(134, 124)
        Me.grp4407wStatoLed.TabIndex = 29
        Me.grp4407wStatoLed.TabStop = False
        Me.grp4407wStatoLed.Text = "Colore LED"
        Me.grp4407wStatoLed.Visible = False
        '
        'rb4407wLumOn
        '
        Me.rb4407wLumOn.Checked = True
        Me.rb4407wLumOn.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rb4407wLumOn.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rb4407wLumOn.Location = New System.Drawing.Point(13, 45)
        Me.rb4407wLumOn.Name = "rb4407wLumOn"
        Me.rb4407wLumOn.Size = New System.Drawing.Size(115, 19)
        Me.rb4407wLumOn.TabIndex = 3
        Me.rb4407wLumOn.TabStop = True
        Me.rb4407wLumOn.Text = "Blu"
        Me.rb4407wLumOn.UseVisualStyleBackColor = True
        '
        'rb4407wLumOff
        '
        Me.rb4407wLumOff.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rb4407wLumOff.ForeColor = System.Drawing.Color.DimGray
        Me.rb4407wLumOff.Location = New System.Drawing.Point(13, 20)
        Me.rb4407wLumOff.Name = "rb4407wLumOff"
        Me.rb4407wLumOff.Size = New System.Drawing.Size(115, 19)
        Me.rb4407wLumOff.TabIndex = 2
        Me.rb4407wLumOff.TabStop = True
        Me.rb4407wLumOff.Text = "Spento"
        Me.rb4407wLumOff.UseVisualStyleBackColor = True
        '
        'grp4407wIntensitàLed
        '
        Me.grp4407wIntensitàLed.Controls.Add(Me.rb4407wBrightMax)
        Me.grp4407wIntensitàLed.Controls.Add(Me.rb4407wBrightMed)
        Me.grp4407wIntensitàLed.Controls.Add(Me.rb4407wBrightMin)
        Me.grp4407wIntensitàLed.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grp4407wIntensitàLed.Location = New System.Drawing.Point(287, 24)
        Me.grp4407wIntensitàLed.Name = "grp4407wIntensitàLed"
        Me.grp4407wIntensitàLed.Size = New System.Drawing.Size(176, 124)
        Me.grp4407wIntensitàLed.TabIndex = 28
        Me.grp4407wIntensitàLed.TabStop = False
        Me.grp4407wIntensitàLed.Text = "Luminosità LED"
        '
        'rb4407wBrightMax
        '
        Me.rb4407wBrightMax.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rb4407wBrightMax.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rb4407wBrightMax.Location = New System.Drawing.Point(12, 81)
        Me.rb4407wBrightMax.Name = "rb4407wBrightMax"
        Me.rb4407wBrightMax.Size = New System.Drawing.Size(153, 19)
        Me.rb4407wBrightMax.TabIndex = 3
        Me.rb4407wBrightMax.TabStop = True
        Me.rb4407wBrightMax.Text = "Massima (Standard)"
        Me.rb4407wBrightMax.UseVisualStyleBackColor = True
        '
        'rb4407wBrightMed
        '
        Me.rb4407wBrightMed.Checked = True
        Me.rb4407wBrightMed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rb4407wBrightMed.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rb4407wBrightMed.Location = New System.Drawing.Point(12, 56)
        Me.rb4407wBrightMed.Name = "rb4407wBrightMed"
        Me.rb4407wBrightMed.Size = New System.Drawing.Size(153, 19)
        Me.rb4407wBrightMed.TabIndex = 1
        Me.rb4407wBrightMed.TabStop = True
        Me.rb4407wBrightMed.Text = "Intermedia"
        Me.rb4407wBrightMed.UseVisualStyleBackColor = True
        '
        'rb4407wBrightMin
        '
        Me.rb4407wBrightMin.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.rb4407wBrightMin.ForeColor = System.Drawing.Color.DodgerBlue
        Me.rb4407wBrightMin.Location = New System.Drawing.Point(12, 31)
        Me.rb4407wBrightMin.Name = "rb4407wBrightMin"
        Me.rb4407wBrightMin.Size = New System.Drawing.Size(153, 19)
        Me.rb4407wBrightMin.TabIndex = 0
        Me.rb4407wBrightMin.TabStop = True
        Me.rb4407wBrightMin.Text = "Minima"
        Me.rb4407wBrightMin.UseVisualStyleBackColor = True
        '
        'grp53ECOR16AW
        '
        Me.grp53ECOR16AW.Controls.Add(Me.grp53ECOR16AWReloadTime)
        Me.grp53ECOR16AW.Controls.Add(Me.grp53ECOR16AWTolleranceTime)
        Me.grp53ECOR16AW.Controls.Add(Me.grp53ECOR16AWSwitchOffPower)
        Me.grp53ECOR16AW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53ECOR16AW.ForeColor = System.Drawing.Color.Red
        Me.grp53ECOR16AW.Location = New System.Drawing.Point(548, 1)
        Me.grp53ECOR16AW.Name = "grp53ECOR16AW"
        Me.grp53ECOR16AW.Size = New System.Drawing.Size(611, 164)
        Me.grp53ECOR16AW.TabIndex = 121
        Me.grp53ECOR16AW.TabStop = False
        Me.grp53ECOR16AW.Text = "53ECOR16A-W"
        Me.grp53ECOR16AW.Visible = False
        '
        'grp53ECOR16AWReloadTime
        '
        Me.grp53ECOR16AWReloadTime.Controls.Add(Me.lbl53ECOR16AWReloadTime)
        Me.grp53ECOR16AWReloadTime.Controls.Add(Me.tb53ECOR16AWReloadTime)
        Me.grp53ECOR16AWReloadTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53ECOR16AWReloadTime.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grp53ECOR16AWReloadTime.Location = New System.Drawing.Point(309, 12)
        Me.grp53ECOR16AWReloadTime.Name = "grp53ECOR16AWReloadTime"
        Me.grp53ECOR16AWReloadTime.Size = New System.Drawing.Size(274, 67)
        Me.grp53ECOR16AWReloadTime.TabIndex = 30
        Me.grp53ECOR16AWReloadTime.TabStop = False
        Me.grp53ECOR16AWReloadTime.Text = "Reload Time (min)"
        '
        'lbl53ECOR16AWReloadTime
        '
        Me.lbl53ECOR16AWReloadTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl53ECOR16AWReloadTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl53ECOR16AWReloadTime.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lbl53ECOR16AWReloadTime.Location = New System.Drawing.Point(217, 30)
        Me.lbl53ECOR16AWReloadTime.Name = "lbl53ECOR16AWReloadTime"
        Me.lbl53ECOR16AWReloadTime.Size = New System.Drawing.Size(54, 24)
        Me.lbl53ECOR16AWReloadTime.TabIndex = 14
        Me.lbl53ECOR16AWReloadTime.Text = "0"
        Me.lbl53ECOR16AWReloadTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb53ECOR16AWReloadTime
        '
        Me.tb53ECOR16AWReloadTime.AutoSize = False
        Me.tb53ECOR16AWReloadTime.BackColor = System.Drawing.Color.Black
        Me.tb53ECOR16AWReloadTime.LargeChange = 1
        Me.tb53ECOR16AWReloadTime.Location = New System.Drawing.Point(2, 25)
        Me.tb53ECOR16AWReloadTime.Maximum = 60
        Me.tb53ECOR16AWReloadTime.Name = "tb53ECOR16AWReloadTime"
        Me.tb53ECOR16AWReloadTime.Size = New System.Drawing.Size(219, 29)
        Me.tb53ECOR16AWReloadTime.TabIndex = 5
        Me.tb53ECOR16AWReloadTime.TickFrequency = 5
        Me.tb53ECOR16AWReloadTime.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tb53ECOR16AWReloadTime.Value = 3
        '
        'grp53ECOR16AWTolleranceTime
        '
        Me.grp53ECOR16AWTolleranceTime.Controls.Add(Me.lbl53ECOR16AWTolleranceTime)
        Me.grp53ECOR16AWTolleranceTime.Controls.Add(Me.tb53ECOR16AWTolleranceTime)
        Me.grp53ECOR16AWTolleranceTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53ECOR16AWTolleranceTime.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grp53ECOR16AWTolleranceTime.Location = New System.Drawing.Point(7, 87)
        Me.grp53ECOR16AWTolleranceTime.Name = "grp53ECOR16AWTolleranceTime"
        Me.grp53ECOR16AWTolleranceTime.Size = New System.Drawing.Size(274, 67)
        Me.grp53ECOR16AWTolleranceTime.TabIndex = 30
        Me.grp53ECOR16AWTolleranceTime.TabStop = False
        Me.grp53ECOR16AWTolleranceTime.Text = "Tollerance Time (s)"
        '
        'lbl53ECOR16AWTolleranceTime
        '
        Me.lbl53ECOR16AWTolleranceTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl53ECOR16AWTolleranceTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl53ECOR16AWTolleranceTime.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lbl53ECOR16AWTolleranceTime.Location = New System.Drawing.Point(217, 24)
        Me.lbl53ECOR16AWTolleranceTime.Name = "lbl53ECOR16AWTolleranceTime"
        Me.lbl53ECOR16AWTolleranceTime.Size = New System.Drawing.Size(54, 24)
        Me.lbl53ECOR16AWTolleranceTime.TabIndex = 26
        Me.lbl53ECOR16AWTolleranceTime.Text = "0"
        Me.lbl53ECOR16AWTolleranceTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb53ECOR16AWTolleranceTime
        '
        Me.tb53ECOR16AWTolleranceTime.AutoSize = False
        Me.tb53ECOR16AWTolleranceTime.BackColor = System.Drawing.Color.Black
        Me.tb53ECOR16AWTolleranceTime.LargeChange = 1
        Me.tb53ECOR16AWTolleranceTime.Location = New System.Drawing.Point(1, 22)
        Me.tb53ECOR16AWTolleranceTime.Maximum = 255
        Me.tb53ECOR16AWTolleranceTime.Name = "tb53ECOR16AWTolleranceTime"
        Me.tb53ECOR16AWTolleranceTime.Size = New System.Drawing.Size(219, 29)
        Me.tb53ECOR16AWTolleranceTime.TabIndex = 25
        Me.tb53ECOR16AWTolleranceTime.TickFrequency = 15
        Me.tb53ECOR16AWTolleranceTime.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tb53ECOR16AWTolleranceTime.Value = 30
        '
        'grp53ECOR16AWSwitchOffPower
        '
        Me.grp53ECOR16AWSwitchOffPower.Controls.Add(Me.lbl53ECOR16AWSwitchOffPower)
        Me.grp53ECOR16AWSwitchOffPower.Controls.Add(Me.tb53ECOR16AWSwitchOffPower)
        Me.grp53ECOR16AWSwitchOffPower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp53ECOR16AWSwitchOffPower.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grp53ECOR16AWSwitchOffPower.Location = New System.Drawing.Point(7, 13)
        Me.grp53ECOR16AWSwitchOffPower.Name = "grp53ECOR16AWSwitchOffPower"
        Me.grp53ECOR16AWSwitchOffPower.Size = New System.Drawing.Size(274, 67)
        Me.grp53ECOR16AWSwitchOffPower.TabIndex = 29
        Me.grp53ECOR16AWSwitchOffPower.TabStop = False
        Me.grp53ECOR16AWSwitchOffPower.Text = "Switch Off power (W)"
        '
        'lbl53ECOR16AWSwitchOffPower
        '
        Me.lbl53ECOR16AWSwitchOffPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl53ECOR16AWSwitchOffPower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl53ECOR16AWSwitchOffPower.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lbl53ECOR16AWSwitchOffPower.Location = New System.Drawing.Point(217, 30)
        Me.lbl53ECOR16AWSwitchOffPower.Name = "lbl53ECOR16AWSwitchOffPower"
        Me.lbl53ECOR16AWSwitchOffPower.Size = New System.Drawing.Size(54, 24)
        Me.lbl53ECOR16AWSwitchOffPower.TabIndex = 14
        Me.lbl53ECOR16AWSwitchOffPower.Text = "0"
        Me.lbl53ECOR16AWSwitchOffPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb53ECOR16AWSwitchOffPower
        '
        Me.tb53ECOR16AWSwitchOffPower.AutoSize = False
        Me.tb53ECOR16AWSwitchOffPower.BackColor = System.Drawing.Color.Black
        Me.tb53ECOR16AWSwitchOffPower.LargeChange = 1
        Me.tb53ECOR16AWSwitchOffPower.Location = New System.Drawing.Point(2, 25)
        Me.tb53ECOR16AWSwitchOffPower.Maximum = 240
        Me.tb53ECOR16AWSwitchOffPower.Name = "tb53ECOR16AWSwitchOffPower"
        Me.tb53ECOR16AWSwitchOffPower.Size = New System.Drawing.Size(219, 29)
        Me.tb53ECOR16AWSwitchOffPower.TabIndex = 5
        Me.tb53ECOR16AWSwitchOffPower.TickFrequency = 25
        Me.tb53ECOR16AWSwitchOffPower.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tb53ECOR16AWSwitchOffPower.Value = 240
        '
        'grp44XABTSO
        '
        Me.grp44XABTSO.Controls.Add(Me.pbABTMHSOUmidity)
        Me.grp44XABTSO.Controls.Add(Me.pbABTMHSOThermo)
        Me.grp44XABTSO.Controls.Add(Me.pnlThermoParam1)
        Me.grp44XABTSO.Controls.Add(Me.pnlThermoParam2)
        Me.grp44XABTSO.Controls.Add(Me.Panel6)
        Me.grp44XABTSO.Controls.Add(Me.Panel5)
        Me.grp44XABTSO.Controls.Add(Me.Panel2)
        Me.grp44XABTSO.Controls.Add(Me.pnlABTMHSOparameters)
        Me.grp44XABTSO.Controls.Add(Me.Panel4)
        Me.grp44XABTSO.ForeColor = System.Drawing.Color.Red
        Me.grp44XABTSO.Location = New System.Drawing.Point(545, 3)
        Me.grp44XABTSO.Name = "grp44XABTSO"
        Me.grp44XABTSO.Size = New System.Drawing.Size(612, 255)
        Me.grp44XABTSO.TabIndex = 121
        Me.grp44XABTSO.TabStop = False
        Me.grp44XABTSO.Text = "44xABTM-SO"
        Me.grp44XABTSO.Visible = False
        '
        'pbABTMHSOUmidity
        '
        Me.pbABTMHSOUmidity.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbABTMHSOUmidity.Enabled = False
        Me.pbABTMHSOUmidity.Image = My.Resources.Resources.Umidity
        Me.pbABTMHSOUmidity.Location = New System.Drawing.Point(13, 53)
        Me.pbABTMHSOUmidity.Name = "pbABTMHSOUmidity"
        Me.pbABTMHSOUmidity.Size = New System.Drawing.Size(32, 32)
        Me.pbABTMHSOUmidity.TabIndex = 128
        Me.pbABTMHSOUmidity.TabStop = False
        Me.pbABTMHSOUmidity.Visible = False
        '
        'pbABTMHSOThermo
        '
        Me.pbABTMHSOThermo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbABTMHSOThermo.Enabled = False
        Me.pbABTMHSOThermo.Image = My.Resources.Resources.thermo
        Me.pbABTMHSOThermo.Location = New System.Drawing.Point(13, 16)
        Me.pbABTMHSOThermo.Name = "pbABTMHSOThermo"
        Me.pbABTMHSOThermo.Size = New System.Drawing.Size(32, 32)
        Me.pbABTMHSOThermo.TabIndex = 49
        Me.pbABTMHSOThermo.TabStop = False
        Me.pbABTMHSOThermo.Visible = False
        '
        'pnlThermoParam1
        '
        Me.pnlThermoParam1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlThermoParam1.Controls.Add(Me.lblRSplitInv44XABTMSO)
        Me.pnlThermoParam1.Controls.Add(Me.pbIRSplitInv44xABTMSO)
        Me.pnlThermoParam1.Controls.Add(Me.pbFinestraDaCablato44xABTMSO)
        Me.pnlThermoParam1.Controls.Add(Me.lblFinestraLocale44XABTMSO)
        Me.pnlThermoParam1.Controls.Add(Me.pbFinestraDaRemoto44xABTMSO)
        Me.pnlThermoParam1.Controls.Add(Me.lblFinestraRemota44XABTMSO)
        Me.pnlThermoParam1.Controls.Add(Me.pbStagione44xABTMSO)
        Me.pnlThermoParam1.Controls.Add(Me.pbIRSplitEst44xABTMSO)
        Me.pnlThermoParam1.Controls.Add(Me.lblRSplitEst44XABTMSO)
        Me.pnlThermoParam1.Controls.Add(Me.lblStagione44XABTMSO)
        Me.pnlThermoParam1.Location = New System.Drawing.Point(213, 134)
        Me.pnlThermoParam1.Name = "pnlThermoParam1"
        Me.pnlThermoParam1.Size = New System.Drawing.Size(394, 117)
        Me.pnlThermoParam1.TabIndex = 58
        '
        'lblRSplitInv44XABTMSO
        '
        Me.lblRSplitInv44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRSplitInv44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblRSplitInv44XABTMSO.Location = New System.Drawing.Point(238, 8)
        Me.lblRSplitInv44XABTMSO.Name = "lblRSplitInv44XABTMSO"
        Me.lblRSplitInv44XABTMSO.Size = New System.Drawing.Size(158, 18)
        Me.lblRSplitInv44XABTMSO.TabIndex = 43
        Me.lblRSplitInv44XABTMSO.Text = "Split inverno"
        Me.lblRSplitInv44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbIRSplitInv44xABTMSO
        '
        Me.pbIRSplitInv44xABTMSO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbIRSplitInv44xABTMSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbIRSplitInv44xABTMSO.Location = New System.Drawing.Point(204, 6)
        Me.pbIRSplitInv44xABTMSO.Name = "pbIRSplitInv44xABTMSO"
        Me.pbIRSplitInv44xABTMSO.Size = New System.Drawing.Size(32, 32)
        Me.pbIRSplitInv44xABTMSO.TabIndex = 42
        Me.pbIRSplitInv44xABTMSO.TabStop = False
        '
        'pbFinestraDaCablato44xABTMSO
        '
        Me.pbFinestraDaCablato44xABTMSO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbFinestraDaCablato44xABTMSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbFinestraDaCablato44xABTMSO.Location = New System.Drawing.Point(7, 41)
        Me.pbFinestraDaCablato44xABTMSO.Name = "pbFinestraDaCablato44xABTMSO"
        Me.pbFinestraDaCablato44xABTMSO.Size = New System.Drawing.Size(32, 32)
        Me.pbFinestraDaCablato44xABTMSO.TabIndex = 41
        Me.pbFinestraDaCablato44xABTMSO.TabStop = False
        '
        'lblFinestraLocale44XABTMSO
        '
        Me.lblFinestraLocale44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinestraLocale44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblFinestraLocale44XABTMSO.Location = New System.Drawing.Point(42, 48)
        Me.lblFinestraLocale44XABTMSO.Name = "lblFinestraLocale44XABTMSO"
        Me.lblFinestraLocale44XABTMSO.Size = New System.Drawing.Size(152, 18)
        Me.lblFinestraLocale44XABTMSO.TabIndex = 40
        Me.lblFinestraLocale44XABTMSO.Text = "Controllo da Locale"
        Me.lblFinestraLocale44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbFinestraDaRemoto44xABTMSO
        '
        Me.pbFinestraDaRemoto44xABTMSO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbFinestraDaRemoto44xABTMSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbFinestraDaRemoto44xABTMSO.Location = New System.Drawing.Point(7, 75)
        Me.pbFinestraDaRemoto44xABTMSO.Name = "pbFinestraDaRemoto44xABTMSO"
        Me.pbFinestraDaRemoto44xABTMSO.Size = New System.Drawing.Size(32, 32)
        Me.pbFinestraDaRemoto44xABTMSO.TabIndex = 39
        Me.pbFinestraDaRemoto44xABTMSO.TabStop = False
        '
        'lblFinestraRemota44XABTMSO
        '
        Me.lblFinestraRemota44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinestraRemota44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblFinestraRemota44XABTMSO.Location = New System.Drawing.Point(42, 82)
        Me.lblFinestraRemota44XABTMSO.Name = "lblFinestraRemota44XABTMSO"
        Me.lblFinestraRemota44XABTMSO.Size = New System.Drawing.Size(152, 18)
        Me.lblFinestraRemota44XABTMSO.TabIndex = 38
        Me.lblFinestraRemota44XABTMSO.Text = "Controllo da Remoto"
        Me.lblFinestraRemota44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbStagione44xABTMSO
        '
        Me.pbStagione44xABTMSO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbStagione44xABTMSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbStagione44xABTMSO.Location = New System.Drawing.Point(7, 6)
        Me.pbStagione44xABTMSO.Name = "pbStagione44xABTMSO"
        Me.pbStagione44xABTMSO.Size = New System.Drawing.Size(32, 32)
        Me.pbStagione44xABTMSO.TabIndex = 37
        Me.pbStagione44xABTMSO.TabStop = False
        '
        'pbIRSplitEst44xABTMSO
        '
        Me.pbIRSplitEst44xABTMSO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbIRSplitEst44xABTMSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbIRSplitEst44xABTMSO.Location = New System.Drawing.Point(205, 41)
        Me.pbIRSplitEst44xABTMSO.Name = "pbIRSplitEst44xABTMSO"
        Me.pbIRSplitEst44xABTMSO.Size = New System.Drawing.Size(32, 32)
        Me.pbIRSplitEst44xABTMSO.TabIndex = 36
        Me.pbIRSplitEst44xABTMSO.TabStop = False
        '
        'lblRSplitEst44XABTMSO
        '
        Me.lblRSplitEst44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRSplitEst44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblRSplitEst44XABTMSO.Location = New System.Drawing.Point(240, 43)
        Me.lblRSplitEst44XABTMSO.Name = "lblRSplitEst44XABTMSO"
        Me.lblRSplitEst44XABTMSO.Size = New System.Drawing.Size(158, 18)
        Me.lblRSplitEst44XABTMSO.TabIndex = 35
        Me.lblRSplitEst44XABTMSO.Text = "Split Estivo"
        Me.lblRSplitEst44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStagione44XABTMSO
        '
        Me.lblStagione44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStagione44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblStagione44XABTMSO.Location = New System.Drawing.Point(42, 13)
        Me.lblStagione44XABTMSO.Name = "lblStagione44XABTMSO"
        Me.lblStagione44XABTMSO.Size = New System.Drawing.Size(152, 18)
        Me.lblStagione44XABTMSO.TabIndex = 34
        Me.lblStagione44XABTMSO.Text = "Stagione"
        Me.lblStagione44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlThermoParam2
        '
        Me.pnlThermoParam2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlThermoParam2.Controls.Add(Me.cmbAbilSonde44xABTMSO)
        Me.pnlThermoParam2.Controls.Add(Me.lblAbilSonde44XABTMSO)
        Me.pnlThermoParam2.Controls.Add(Me.cmbTipoTermo44xABTMSO)
        Me.pnlThermoParam2.Controls.Add(Me.lblTipoTermo44XABTMSO)
        Me.pnlThermoParam2.Controls.Add(Me.cmbMaxVel44xABTMSO)
        Me.pnlThermoParam2.Controls.Add(Me.lblMaxVel44XABTMSO)
        Me.pnlThermoParam2.Location = New System.Drawing.Point(281, 15)
        Me.pnlThermoParam2.Name = "pnlThermoParam2"
        Me.pnlThermoParam2.Size = New System.Drawing.Size(327, 113)
        Me.pnlThermoParam2.TabIndex = 57
        '
        'cmbAbilSonde44xABTMSO
        '
        Me.cmbAbilSonde44xABTMSO.BackColor = System.Drawing.Color.Black
        Me.cmbAbilSonde44xABTMSO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAbilSonde44xABTMSO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbAbilSonde44xABTMSO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAbilSonde44xABTMSO.ForeColor = System.Drawing.Color.White
        Me.cmbAbilSonde44xABTMSO.FormattingEnabled = True
        Me.cmbAbilSonde44xABTMSO.Location = New System.Drawing.Point(156, 64)
        Me.cmbAbilSonde44xABTMSO.Name = "cmbAbilSonde44xABTMSO"
        Me.cmbAbilSonde44xABTMSO.Size = New System.Drawing.Size(165, 26)
        Me.cmbAbilSonde44xABTMSO.TabIndex = 46
        '
        'lblAbilSonde44XABTMSO
        '
        Me.lblAbilSonde44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbilSonde44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblAbilSonde44XABTMSO.Location = New System.Drawing.Point(24, 66)
        Me.lblAbilSonde44XABTMSO.Name = "lblAbilSonde44XABTMSO"
        Me.lblAbilSonde44XABTMSO.Size = New System.Drawing.Size(124, 18)
        Me.lblAbilSonde44XABTMSO.TabIndex = 45
        Me.lblAbilSonde44XABTMSO.Text = "Abillitazione Sonde"
        Me.lblAbilSonde44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbTipoTermo44xABTMSO
        '
        Me.cmbTipoTermo44xABTMSO.BackColor = System.Drawing.Color.Black
        Me.cmbTipoTermo44xABTMSO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoTermo44xABTMSO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbTipoTermo44xABTMSO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbTipoTermo44xABTMSO.ForeColor = System.Drawing.Color.White
        Me.cmbTipoTermo44xABTMSO.FormattingEnabled = True
        Me.cmbTipoTermo44xABTMSO.Location = New System.Drawing.Point(156, 35)
        Me.cmbTipoTermo44xABTMSO.Name = "cmbTipoTermo44xABTMSO"
        Me.cmbTipoTermo44xABTMSO.Size = New System.Drawing.Size(165, 26)
        Me.cmbTipoTermo44xABTMSO.TabIndex = 44
        '
        'lblTipoTermo44XABTMSO
        '
        Me.lblTipoTermo44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoTermo44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblTipoTermo44XABTMSO.Location = New System.Drawing.Point(29, 37)
        Me.lblTipoTermo44XABTMSO.Name = "lblTipoTermo44XABTMSO"
        Me.lblTipoTermo44XABTMSO.Size = New System.Drawing.Size(119, 18)
        Me.lblTipoTermo44XABTMSO.TabIndex = 43
        Me.lblTipoTermo44XABTMSO.Text = "Tipo Termostato"
        Me.lblTipoTermo44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbMaxVel44xABTMSO
        '
        Me.cmbMaxVel44xABTMSO.BackColor = System.Drawing.Color.Black
        Me.cmbMaxVel44xABTMSO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMaxVel44xABTMSO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMaxVel44xABTMSO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMaxVel44xABTMSO.ForeColor = System.Drawing.Color.White
        Me.cmbMaxVel44xABTMSO.FormattingEnabled = True
        Me.cmbMaxVel44xABTMSO.Location = New System.Drawing.Point(156, 8)
        Me.cmbMaxVel44xABTMSO.Name = "cmbMaxVel44xABTMSO"
        Me.cmbMaxVel44xABTMSO.Size = New System.Drawing.Size(165, 26)
        Me.cmbMaxVel44xABTMSO.TabIndex = 42
        '
        'lblMaxVel44XABTMSO
        '
        Me.lblMaxVel44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxVel44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblMaxVel44XABTMSO.Location = New System.Drawing.Point(31, 10)
        Me.lblMaxVel44XABTMSO.Name = "lblMaxVel44XABTMSO"
        Me.lblMaxVel44XABTMSO.Size = New System.Drawing.Size(117, 18)
        Me.lblMaxVel44XABTMSO.TabIndex = 41
        Me.lblMaxVel44XABTMSO.Text = "Massima Velocità"
        Me.lblMaxVel44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(280, 15)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(312, 236)
        Me.Panel6.TabIndex = 127
        Me.Panel6.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(214, 133)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(60, 118)
        Me.Panel5.TabIndex = 126
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblAbilOnOffInverno44XABTMSO)
        Me.Panel2.Controls.Add(Me.pbAbilOnOffInverno44xABTMSO)
        Me.Panel2.Controls.Add(Me.pbOnOffEstate44xABTMSO)
        Me.Panel2.Controls.Add(Me.lblAbilOnOffEstate44XABTMSO)
        Me.Panel2.Location = New System.Drawing.Point(9, 134)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 117)
        Me.Panel2.TabIndex = 124
        '
        'lblAbilOnOffInverno44XABTMSO
        '
        Me.lblAbilOnOffInverno44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbilOnOffInverno44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblAbilOnOffInverno44XABTMSO.Location = New System.Drawing.Point(43, 12)
        Me.lblAbilOnOffInverno44XABTMSO.Name = "lblAbilOnOffInverno44XABTMSO"
        Me.lblAbilOnOffInverno44XABTMSO.Size = New System.Drawing.Size(131, 18)
        Me.lblAbilOnOffInverno44XABTMSO.TabIndex = 46
        Me.lblAbilOnOffInverno44XABTMSO.Text = "ON/OFF Inverno"
        Me.lblAbilOnOffInverno44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbAbilOnOffInverno44xABTMSO
        '
        Me.pbAbilOnOffInverno44xABTMSO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbAbilOnOffInverno44xABTMSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbAbilOnOffInverno44xABTMSO.Location = New System.Drawing.Point(6, 6)
        Me.pbAbilOnOffInverno44xABTMSO.Name = "pbAbilOnOffInverno44xABTMSO"
        Me.pbAbilOnOffInverno44xABTMSO.Size = New System.Drawing.Size(32, 32)
        Me.pbAbilOnOffInverno44xABTMSO.TabIndex = 45
        Me.pbAbilOnOffInverno44xABTMSO.TabStop = False
        '
        'pbOnOffEstate44xABTMSO
        '
        Me.pbOnOffEstate44xABTMSO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbOnOffEstate44xABTMSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbOnOffEstate44xABTMSO.Location = New System.Drawing.Point(6, 45)
        Me.pbOnOffEstate44xABTMSO.Name = "pbOnOffEstate44xABTMSO"
        Me.pbOnOffEstate44xABTMSO.Size = New System.Drawing.Size(32, 32)
        Me.pbOnOffEstate44xABTMSO.TabIndex = 44
        Me.pbOnOffEstate44xABTMSO.TabStop = False
        '
        'lblAbilOnOffEstate44XABTMSO
        '
        Me.lblAbilOnOffEstate44XABTMSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbilOnOffEstate44XABTMSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblAbilOnOffEstate44XABTMSO.Location = New System.Drawing.Point(43, 52)
        Me.lblAbilOnOffEstate44XABTMSO.Name = "lblAbilOnOffEstate44XABTMSO"
        Me.lblAbilOnOffEstate44XABTMSO.Size = New System.Drawing.Size(152, 18)
        Me.lblAbilOnOffEstate44XABTMSO.TabIndex = 43
        Me.lblAbilOnOffEstate44XABTMSO.Text = "ON/OFF Estate"
        Me.lblAbilOnOffEstate44XABTMSO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlABTMHSOparameters
        '
        Me.pnlABTMHSOparameters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlABTMHSOparameters.Controls.Add(Me.lblIsteresi44XABTHSO)
        Me.pnlABTMHSOparameters.Controls.Add(Me.Label1)
        Me.pnlABTMHSOparameters.Controls.Add(Me.numOnOffIsteresi44XABTHSO)
        Me.pnlABTMHSOparameters.Controls.Add(Me.Label19)
        Me.pnlABTMHSOparameters.Controls.Add(Me.lblOnOffValvola44XABTHSO)
        Me.pnlABTMHSOparameters.Controls.Add(Me.numOnOffPValvola44XABTHSO)
        Me.pnlABTMHSOparameters.Controls.Add(Me.Label33)
        Me.pnlABTMHSOparameters.Controls.Add(Me.lblOnOffPompa44XABTHSO)
        Me.pnlABTMHSOparameters.Controls.Add(Me.numOnOffPompa44XABTHSO)
        Me.pnlABTMHSOparameters.Controls.Add(Me.Label35)
        Me.pnlABTMHSOparameters.Controls.Add(Me.lblOnOffDeum44XABTHSO)
        Me.pnlABTMHSOparameters.Controls.Add(Me.numOnOffDeum44XABTHSO)
        Me.pnlABTMHSOparameters.Location = New System.Drawing.Point(50, 17)
        Me.pnlABTMHSOparameters.Name = "pnlABTMHSOparameters"
        Me.pnlABTMHSOparameters.Size = New System.Drawing.Size(224, 111)
        Me.pnlABTMHSOparameters.TabIndex = 43
        Me.pnlABTMHSOparameters.Visible = False
        '
        'lblIsteresi44XABTHSO
        '
        Me.lblIsteresi44XABTHSO.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIsteresi44XABTHSO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblIsteresi44XABTHSO.Location = New System.Drawing.Point(2, 85)
        Me.lblIsteresi44XABTHSO.Name = "lblIsteresi44XABTHSO"
        Me.lblIsteresi44XABTHSO.Size = New System.Drawing.Size(125, 18)
        Me.lblIsteresi44XABTHSO.TabIndex = 67
        Me.lblIsteresi44XABTHSO.Text = "Isteresi"
        Me.lblIsteresi44XABTHSO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(189, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 22)
        Me.Label1.TabIndex = 68
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numOnOffIsteresi44XABTHSO
        '
        Me.numOnOffIsteresi44XABTHSO.BackColor = System.Drawing.Color.Black
        Me.numOnOffIsteresi44XABTHSO.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numOnOffIsteresi44XABTHSO.ForeColor = System.Drawing.Color.Silver
        Me.numOnOffIsteresi44XABTHSO.Location = New System.Drawing.Point(129, 82)
        Me.numOnOffIsteresi44XABTHSO.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        End Sub

End Class
