<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAveTools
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAveTools))
        Me.bttAveToolsCreateUpgradeFile = New System.Windows.Forms.Button()
        Me.bttAveToolsFwUpgradePartition1 = New System.Windows.Forms.Button()
        Me.bttAveToolsFwUpgradePartition2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txbAveToolsFwType = New System.Windows.Forms.TextBox()
        Me.txbAveToolsFwVersionMinor = New System.Windows.Forms.TextBox()
        Me.txbAveToolsFwVersionMajor = New System.Windows.Forms.TextBox()
        Me.txbAveToolsUABC = New System.Windows.Forms.TextBox()
        Me.lblAveToolsUABC = New System.Windows.Forms.Label()
        Me.lblAveToolsFwType = New System.Windows.Forms.Label()
        Me.lblAveToolsFwVersion = New System.Windows.Forms.Label()
        Me.bttAveToolsExit = New System.Windows.Forms.Button()
        Me.lblAveToolsFwCreationResult = New System.Windows.Forms.Label()
        Me.bttAveToolsFwUpgradeDestinationPath = New System.Windows.Forms.Button()
        Me.lblAveToolsFwFile1Path = New System.Windows.Forms.Label()
        Me.lblAveToolsFwFile2Path = New System.Windows.Forms.Label()
        Me.lblAveToolsFwFileDestPath = New System.Windows.Forms.Label()
        Me.lblAveToolsHwVersion = New System.Windows.Forms.Label()
        Me.upDownAveToolsHwVersion = New System.Windows.Forms.NumericUpDown()
        CType(Me.upDownAveToolsHwVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bttAveToolsCreateUpgradeFile
        '
        Me.bttAveToolsCreateUpgradeFile.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.bttAveToolsCreateUpgradeFile.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.bttAveToolsCreateUpgradeFile.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bttAveToolsCreateUpgradeFile.ForeColor = System.Drawing.Color.White
        Me.bttAveToolsCreateUpgradeFile.Location = New System.Drawing.Point(15, 285)
        Me.bttAveToolsCreateUpgradeFile.Name = "bttAveToolsCreateUpgradeFile"
        Me.bttAveToolsCreateUpgradeFile.Size = New System.Drawing.Size(189, 37)
        Me.bttAveToolsCreateUpgradeFile.TabIndex = 68
        Me.bttAveToolsCreateUpgradeFile.Text = "Create Upgrade File"
        Me.bttAveToolsCreateUpgradeFile.UseVisualStyleBackColor = False
        '
        'bttAveToolsFwUpgradePartition1
        '
        Me.bttAveToolsFwUpgradePartition1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.bttAveToolsFwUpgradePartition1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.bttAveToolsFwUpgradePartition1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bttAveToolsFwUpgradePartition1.ForeColor = System.Drawing.Color.White
        Me.bttAveToolsFwUpgradePartition1.Location = New System.Drawing.Point(15, 114)
        Me.bttAveToolsFwUpgradePartition1.Name = "bttAveToolsFwUpgradePartition1"
        Me.bttAveToolsFwUpgradePartition1.Size = New System.Drawing.Size(189, 37)
        Me.bttAveToolsFwUpgradePartition1.TabIndex = 56
        Me.bttAveToolsFwUpgradePartition1.Text = "Select file 1"
        Me.bttAveToolsFwUpgradePartition1.UseVisualStyleBackColor = False
        '
        'bttAveToolsFwUpgradePartition2
        '
        Me.bttAveToolsFwUpgradePartition2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.bttAveToolsFwUpgradePartition2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.bttAveToolsFwUpgradePartition2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bttAveToolsFwUpgradePartition2.ForeColor = System.Drawing.Color.White
        Me.bttAveToolsFwUpgradePartition2.Location = New System.Drawing.Point(15, 171)
        Me.bttAveToolsFwUpgradePartition2.Name = "bttAveToolsFwUpgradePartition2"
        Me.bttAveToolsFwUpgradePartition2.Size = New System.Drawing.Size(189, 37)
        Me.bttAveToolsFwUpgradePartition2.TabIndex = 57
        Me.bttAveToolsFwUpgradePartition2.Text = "Select file 2"
        Me.bttAveToolsFwUpgradePartition2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(153, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 16)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txbAveToolsFwType
        '
        Me.txbAveToolsFwType.Enabled = False
        Me.txbAveToolsFwType.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txbAveToolsFwType.Location = New System.Drawing.Point(114, 82)
        Me.txbAveToolsFwType.MaxLength = 1
        Me.txbAveToolsFwType.Name = "txbAveToolsFwType"
        Me.txbAveToolsFwType.Size = New System.Drawing.Size(39, 23)
        Me.txbAveToolsFwType.TabIndex = 67
        Me.txbAveToolsFwType.Text = "2"
        Me.txbAveToolsFwType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbAveToolsFwVersionMinor
        '
        Me.txbAveToolsFwVersionMinor.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txbAveToolsFwVersionMinor.Location = New System.Drawing.Point(165, 48)
        Me.txbAveToolsFwVersionMinor.MaxLength = 2
        Me.txbAveToolsFwVersionMinor.Name = "txbAveToolsFwVersionMinor"
        Me.txbAveToolsFwVersionMinor.Size = New System.Drawing.Size(39, 23)
        Me.txbAveToolsFwVersionMinor.TabIndex = 65
        Me.txbAveToolsFwVersionMinor.Text = "00"
        Me.txbAveToolsFwVersionMinor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbAveToolsFwVersionMajor
        '
        Me.txbAveToolsFwVersionMajor.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txbAveToolsFwVersionMajor.Location = New System.Drawing.Point(114, 48)
        Me.txbAveToolsFwVersionMajor.MaxLength = 2
        Me.txbAveToolsFwVersionMajor.Name = "txbAveToolsFwVersionMajor"
        Me.txbAveToolsFwVersionMajor.Size = New System.Drawing.Size(39, 23)
        Me.txbAveToolsFwVersionMajor.TabIndex = 63
        Me.txbAveToolsFwVersionMajor.Text = "00"
        Me.txbAveToolsFwVersionMajor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txbAveToolsUABC
        '
        Me.txbAveToolsUABC.AcceptsReturn = True
        Me.txbAveToolsUABC.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txbAveToolsUABC.Location = New System.Drawing.Point(114, 10)
        Me.txbAveToolsUABC.MaxLength = 4
        Me.txbAveToolsUABC.Name = "txbAveToolsUABC"
        Me.txbAveToolsUABC.Size = New System.Drawing.Size(39, 23)
        Me.txbAveToolsUABC.TabIndex = 58
        Me.txbAveToolsUABC.Text = "0000"
        Me.txbAveToolsUABC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAveToolsUABC
        '
        Me.lblAveToolsUABC.AutoSize = True
        Me.lblAveToolsUABC.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAveToolsUABC.ForeColor = System.Drawing.Color.Blue
        Me.lblAveToolsUABC.Location = New System.Drawing.Point(12, 13)
        Me.lblAveToolsUABC.Name = "lblAveToolsUABC"
        Me.lblAveToolsUABC.Size = New System.Drawing.Size(47, 16)
        Me.lblAveToolsUABC.TabIndex = 60
        Me.lblAveToolsUABC.Text = "UABC"
        Me.lblAveToolsUABC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAveToolsFwType
        '
        Me.lblAveToolsFwType.AutoSize = True
        Me.lblAveToolsFwType.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAveToolsFwType.ForeColor = System.Drawing.Color.Blue
        Me.lblAveToolsFwType.Location = New System.Drawing.Point(12, 85)
        Me.lblAveToolsFwType.Name = "lblAveToolsFwType"
        Me.lblAveToolsFwType.Size = New System.Drawing.Size(44, 16)
        Me.lblAveToolsFwType.TabIndex = 61
        Me.lblAveToolsFwType.Text = "TYPE"
        Me.lblAveToolsFwType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAveToolsFwVersion
        '
        Me.lblAveToolsFwVersion.AutoSize = True
        Me.lblAveToolsFwVersion.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAveToolsFwVersion.ForeColor = System.Drawing.Color.Blue
        Me.lblAveToolsFwVersion.Location = New System.Drawing.Point(12, 51)
        Me.lblAveToolsFwVersion.Name = "lblAveToolsFwVersion"
        Me.lblAveToolsFwVersion.Size = New System.Drawing.Size(96, 16)
        Me.lblAveToolsFwVersion.TabIndex = 64
        Me.lblAveToolsFwVersion.Text = "FW VERSION"
        Me.lblAveToolsFwVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bttAveToolsExit
        '
        Me.bttAveToolsExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bttAveToolsExit.BackColor = System.Drawing.Color.Black
        Me.bttAveToolsExit.BackgroundImage = CType(resources.GetObject("bttAveToolsExit.BackgroundImage"), System.Drawing.Image)
        Me.bttAveToolsExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.bttAveToolsExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.bttAveToolsExit.FlatAppearance.BorderSize = 0
        Me.bttAveToolsExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bttAveToolsExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bttAveToolsExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bttAveToolsExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bttAveToolsExit.Location = New System.Drawing.Point(836, 298)
        Me.bttAveToolsExit.Margin = New System.Windows.Forms.Padding(4)
        Me.bttAveToolsExit.Name = "bttAveToolsExit"
        Me.bttAveToolsExit.Size = New System.Drawing.Size(48, 48)
        Me.bttAveToolsExit.TabIndex = 69
        Me.bttAveToolsExit.UseVisualStyleBackColor = False
        '
        'lblAveToolsFwCreationResult
        '
        Me.lblAveToolsFwCreationResult.AutoSize = True
        Me.lblAveToolsFwCreationResult.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAveToolsFwCreationResult.ForeColor = System.Drawing.Color.Blue
        Me.lblAveToolsFwCreationResult.Location = New System.Drawing.Point(24, 326)
        Me.lblAveToolsFwCreationResult.Name = "lblAveToolsFwCreationResult"
        Me.lblAveToolsFwCreationResult.Size = New System.Drawing.Size(0, 16)
        Me.lblAveToolsFwCreationResult.TabIndex = 72
        Me.lblAveToolsFwCreationResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bttAveToolsFwUpgradeDestinationPath
        '
        Me.bttAveToolsFwUpgradeDestinationPath.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.bttAveToolsFwUpgradeDestinationPath.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.bttAveToolsFwUpgradeDestinationPath.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.bttAveToolsFwUpgradeDestinationPath.ForeColor = System.Drawing.Color.White
        Me.bttAveToolsFwUpgradeDestinationPath.Location = New System.Drawing.Point(15, 228)
        Me.bttAveToolsFwUpgradeDestinationPath.Name = "bttAveToolsFwUpgradeDestinationPath"
        Me.bttAveToolsFwUpgradeDestinationPath.Size = New System.Drawing.Size(189, 37)
        Me.bttAveToolsFwUpgradeDestinationPath.TabIndex = 73
        Me.bttAveToolsFwUpgradeDestinationPath.Text = "Destination path"
        Me.bttAveToolsFwUpgradeDestinationPath.UseVisualStyleBackColor = False
        '
        'lblAveToolsFwFile1Path
        '
        Me.lblAveToolsFwFile1Path.AutoSize = True
        Me.lblAveToolsFwFile1Path.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAveToolsFwFile1Path.ForeColor = System.Drawing.Color.Blue
        Me.lblAveToolsFwFile1Path.Location = New System.Drawing.Point(24, 154)
        Me.lblAveToolsFwFile1Path.Name = "lblAveToolsFwFile1Path"
        Me.lblAveToolsFwFile1Path.Size = New System.Drawing.Size(0, 16)
        Me.lblAveToolsFwFile1Path.TabIndex = 74
        Me.lblAveToolsFwFile1Path.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAveToolsFwFile2Path
        '
        Me.lblAveToolsFwFile2Path.AutoSize = True
        Me.lblAveToolsFwFile2Path.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAveToolsFwFile2Path.ForeColor = System.Drawing.Color.Blue
        Me.lblAveToolsFwFile2Path.Location = New System.Drawing.Point(24, 209)
        Me.lblAveToolsFwFile2Path.Name = "lblAveToolsFwFile2Path"
        Me.lblAveToolsFwFile2Path.Size = New System.Drawing.Size(0, 16)
        Me.lblAveToolsFwFile2Path.TabIndex = 75
        Me.lblAveToolsFwFile2Path.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAveToolsFwFileDestPath
        '
        Me.lblAveToolsFwFileDestPath.AutoSize = True
        Me.lblAveToolsFwFileDestPath.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAveToolsFwFileDestPath.ForeColor = System.Drawing.Color.Blue
        Me.lblAveToolsFwFileDestPath.Location = New System.Drawing.Point(24, 268)
        Me.lblAveToolsFwFileDestPath.Name = "lblAveToolsFwFileDestPath"
        Me.lblAveToolsFwFileDestPath.Size = New System.Drawing.Size(0, 16)
        Me.lblAveToolsFwFileDestPath.TabIndex = 76
        Me.lblAveToolsFwFileDestPath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAveToolsHwVersion
        '
        Me.lblAveToolsHwVersion.AutoSize = True
        Me.lblAveToolsHwVersion.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblAveToolsHwVersion.ForeColor = System.Drawing.Color.Red
        Me.lblAveToolsHwVersion.Location = New System.Drawing.Point(229, 51)
        Me.lblAveToolsHwVersion.Name = "lblAveToolsHwVersion"
        Me.lblAveToolsHwVersion.Size = New System.Drawing.Size(97, 16)
        Me.lblAveToolsHwVersion.TabIndex = 78
        Me.lblAveToolsHwVersion.Text = "HW VERSION"
        Me.lblAveToolsHwVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'upDownAveToolsHwVersion
        '
        Me.upDownAveToolsHwVersion.BackColor = System.Drawing.Color.White
        Me.upDownAveToolsHwVersion.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.upDownAveToolsHwVersion.ForeColor = System.Drawing.Color.Black
        Me.upDownAveToolsHwVersion.Hexadecimal = True
        Me.upDownAveToolsHwVersion.Location = New System.Drawing.Point(331, 46)
        Me.upDownAveToolsHwVersion.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.upDownAveToolsHwVersion.Name = "upDownAveToolsHwVersion"
        Me.upDownAveToolsHwVersion.Size = New System.Drawing.Size(39, 26)
        Me.upDownAveToolsHwVersion.TabIndex = 79
        '
        'frmAveTools
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(897, 349)
        Me.ControlBox = False
        Me.Controls.Add(Me.upDownAveToolsHwVersion)
        Me.Controls.Add(Me.lblAveToolsHwVersion)
        Me.Controls.Add(Me.lblAveToolsFwFileDestPath)
        Me.Controls.Add(Me.lblAveToolsFwFile2Path)
        Me.Controls.Add(Me.lblAveToolsFwFile1Path)
        Me.Controls.Add(Me.bttAveToolsFwUpgradeDestinationPath)
        Me.Controls.Add(Me.lblAveToolsFwCreationResult)
        Me.Controls.Add(Me.bttAveToolsExit)
        Me.Controls.Add(Me.lblAveToolsFwVersion)
        Me.Controls.Add(Me.lblAveToolsFwType)
        Me.Controls.Add(Me.lblAveToolsUABC)
        Me.Controls.Add(Me.txbAveToolsUABC)
        Me.Controls.Add(Me.txbAveToolsFwVersionMajor)
        Me.Controls.Add(Me.txbAveToolsFwVersionMinor)
        Me.Controls.Add(Me.txbAveToolsFwType)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bttAveToolsFwUpgradePartition2)
        Me.Controls.Add(Me.bttAveToolsFwUpgradePartition1)
        Me.Controls.Add(Me.bttAveToolsCreateUpgradeFile)
        Me.Name = "frmAveTools"
        Me.Text = "Ave Tools"
        CType(Me.upDownAveToolsHwVersion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bttAveToolsCreateUpgradeFile As System.Windows.Forms.Button
    Friend WithEvents bttAveToolsFwUpgradePartition1 As System.Windows.Forms.Button
    Friend WithEvents bttAveToolsFwUpgradePartition2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txbAveToolsFwType As System.Windows.Forms.TextBox
    Friend WithEvents txbAveToolsFwVersionMinor As System.Windows.Forms.TextBox
    Friend WithEvents txbAveToolsFwVersionMajor As System.Windows.Forms.TextBox
    Friend WithEvents txbAveToolsUABC As System.Windows.Forms.TextBox
    Friend WithEvents lblAveToolsUABC As System.Windows.Forms.Label
    Friend WithEvents lblAveToolsFwType As System.Windows.Forms.Label
    Friend WithEvents lblAveToolsFwVersion As System.Windows.Forms.Label
    Friend WithEvents bttAveToolsExit As System.Windows.Forms.Button
    Friend WithEvents lblAveToolsFwCreationResult As System.Windows.Forms.Label
    Friend WithEvents bttAveToolsFwUpgradeDestinationPath As System.Windows.Forms.Button
    Friend WithEvents lblAveToolsFwFile1Path As System.Windows.Forms.Label
    Friend WithEvents lblAveToolsFwFile2Path As System.Windows.Forms.Label
    Friend WithEvents lblAveToolsFwFileDestPath As System.Windows.Forms.Label
    Friend WithEvents lblAveToolsHwVersion As System.Windows.Forms.Label
    Friend WithEvents upDownAveToolsHwVersion As System.Windows.Forms.NumericUpDown
End Class
