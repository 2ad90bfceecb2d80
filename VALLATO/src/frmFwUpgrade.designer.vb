<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFwUpgrade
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFwUpgrade))
        Me.lblFwUpgradeInfo = New System.Windows.Forms.Label()
        Me.btnFwUploadUpgradeAbort = New System.Windows.Forms.Button()
        Me.lblrecCounterFwUpgrade = New System.Windows.Forms.Label()
        Me.lblsendCounterFwUpgrade = New System.Windows.Forms.Label()
        Me.lblFwUpgradeStatus = New System.Windows.Forms.Label()
        Me.lblFwUpgradeProgress = New System.Windows.Forms.Label()
        Me.prgFwUpgrade = New System.Windows.Forms.ProgressBar()
        Me.btnFwUpgrade = New System.Windows.Forms.Button()
        Me.btnIChooseFwUpgradeFile = New System.Windows.Forms.Button()
        Me.btnFwUplgradeDevProgExit = New System.Windows.Forms.Button()
        Me.txbFwUplgradeName = New System.Windows.Forms.Label()
        Me.txbFwUpgradeFileName = New System.Windows.Forms.Label()
        Me.lblTxCrcErrorCounterFwUpgrade = New System.Windows.Forms.Label()
        Me.lblRxMissingErrorCounterFwUpgrade = New System.Windows.Forms.Label()
        Me.lblFwTime = New System.Windows.Forms.Label()
        Me.ckbCRCErrorGen = New System.Windows.Forms.CheckBox()
        Me.txbFwUpgradeResult = New System.Windows.Forms.Label()
        Me.btnGetPartionIndex = New System.Windows.Forms.Button()
        Me.btnQuestionMark = New System.Windows.Forms.Button()
        Me.labelUpgradeProtocol = New System.Windows.Forms.Label()
        Me.btnChangePartion = New System.Windows.Forms.Button()
        Me.lblCRCs = New System.Windows.Forms.Label()
        Me.lblUnsafeMode = New System.Windows.Forms.Label()
        Me.chkFirmwareUpgradeUnsafeModeAbil = New System.Windows.Forms.CheckBox()
        Me.lblHWRev = New System.Windows.Forms.Label()
        Me.cboHWRev = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'lblFwUpgradeInfo
        '
        Me.lblFwUpgradeInfo.AutoSize = True
        Me.lblFwUpgradeInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFwUpgradeInfo.ForeColor = System.Drawing.Color.Red
        Me.lblFwUpgradeInfo.Location = New System.Drawing.Point(0, 63)
        Me.lblFwUpgradeInfo.Name = "lblFwUpgradeInfo"
        Me.lblFwUpgradeInfo.Size = New System.Drawing.Size(65, 15)
        Me.lblFwUpgradeInfo.TabIndex = 63
        Me.lblFwUpgradeInfo.Text = "lblFwInfo"
        Me.lblFwUpgradeInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFwUpgradeInfo.Visible = False
        '
        'btnFwUploadUpgradeAbort
        '
        Me.btnFwUploadUpgradeAbort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFwUploadUpgradeAbort.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnFwUploadUpgradeAbort.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFwUploadUpgradeAbort.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnFwUploadUpgradeAbort.Location = New System.Drawing.Point(588, 380)
        Me.btnFwUploadUpgradeAbort.Name = "btnFwUploadUpgradeAbort"
        Me.btnFwUploadUpgradeAbort.Size = New System.Drawing.Size(153, 25)
        Me.btnFwUploadUpgradeAbort.TabIndex = 62
        Me.btnFwUploadUpgradeAbort.Text = "Interrompi"
        Me.btnFwUploadUpgradeAbort.UseVisualStyleBackColor = False
        Me.btnFwUploadUpgradeAbort.Visible = False
        '
        'lblrecCounterFwUpgrade
        '
        Me.lblrecCounterFwUpgrade.AutoSize = True
        Me.lblrecCounterFwUpgrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrecCounterFwUpgrade.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblrecCounterFwUpgrade.Location = New System.Drawing.Point(14, 361)
        Me.lblrecCounterFwUpgrade.Name = "lblrecCounterFwUpgrade"
        Me.lblrecCounterFwUpgrade.Size = New System.Drawing.Size(82, 13)
        Me.lblrecCounterFwUpgrade.TabIndex = 61
        Me.lblrecCounterFwUpgrade.Text = "lblrecCounter"
        Me.lblrecCounterFwUpgrade.Visible = False
        '
        'lblsendCounterFwUpgrade
        '
        Me.lblsendCounterFwUpgrade.AutoSize = True
        Me.lblsendCounterFwUpgrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsendCounterFwUpgrade.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblsendCounterFwUpgrade.Location = New System.Drawing.Point(14, 338)
        Me.lblsendCounterFwUpgrade.Name = "lblsendCounterFwUpgrade"
        Me.lblsendCounterFwUpgrade.Size = New System.Drawing.Size(91, 13)
        Me.lblsendCounterFwUpgrade.TabIndex = 60
        Me.lblsendCounterFwUpgrade.Text = "lblsendCounter"
        Me.lblsendCounterFwUpgrade.Visible = False
        '
        'lblFwUpgradeStatus
        '
        Me.lblFwUpgradeStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFwUpgradeStatus.AutoSize = True
        Me.lblFwUpgradeStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFwUpgradeStatus.ForeColor = System.Drawing.Color.White
        Me.lblFwUpgradeStatus.Location = New System.Drawing.Point(409, 361)
        Me.lblFwUpgradeStatus.Name = "lblFwUpgradeStatus"
        Me.lblFwUpgradeStatus.Size = New System.Drawing.Size(72, 13)
        Me.lblFwUpgradeStatus.TabIndex = 59
        Me.lblFwUpgradeStatus.Text = "lblFwResult"
        Me.lblFwUpgradeStatus.Visible = False
        '
        'lblFwUpgradeProgress
        '
        Me.lblFwUpgradeProgress.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblFwUpgradeProgress.AutoSize = True
        Me.lblFwUpgradeProgress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFwUpgradeProgress.Location = New System.Drawing.Point(373, 281)
        Me.lblFwUpgradeProgress.Name = "lblFwUpgradeProgress"
        Me.lblFwUpgradeProgress.Size = New System.Drawing.Size(45, 13)
        Me.lblFwUpgradeProgress.TabIndex = 58
        Me.lblFwUpgradeProgress.Text = "Label1"
        Me.lblFwUpgradeProgress.Visible = False
        '
        'prgFwUpgrade
        '
        Me.prgFwUpgrade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prgFwUpgrade.BackColor = System.Drawing.Color.Beige
        Me.prgFwUpgrade.ForeColor = System.Drawing.Color.Lime
        Me.prgFwUpgrade.Location = New System.Drawing.Point(2, 300)
        Me.prgFwUpgrade.Name = "prgFwUpgrade"
        Me.prgFwUpgrade.Size = New System.Drawing.Size(792, 23)
        Me.prgFwUpgrade.TabIndex = 57
        Me.prgFwUpgrade.Visible = False
        '
        'btnFwUpgrade
        '
        Me.btnFwUpgrade.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFwUpgrade.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnFwUpgrade.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFwUpgrade.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.btnFwUpgrade.Location = New System.Drawing.Point(249, 226)
        Me.btnFwUpgrade.Name = "btnFwUpgrade"
        Me.btnFwUpgrade.Size = New System.Drawing.Size(302, 37)
        Me.btnFwUpgrade.TabIndex = 56
        Me.btnFwUpgrade.Text = "Upgrade"
        Me.btnFwUpgrade.UseVisualStyleBackColor = False
        Me.btnFwUpgrade.Visible = False
        '
        'btnIChooseFwUpgradeFile
        '
        Me.btnIChooseFwUpgradeFile.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnIChooseFwUpgradeFile.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnIChooseFwUpgradeFile.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnIChooseFwUpgradeFile.ForeColor = System.Drawing.Color.White
        Me.btnIChooseFwUpgradeFile.Location = New System.Drawing.Point(249, 183)
        Me.btnIChooseFwUpgradeFile.Name = "btnIChooseFwUpgradeFile"
        Me.btnIChooseFwUpgradeFile.Size = New System.Drawing.Size(302, 37)
        Me.btnIChooseFwUpgradeFile.TabIndex = 55
        Me.btnIChooseFwUpgradeFile.Text = "File Select"
        Me.btnIChooseFwUpgradeFile.UseVisualStyleBackColor = False
        '
        'btnFwUplgradeDevProgExit
        '
        Me.btnFwUplgradeDevProgExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFwUplgradeDevProgExit.BackColor = System.Drawing.Color.Black
        Me.btnFwUplgradeDevProgExit.BackgroundImage = CType(resources.GetObject("btnFwUplgradeDevProgExit.BackgroundImage"), System.Drawing.Image)
        Me.btnFwUplgradeDevProgExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnFwUplgradeDevProgExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnFwUplgradeDevProgExit.FlatAppearance.BorderSize = 0
        Me.btnFwUplgradeDevProgExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFwUplgradeDevProgExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFwUplgradeDevProgExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFwUplgradeDevProgExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFwUplgradeDevProgExit.Location = New System.Drawing.Point(746, 364)
        Me.btnFwUplgradeDevProgExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFwUplgradeDevProgExit.Name = "btnFwUplgradeDevProgExit"
        Me.btnFwUplgradeDevProgExit.Size = New System.Drawing.Size(48, 48)
        Me.btnFwUplgradeDevProgExit.TabIndex = 54
        Me.btnFwUplgradeDevProgExit.UseVisualStyleBackColor = False
        '
        'txbFwUplgradeName
        '
        Me.txbFwUplgradeName.AutoSize = True
        Me.txbFwUplgradeName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txbFwUplgradeName.ForeColor = System.Drawing.Color.DarkOrange
        Me.txbFwUplgradeName.Location = New System.Drawing.Point(0, 0)
        Me.txbFwUplgradeName.Name = "txbFwUplgradeName"
        Me.txbFwUplgradeName.Size = New System.Drawing.Size(88, 15)
        Me.txbFwUplgradeName.TabIndex = 53
        Me.txbFwUplgradeName.Text = "txbDevName"
        Me.txbFwUplgradeName.Visible = False
        '
        'txbFwUpgradeFileName
        '
        Me.txbFwUpgradeFileName.AutoSize = True
        Me.txbFwUpgradeFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txbFwUpgradeFileName.ForeColor = System.Drawing.Color.White
        Me.txbFwUpgradeFileName.Location = New System.Drawing.Point(-1, 21)
        Me.txbFwUpgradeFileName.Name = "txbFwUpgradeFileName"
        Me.txbFwUpgradeFileName.Size = New System.Drawing.Size(19, 15)
        Me.txbFwUpgradeFileName.TabIndex = 64
        Me.txbFwUpgradeFileName.Text = "..."
        '
        'lblTxCrcErrorCounterFwUpgrade
        '
        Me.lblTxCrcErrorCounterFwUpgrade.AutoSize = True
        Me.lblTxCrcErrorCounterFwUpgrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxCrcErrorCounterFwUpgrade.ForeColor = System.Drawing.Color.Red
        Me.lblTxCrcErrorCounterFwUpgrade.Location = New System.Drawing.Point(170, 338)
        Me.lblTxCrcErrorCounterFwUpgrade.Name = "lblTxCrcErrorCounterFwUpgrade"
        Me.lblTxCrcErrorCounterFwUpgrade.Size = New System.Drawing.Size(100, 13)
        Me.lblTxCrcErrorCounterFwUpgrade.TabIndex = 65
        Me.lblTxCrcErrorCounterFwUpgrade.Text = "TX CRC ERROR"
        Me.lblTxCrcErrorCounterFwUpgrade.Visible = False
        '
        'lblRxMissingErrorCounterFwUpgrade
        '
        Me.lblRxMissingErrorCounterFwUpgrade.AutoSize = True
        Me.lblRxMissingErrorCounterFwUpgrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRxMissingErrorCounterFwUpgrade.ForeColor = System.Drawing.Color.Yellow
        Me.lblRxMissingErrorCounterFwUpgrade.Location = New System.Drawing.Point(170, 361)
        Me.lblRxMissingErrorCounterFwUpgrade.Name = "lblRxMissingErrorCounterFwUpgrade"
        Me.lblRxMissingErrorCounterFwUpgrade.Size = New System.Drawing.Size(128, 13)
        Me.lblRxMissingErrorCounterFwUpgrade.TabIndex = 67
        Me.lblRxMissingErrorCounterFwUpgrade.Text = "RX MISSING ERROR"
        Me.lblRxMissingErrorCounterFwUpgrade.Visible = False
        '
        'lblFwTime
        '
        Me.lblFwTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFwTime.AutoSize = True
        Me.lblFwTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFwTime.ForeColor = System.Drawing.Color.White
        Me.lblFwTime.Location = New System.Drawing.Point(409, 338)
        Me.lblFwTime.Name = "lblFwTime"
        Me.lblFwTime.Size = New System.Drawing.Size(63, 13)
        Me.lblFwTime.TabIndex = 68
        Me.lblFwTime.Text = "lblFwTime"
        Me.lblFwTime.Visible = False
        '
        'ckbCRCErrorGen
        '
        Me.ckbCRCErrorGen.AutoSize = True
        Me.ckbCRCErrorGen.Location = New System.Drawing.Point(512, 329)
        Me.ckbCRCErrorGen.Name = "ckbCRCErrorGen"
        Me.ckbCRCErrorGen.Size = New System.Drawing.Size(74, 17)
        Me.ckbCRCErrorGen.TabIndex = 66
        Me.ckbCRCErrorGen.Text = " Error Gen"
        Me.ckbCRCErrorGen.UseVisualStyleBackColor = True
        Me.ckbCRCErrorGen.Visible = False
        '
        'txbFwUpgradeResult
        '
        Me.txbFwUpgradeResult.AutoSize = True
        Me.txbFwUpgradeResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txbFwUpgradeResult.ForeColor = System.Drawing.Color.White
        Me.txbFwUpgradeResult.Location = New System.Drawing.Point(0, 48)
        Me.txbFwUpgradeResult.Name = "txbFwUpgradeResult"
        Me.txbFwUpgradeResult.Size = New System.Drawing.Size(19, 15)
        Me.txbFwUpgradeResult.TabIndex = 69
        Me.txbFwUpgradeResult.Text = "..."
        '
        'btnGetPartionIndex
        '
        Me.btnGetPartionIndex.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnGetPartionIndex.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnGetPartionIndex.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnGetPartionIndex.ForeColor = System.Drawing.Color.Gold
        Me.btnGetPartionIndex.Location = New System.Drawing.Point(249, 140)
        Me.btnGetPartionIndex.Name = "btnGetPartionIndex"
        Me.btnGetPartionIndex.Size = New System.Drawing.Size(302, 37)
        Me.btnGetPartionIndex.TabIndex = 70
        Me.btnGetPartionIndex.Text = "Get current partition Index"
        Me.btnGetPartionIndex.UseVisualStyleBackColor = False
        '
        'btnQuestionMark
        '
        Me.btnQuestionMark.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQuestionMark.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnQuestionMark.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuestionMark.ForeColor = System.Drawing.Color.White
        Me.btnQuestionMark.Location = New System.Drawing.Point(697, 338)
        Me.btnQuestionMark.Name = "btnQuestionMark"
        Me.btnQuestionMark.Size = New System.Drawing.Size(44, 42)
        Me.btnQuestionMark.TabIndex = 71
        Me.btnQuestionMark.Text = "?"
        Me.btnQuestionMark.UseVisualStyleBackColor = False
        Me.btnQuestionMark.Visible = False
        '
        'labelUpgradeProtocol
        '
        Me.labelUpgradeProtocol.ForeColor = System.Drawing.Color.Yellow
        Me.labelUpgradeProtocol.Location = New System.Drawing.Point(608, 9)
        Me.labelUpgradeProtocol.Name = "labelUpgradeProtocol"
        Me.labelUpgradeProtocol.Size = New System.Drawing.Size(164, 25)
        Me.labelUpgradeProtocol.TabIndex = 72
        Me.labelUpgradeProtocol.Text = "Upgrade Protocol: V2"
        '
        'btnChangePartion
        '
        Me.btnChangePartion.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnChangePartion.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnChangePartion.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnChangePartion.Location = New System.Drawing.Point(249, 101)
        Me.btnChangePartion.Name = "btnChangePartion"
        Me.btnChangePartion.Size = New System.Drawing.Size(302, 37)
        Me.btnChangePartion.TabIndex = 73
        Me.btnChangePartion.Text = "Change partition"
        Me.btnChangePartion.UseVisualStyleBackColor = False
        Me.btnChangePartion.Visible = False
        '
        'lblCRCs
        '
        Me.lblCRCs.AutoSize = True
        Me.lblCRCs.ForeColor = System.Drawing.Color.Cyan
        Me.lblCRCs.Location = New System.Drawing.Point(604, 34)
        Me.lblCRCs.Name = "lblCRCs"
        Me.lblCRCs.Size = New System.Drawing.Size(168, 13)
        Me.lblCRCs.TabIndex = 74
        Me.lblCRCs.Text = "CRC1:FFFFFFFF CRC2:FFFFFFFF"
        Me.lblCRCs.Visible = False
        '
        'lblUnsafeMode
        '
        Me.lblUnsafeMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnsafeMode.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.lblUnsafeMode.Location = New System.Drawing.Point(329, 73)
        Me.lblUnsafeMode.Name = "lblUnsafeMode"
        Me.lblUnsafeMode.Size = New System.Drawing.Size(164, 25)
        Me.lblUnsafeMode.TabIndex = 75
        Me.lblUnsafeMode.Text = "WARNING: UNSAFE MODE !"
        Me.lblUnsafeMode.Visible = False
        '
        'chkFirmwareUpgradeUnsafeModeAbil
        '
        Me.chkFirmwareUpgradeUnsafeModeAbil.AutoSize = True
        Me.chkFirmwareUpgradeUnsafeModeAbil.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.chkFirmwareUpgradeUnsafeModeAbil.Location = New System.Drawing.Point(611, 101)
        Me.chkFirmwareUpgradeUnsafeModeAbil.Name = "chkFirmwareUpgradeUnsafeModeAbil"
        Me.chkFirmwareUpgradeUnsafeModeAbil.Size = New System.Drawing.Size(110, 17)
        Me.chkFirmwareUpgradeUnsafeModeAbil.TabIndex = 76
        Me.chkFirmwareUpgradeUnsafeModeAbil.Text = "Unsafe Mode Abil"
        Me.chkFirmwareUpgradeUnsafeModeAbil.UseVisualStyleBackColor = True
        Me.chkFirmwareUpgradeUnsafeModeAbil.Visible = False
        '
        'lblHWRev
        '
        Me.lblHWRev.AutoSize = True
        Me.lblHWRev.ForeColor = System.Drawing.Color.White
        Me.lblHWRev.Location = New System.Drawing.Point(611, 140)
        Me.lblHWRev.Name = "lblHWRev"
        Me.lblHWRev.Size = New System.Drawing.Size(52, 13)
        Me.lblHWRev.TabIndex = 77
        Me.lblHWRev.Text = "HW Rev:"
        Me.lblHWRev.Visible = False
        '
        'cboHWRev
        '
        Me.cboHWRev.FormattingEnabled = True
        Me.cboHWRev.Location = New System.Drawing.Point(670, 136)
        Me.cboHWRev.Name = "cboHWRev"
        Me.cboHWRev.Size = New System.Drawing.Size(40, 21)
        Me.cboHWRev.TabIndex = 78
        Me.cboHWRev.Visible = False
        '
        'frmFwUpgrade
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(794, 411)
        Me.ControlBox = False
        Me.Controls.Add(Me.cboHWRev)
        Me.Controls.Add(Me.lblHWRev)
        Me.Controls.Add(Me.chkFirmwareUpgradeUnsafeModeAbil)
        Me.Controls.Add(Me.lblUnsafeMode)
        Me.Controls.Add(Me.lblCRCs)
        Me.Controls.Add(Me.btnChangePartion)
        Me.Controls.Add(Me.labelUpgradeProtocol)
        Me.Controls.Add(Me.btnQuestionMark)
        Me.Controls.Add(Me.btnGetPartionIndex)
        Me.Controls.Add(Me.txbFwUpgradeResult)
        Me.Controls.Add(Me.lblFwTime)
        Me.Controls.Add(Me.lblRxMissingErrorCounterFwUpgrade)
        Me.Controls.Add(Me.ckbCRCErrorGen)
        Me.Controls.Add(Me.lblTxCrcErrorCounterFwUpgrade)
        Me.Controls.Add(Me.txbFwUpgradeFileName)
        Me.Controls.Add(Me.lblFwUpgradeInfo)
        Me.Controls.Add(Me.btnFwUploadUpgradeAbort)
        Me.Controls.Add(Me.lblrecCounterFwUpgrade)
        Me.Controls.Add(Me.lblsendCounterFwUpgrade)
        Me.Controls.Add(Me.lblFwUpgradeStatus)
        Me.Controls.Add(Me.lblFwUpgradeProgress)
        Me.Controls.Add(Me.prgFwUpgrade)
        Me.Controls.Add(Me.btnFwUpgrade)
        Me.Controls.Add(Me.btnIChooseFwUpgradeFile)
        Me.Controls.Add(Me.btnFwUplgradeDevProgExit)
        Me.Controls.Add(Me.txbFwUplgradeName)
        Me.Location = New System.Drawing.Point(185, 165)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(810, 450)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(810, 450)
        Me.Name = "frmFwUpgrade"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FW Upload"
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFwUpgradeInfo As System.Windows.Forms.Label
    Friend WithEvents btnFwUploadUpgradeAbort As System.Windows.Forms.Button
    Friend WithEvents lblrecCounterFwUpgrade As System.Windows.Forms.Label
    Friend WithEvents lblsendCounterFwUpgrade As System.Windows.Forms.Label
    Friend WithEvents lblFwUpgradeStatus As System.Windows.Forms.Label
    Friend WithEvents lblFwUpgradeProgress As System.Windows.Forms.Label
    Friend WithEvents prgFwUpgrade As System.Windows.Forms.ProgressBar
    Friend WithEvents btnFwUpgrade As System.Windows.Forms.Button
    Friend WithEvents btnIChooseFwUpgradeFile As System.Windows.Forms.Button
    Friend WithEvents btnFwUplgradeDevProgExit As System.Windows.Forms.Button
    Friend WithEvents txbFwUplgradeName As System.Windows.Forms.Label
    Friend WithEvents txbFwUpgradeFileName As System.Windows.Forms.Label
    Friend WithEvents lblTxCrcErrorCounterFwUpgrade As System.Windows.Forms.Label
    Friend WithEvents lblRxMissingErrorCounterFwUpgrade As System.Windows.Forms.Label
    Friend WithEvents lblFwTime As System.Windows.Forms.Label
    Friend WithEvents ckbCRCErrorGen As System.Windows.Forms.CheckBox
    Friend WithEvents txbFwUpgradeResult As System.Windows.Forms.Label
    Friend WithEvents btnGetPartionIndex As System.Windows.Forms.Button
    Friend WithEvents btnQuestionMark As System.Windows.Forms.Button
    Friend WithEvents labelUpgradeProtocol As System.Windows.Forms.Label
    Friend WithEvents btnChangePartion As System.Windows.Forms.Button
    Friend WithEvents lblCRCs As System.Windows.Forms.Label
    Friend WithEvents lblUnsafeMode As System.Windows.Forms.Label
    Friend WithEvents chkFirmwareUpgradeUnsafeModeAbil As System.Windows.Forms.CheckBox
    Friend WithEvents lblHWRev As System.Windows.Forms.Label
    Friend WithEvents cboHWRev As System.Windows.Forms.ComboBox
End Class
