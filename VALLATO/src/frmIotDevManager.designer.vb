<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIotDevManager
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIotDevManager))
        Me.btnIotPgClose = New System.Windows.Forms.Button()
        Me.btnGetIotList = New System.Windows.Forms.Button()
        Me.dgvtIotDevList = New System.Windows.Forms.DataGridView()
        Me.pnlIotDevProg = New System.Windows.Forms.Panel()
        Me.lblFwInfo = New System.Windows.Forms.Label()
        Me.btnFwUpgradeAbort = New System.Windows.Forms.Button()
        Me.lblrecCounter = New System.Windows.Forms.Label()
        Me.lblsendCounter = New System.Windows.Forms.Label()
        Me.lblFwStatus = New System.Windows.Forms.Label()
        Me.lblFwProgress = New System.Windows.Forms.Label()
        Me.txbFwFileName = New System.Windows.Forms.Label()
        Me.prgIotFwUpgrade = New System.Windows.Forms.ProgressBar()
        Me.btnIotFwUpgrade = New System.Windows.Forms.Button()
        Me.btnIotChooseFwFile = New System.Windows.Forms.Button()
        Me.btnIotDevProgExit = New System.Windows.Forms.Button()
        Me.txbDevIotName = New System.Windows.Forms.Label()
        Me.btnFwUpgrade = New System.Windows.Forms.Button()
        Me.btnRNSearch = New System.Windows.Forms.Button()
        Me.lblRicercaInCorso = New System.Windows.Forms.Label()
        CType(Me.dgvtIotDevList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlIotDevProg.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnIotPgClose
        '
        Me.btnIotPgClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIotPgClose.BackColor = System.Drawing.Color.Black
        Me.btnIotPgClose.BackgroundImage = CType(resources.GetObject("btnIotPgClose.BackgroundImage"), System.Drawing.Image)
        Me.btnIotPgClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnIotPgClose.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnIotPgClose.FlatAppearance.BorderSize = 0
        Me.btnIotPgClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnIotPgClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnIotPgClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIotPgClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnIotPgClose.Location = New System.Drawing.Point(713, 262)
        Me.btnIotPgClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnIotPgClose.Name = "btnIotPgClose"
        Me.btnIotPgClose.Size = New System.Drawing.Size(48, 48)
        Me.btnIotPgClose.TabIndex = 28
        Me.btnIotPgClose.UseVisualStyleBackColor = False
        '
        'btnGetIotList
        '
        Me.btnGetIotList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGetIotList.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnGetIotList.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnGetIotList.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnGetIotList.Location = New System.Drawing.Point(12, 268)
        Me.btnGetIotList.Name = "btnGetIotList"
        Me.btnGetIotList.Size = New System.Drawing.Size(211, 36)
        Me.btnGetIotList.TabIndex = 39
        Me.btnGetIotList.Text = "Start"
        Me.btnGetIotList.UseVisualStyleBackColor = False
        '
        'dgvtIotDevList
        '
        Me.dgvtIotDevList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvtIotDevList.BackgroundColor = System.Drawing.Color.Black
        Me.dgvtIotDevList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvtIotDevList.Location = New System.Drawing.Point(8, 9)
        Me.dgvtIotDevList.Name = "dgvtIotDevList"
        Me.dgvtIotDevList.ReadOnly = True
        Me.dgvtIotDevList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvtIotDevList.Size = New System.Drawing.Size(750, 231)
        Me.dgvtIotDevList.TabIndex = 40
        '
        'pnlIotDevProg
        '
        Me.pnlIotDevProg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlIotDevProg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlIotDevProg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlIotDevProg.Controls.Add(Me.lblFwInfo)
        Me.pnlIotDevProg.Controls.Add(Me.btnFwUpgradeAbort)
        Me.pnlIotDevProg.Controls.Add(Me.lblrecCounter)
        Me.pnlIotDevProg.Controls.Add(Me.lblsendCounter)
        Me.pnlIotDevProg.Controls.Add(Me.lblFwStatus)
        Me.pnlIotDevProg.Controls.Add(Me.lblFwProgress)
        Me.pnlIotDevProg.Controls.Add(Me.txbFwFileName)
        Me.pnlIotDevProg.Controls.Add(Me.prgIotFwUpgrade)
        Me.pnlIotDevProg.Controls.Add(Me.btnIotFwUpgrade)
        Me.pnlIotDevProg.Controls.Add(Me.btnIotChooseFwFile)
        Me.pnlIotDevProg.Controls.Add(Me.btnIotDevProgExit)
        Me.pnlIotDevProg.Controls.Add(Me.txbDevIotName)
        Me.pnlIotDevProg.Location = New System.Drawing.Point(-3, 1)
        Me.pnlIotDevProg.Name = "pnlIotDevProg"
        Me.pnlIotDevProg.Size = New System.Drawing.Size(766, 310)
        Me.pnlIotDevProg.TabIndex = 41
        Me.pnlIotDevProg.Tag = ""
        Me.pnlIotDevProg.Visible = False
        '
        'lblFwInfo
        '
        Me.lblFwInfo.AutoSize = True
        Me.lblFwInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFwInfo.ForeColor = System.Drawing.Color.Red
        Me.lblFwInfo.Location = New System.Drawing.Point(1, 45)
        Me.lblFwInfo.Name = "lblFwInfo"
        Me.lblFwInfo.Size = New System.Drawing.Size(65, 15)
        Me.lblFwInfo.TabIndex = 52
        Me.lblFwInfo.Text = "lblFwInfo"
        Me.lblFwInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnFwUpgradeAbort
        '
        Me.btnFwUpgradeAbort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFwUpgradeAbort.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnFwUpgradeAbort.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFwUpgradeAbort.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnFwUpgradeAbort.Location = New System.Drawing.Point(468, 259)
        Me.btnFwUpgradeAbort.Name = "btnFwUpgradeAbort"
        Me.btnFwUpgradeAbort.Size = New System.Drawing.Size(153, 25)
        Me.btnFwUpgradeAbort.TabIndex = 51
        Me.btnFwUpgradeAbort.Text = "Interrompi"
        Me.btnFwUpgradeAbort.UseVisualStyleBackColor = False
        Me.btnFwUpgradeAbort.Visible = False
        '
        'lblrecCounter
        '
        Me.lblrecCounter.AutoSize = True
        Me.lblrecCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrecCounter.ForeColor = System.Drawing.Color.Lime
        Me.lblrecCounter.Location = New System.Drawing.Point(15, 291)
        Me.lblrecCounter.Name = "lblrecCounter"
        Me.lblrecCounter.Size = New System.Drawing.Size(82, 13)
        Me.lblrecCounter.TabIndex = 50
        Me.lblrecCounter.Text = "lblrecCounter"
        Me.lblrecCounter.Visible = False
        '
        'lblsendCounter
        '
        Me.lblsendCounter.AutoSize = True
        Me.lblsendCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsendCounter.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblsendCounter.Location = New System.Drawing.Point(15, 268)
        Me.lblsendCounter.Name = "lblsendCounter"
        Me.lblsendCounter.Size = New System.Drawing.Size(91, 13)
        Me.lblsendCounter.TabIndex = 49
        Me.lblsendCounter.Text = "lblsendCounter"
        Me.lblsendCounter.Visible = False
        '
        'lblFwStatus
        '
        Me.lblFwStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFwStatus.AutoSize = True
        Me.lblFwStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFwStatus.ForeColor = System.Drawing.Color.White
        Me.lblFwStatus.Location = New System.Drawing.Point(467, 291)
        Me.lblFwStatus.Name = "lblFwStatus"
        Me.lblFwStatus.Size = New System.Drawing.Size(72, 13)
        Me.lblFwStatus.TabIndex = 48
        Me.lblFwStatus.Text = "lblFwResult"
        Me.lblFwStatus.Visible = False
        '
        'lblFwProgress
        '
        Me.lblFwProgress.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblFwProgress.AutoSize = True
        Me.lblFwProgress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFwProgress.Location = New System.Drawing.Point(359, 211)
        Me.lblFwProgress.Name = "lblFwProgress"
        Me.lblFwProgress.Size = New System.Drawing.Size(45, 13)
        Me.lblFwProgress.TabIndex = 47
        Me.lblFwProgress.Text = "Label1"
        Me.lblFwProgress.Visible = False
        '
        'txbFwFileName
        '
        Me.txbFwFileName.AutoSize = True
        Me.txbFwFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txbFwFileName.ForeColor = System.Drawing.Color.DarkOrange
        Me.txbFwFileName.Location = New System.Drawing.Point(0, 26)
        Me.txbFwFileName.Name = "txbFwFileName"
        Me.txbFwFileName.Size = New System.Drawing.Size(0, 15)
        Me.txbFwFileName.TabIndex = 46
        '
        'prgIotFwUpgrade
        '
        Me.prgIotFwUpgrade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prgIotFwUpgrade.BackColor = System.Drawing.Color.Beige
        Me.prgIotFwUpgrade.ForeColor = System.Drawing.Color.Lime
        Me.prgIotFwUpgrade.Location = New System.Drawing.Point(3, 230)
        Me.prgIotFwUpgrade.Name = "prgIotFwUpgrade"
        Me.prgIotFwUpgrade.Size = New System.Drawing.Size(762, 23)
        Me.prgIotFwUpgrade.TabIndex = 45
        Me.prgIotFwUpgrade.Visible = False
        '
        'btnIotFwUpgrade
        '
        Me.btnIotFwUpgrade.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnIotFwUpgrade.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnIotFwUpgrade.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnIotFwUpgrade.ForeColor = System.Drawing.Color.Lime
        Me.btnIotFwUpgrade.Location = New System.Drawing.Point(230, 125)
        Me.btnIotFwUpgrade.Name = "btnIotFwUpgrade"
        Me.btnIotFwUpgrade.Size = New System.Drawing.Size(302, 37)
        Me.btnIotFwUpgrade.TabIndex = 44
        Me.btnIotFwUpgrade.Text = "Upgrade"
        Me.btnIotFwUpgrade.UseVisualStyleBackColor = False
        Me.btnIotFwUpgrade.Visible = False
        '
        'btnIotChooseFwFile
        '
        Me.btnIotChooseFwFile.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnIotChooseFwFile.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnIotChooseFwFile.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnIotChooseFwFile.ForeColor = System.Drawing.Color.White
        Me.btnIotChooseFwFile.Location = New System.Drawing.Point(230, 83)
        Me.btnIotChooseFwFile.Name = "btnIotChooseFwFile"
        Me.btnIotChooseFwFile.Size = New System.Drawing.Size(302, 37)
        Me.btnIotChooseFwFile.TabIndex = 42
        Me.btnIotChooseFwFile.Text = "File Select"
        Me.btnIotChooseFwFile.UseVisualStyleBackColor = False
        '
        'btnIotDevProgExit
        '
        Me.btnIotDevProgExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIotDevProgExit.BackColor = System.Drawing.Color.Black
        Me.btnIotDevProgExit.BackgroundImage = CType(resources.GetObject("btnIotDevProgExit.BackgroundImage"), System.Drawing.Image)
        Me.btnIotDevProgExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnIotDevProgExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnIotDevProgExit.FlatAppearance.BorderSize = 0
        Me.btnIotDevProgExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnIotDevProgExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnIotDevProgExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIotDevProgExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnIotDevProgExit.Location = New System.Drawing.Point(717, 265)
        Me.btnIotDevProgExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnIotDevProgExit.Name = "btnIotDevProgExit"
        Me.btnIotDevProgExit.Size = New System.Drawing.Size(48, 48)
        Me.btnIotDevProgExit.TabIndex = 29
        Me.btnIotDevProgExit.UseVisualStyleBackColor = False
        '
        'txbDevIotName
        '
        Me.txbDevIotName.AutoSize = True
        Me.txbDevIotName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txbDevIotName.ForeColor = System.Drawing.Color.DarkOrange
        Me.txbDevIotName.Location = New System.Drawing.Point(1, 0)
        Me.txbDevIotName.Name = "txbDevIotName"
        Me.txbDevIotName.Size = New System.Drawing.Size(104, 15)
        Me.txbDevIotName.TabIndex = 0
        Me.txbDevIotName.Text = "txbDevIotName"
        '
        'btnFwUpgrade
        '
        Me.btnFwUpgrade.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFwUpgrade.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnFwUpgrade.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnFwUpgrade.ForeColor = System.Drawing.Color.Gold
        Me.btnFwUpgrade.Location = New System.Drawing.Point(468, 268)
        Me.btnFwUpgrade.Name = "btnFwUpgrade"
        Me.btnFwUpgrade.Size = New System.Drawing.Size(211, 36)
        Me.btnFwUpgrade.TabIndex = 42
        Me.btnFwUpgrade.Text = "Fw Upgrade"
        Me.btnFwUpgrade.UseVisualStyleBackColor = False
        '
        'btnRNSearch
        '
        Me.btnRNSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRNSearch.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnRNSearch.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnRNSearch.ForeColor = System.Drawing.Color.White
        Me.btnRNSearch.Location = New System.Drawing.Point(240, 268)
        Me.btnRNSearch.Name = "btnRNSearch"
        Me.btnRNSearch.Size = New System.Drawing.Size(211, 36)
        Me.btnRNSearch.TabIndex = 43
        Me.btnRNSearch.Text = "Cerca tutti i Root Node"
        Me.btnRNSearch.UseVisualStyleBackColor = False
        '
        'lblRicercaInCorso
        '
        Me.lblRicercaInCorso.AutoSize = True
        Me.lblRicercaInCorso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRicercaInCorso.ForeColor = System.Drawing.Color.White
        Me.lblRicercaInCorso.Location = New System.Drawing.Point(16, 247)
        Me.lblRicercaInCorso.Name = "lblRicercaInCorso"
        Me.lblRicercaInCorso.Size = New System.Drawing.Size(137, 16)
        Me.lblRicercaInCorso.TabIndex = 50
        Me.lblRicercaInCorso.Text = "Ricerca in corso ..."
        Me.lblRicercaInCorso.Visible = False
        '
        'frmIotDevManager
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(764, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlIotDevProg)
        Me.Controls.Add(Me.dgvtIotDevList)
        Me.Controls.Add(Me.btnGetIotList)
        Me.Controls.Add(Me.btnIotPgClose)
        Me.Controls.Add(Me.btnFwUpgrade)
        Me.Controls.Add(Me.btnRNSearch)
        Me.Controls.Add(Me.lblRicercaInCorso)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Location = New System.Drawing.Point(200, 165)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIotDevManager"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Iot Devices Manager"
        CType(Me.dgvtIotDevList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlIotDevProg.ResumeLayout(False)
        Me.pnlIotDevProg.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnIotPgClose As System.Windows.Forms.Button
    Friend WithEvents btnGetIotList As System.Windows.Forms.Button
    Friend WithEvents dgvtIotDevList As System.Windows.Forms.DataGridView
    Friend WithEvents pnlIotDevProg As System.Windows.Forms.Panel
    Friend WithEvents txbDevIotName As System.Windows.Forms.Label
    Friend WithEvents btnIotDevProgExit As System.Windows.Forms.Button
    Friend WithEvents btnIotChooseFwFile As System.Windows.Forms.Button
    Friend WithEvents btnIotFwUpgrade As System.Windows.Forms.Button
    Friend WithEvents prgIotFwUpgrade As System.Windows.Forms.ProgressBar
    Friend WithEvents txbFwFileName As System.Windows.Forms.Label
    Friend WithEvents lblFwProgress As System.Windows.Forms.Label
    Friend WithEvents lblFwStatus As System.Windows.Forms.Label
    Friend WithEvents lblrecCounter As System.Windows.Forms.Label
    Friend WithEvents lblsendCounter As System.Windows.Forms.Label
    Friend WithEvents btnFwUpgradeAbort As System.Windows.Forms.Button
    Friend WithEvents btnFwUpgrade As System.Windows.Forms.Button
    Friend WithEvents lblFwInfo As System.Windows.Forms.Label
    Friend WithEvents btnRNSearch As System.Windows.Forms.Button
    Friend WithEvents lblRicercaInCorso As System.Windows.Forms.Label
End Class
