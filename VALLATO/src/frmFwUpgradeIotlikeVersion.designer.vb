<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFwUpgradeIotlikeVersion
    Inherits System.Windows.Forms.Form

    'Form sovrascrive il metodo Dispose per pulire l'elenco dei componenti.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFwUpgradeIotlikeVersion))
        Me.btnFwUplgradeIotLikeVersionDevProgExit = New System.Windows.Forms.Button()
        Me.lblIotLikeVersionPhase2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TermoLCDAvebusImage = New System.Windows.Forms.PictureBox()
        Me.lblIotLikeVersionPhase1 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase3 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase1Line1 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase1Line2 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase1Line3 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase1Line6 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase1Line5 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase1Line4 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase1Line9 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase1Line8 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase1Line7 = New System.Windows.Forms.Label()
        Me.lblIotLikeVersionPhase1Line10 = New System.Windows.Forms.Label()
        Me.btnIotLikeVersionPageContinue = New System.Windows.Forms.Button()
        Me.lblIotLikeVersionTxt = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TermoLCDAvebusImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnFwUplgradeIotLikeVersionDevProgExit
        '
        Me.btnFwUplgradeIotLikeVersionDevProgExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFwUplgradeIotLikeVersionDevProgExit.BackColor = System.Drawing.Color.Black
        Me.btnFwUplgradeIotLikeVersionDevProgExit.BackgroundImage = CType(resources.GetObject("btnFwUplgradeIotLikeVersionDevProgExit.BackgroundImage"), System.Drawing.Image)
        Me.btnFwUplgradeIotLikeVersionDevProgExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnFwUplgradeIotLikeVersionDevProgExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnFwUplgradeIotLikeVersionDevProgExit.FlatAppearance.BorderSize = 0
        Me.btnFwUplgradeIotLikeVersionDevProgExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFwUplgradeIotLikeVersionDevProgExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFwUplgradeIotLikeVersionDevProgExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFwUplgradeIotLikeVersionDevProgExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFwUplgradeIotLikeVersionDevProgExit.Location = New System.Drawing.Point(856, 457)
        Me.btnFwUplgradeIotLikeVersionDevProgExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFwUplgradeIotLikeVersionDevProgExit.Name = "btnFwUplgradeIotLikeVersionDevProgExit"
        Me.btnFwUplgradeIotLikeVersionDevProgExit.Size = New System.Drawing.Size(48, 48)
        Me.btnFwUplgradeIotLikeVersionDevProgExit.TabIndex = 55
        Me.btnFwUplgradeIotLikeVersionDevProgExit.UseVisualStyleBackColor = False
        '
        'lblIotLikeVersionPhase2
        '
        Me.lblIotLikeVersionPhase2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase2.AutoSize = True
        Me.lblIotLikeVersionPhase2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblIotLikeVersionPhase2.ForeColor = System.Drawing.Color.White
        Me.lblIotLikeVersionPhase2.Location = New System.Drawing.Point(405, 9)
        Me.lblIotLikeVersionPhase2.Name = "lblIotLikeVersionPhase2"
        Me.lblIotLikeVersionPhase2.Size = New System.Drawing.Size(94, 26)
        Me.lblIotLikeVersionPhase2.TabIndex = 75
        Me.lblIotLikeVersionPhase2.Text = "FASE 2"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.fw_upg_avebus_fase3
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(613, 178)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(280, 188)
        Me.PictureBox2.TabIndex = 73
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.fw_upg_avebus_fase21
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(312, 178)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(280, 188)
        Me.PictureBox1.TabIndex = 72
        Me.PictureBox1.TabStop = False
        '
        'TermoLCDAvebusImage
        '
        Me.TermoLCDAvebusImage.BackgroundImage = My.Resources.Resources.fw_upg_avebus_fase1
        Me.TermoLCDAvebusImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TermoLCDAvebusImage.Location = New System.Drawing.Point(11, 178)
        Me.TermoLCDAvebusImage.Name = "TermoLCDAvebusImage"
        Me.TermoLCDAvebusImage.Size = New System.Drawing.Size(280, 188)
        Me.TermoLCDAvebusImage.TabIndex = 57
        Me.TermoLCDAvebusImage.TabStop = False
        '
        'lblIotLikeVersionPhase1
        '
        Me.lblIotLikeVersionPhase1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1.AutoSize = True
        Me.lblIotLikeVersionPhase1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1.ForeColor = System.Drawing.Color.White
        Me.lblIotLikeVersionPhase1.Location = New System.Drawing.Point(106, 9)
        Me.lblIotLikeVersionPhase1.Name = "lblIotLikeVersionPhase1"
        Me.lblIotLikeVersionPhase1.Size = New System.Drawing.Size(91, 25)
        Me.lblIotLikeVersionPhase1.TabIndex = 77
        Me.lblIotLikeVersionPhase1.Text = "FASE 1"
        '
        'lblIotLikeVersionPhase3
        '
        Me.lblIotLikeVersionPhase3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase3.AutoSize = True
        Me.lblIotLikeVersionPhase3.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblIotLikeVersionPhase3.ForeColor = System.Drawing.Color.AliceBlue
        Me.lblIotLikeVersionPhase3.Location = New System.Drawing.Point(706, 9)
        Me.lblIotLikeVersionPhase3.Name = "lblIotLikeVersionPhase3"
        Me.lblIotLikeVersionPhase3.Size = New System.Drawing.Size(94, 26)
        Me.lblIotLikeVersionPhase3.TabIndex = 78
        Me.lblIotLikeVersionPhase3.Text = "FASE 3"
        '
        'lblIotLikeVersionPhase1Line1
        '
        Me.lblIotLikeVersionPhase1Line1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1Line1.AutoSize = True
        Me.lblIotLikeVersionPhase1Line1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1Line1.ForeColor = System.Drawing.Color.White
        Me.lblIotLikeVersionPhase1Line1.Location = New System.Drawing.Point(19, 55)
        Me.lblIotLikeVersionPhase1Line1.Name = "lblIotLikeVersionPhase1Line1"
        Me.lblIotLikeVersionPhase1Line1.Size = New System.Drawing.Size(265, 20)
        Me.lblIotLikeVersionPhase1Line1.TabIndex = 80
        Me.lblIotLikeVersionPhase1Line1.Text = "Mettere il dispositivo in modalità"
        '
        'lblIotLikeVersionPhase1Line2
        '
        Me.lblIotLikeVersionPhase1Line2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1Line2.AutoSize = True
        Me.lblIotLikeVersionPhase1Line2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1Line2.ForeColor = System.Drawing.Color.White
        Me.lblIotLikeVersionPhase1Line2.Location = New System.Drawing.Point(71, 77)
        Me.lblIotLikeVersionPhase1Line2.Name = "lblIotLikeVersionPhase1Line2"
        Me.lblIotLikeVersionPhase1Line2.Size = New System.Drawing.Size(161, 20)
        Me.lblIotLikeVersionPhase1Line2.TabIndex = 81
        Me.lblIotLikeVersionPhase1Line2.Text = "di programmazione"
        '
        'lblIotLikeVersionPhase1Line3
        '
        Me.lblIotLikeVersionPhase1Line3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1Line3.AutoSize = True
        Me.lblIotLikeVersionPhase1Line3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1Line3.ForeColor = System.Drawing.Color.White
        Me.lblIotLikeVersionPhase1Line3.Location = New System.Drawing.Point(57, 100)
        Me.lblIotLikeVersionPhase1Line3.Name = "lblIotLikeVersionPhase1Line3"
        Me.lblIotLikeVersionPhase1Line3.Size = New System.Drawing.Size(189, 20)
        Me.lblIotLikeVersionPhase1Line3.TabIndex = 82
        Me.lblIotLikeVersionPhase1Line3.Text = "(se non già effettuata)"
        '
        'lblIotLikeVersionPhase1Line6
        '
        Me.lblIotLikeVersionPhase1Line6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1Line6.AutoSize = True
        Me.lblIotLikeVersionPhase1Line6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1Line6.ForeColor = System.Drawing.Color.White
        Me.lblIotLikeVersionPhase1Line6.Location = New System.Drawing.Point(407, 100)
        Me.lblIotLikeVersionPhase1Line6.Name = "lblIotLikeVersionPhase1Line6"
        Me.lblIotLikeVersionPhase1Line6.Size = New System.Drawing.Size(91, 20)
        Me.lblIotLikeVersionPhase1Line6.TabIndex = 85
        Me.lblIotLikeVersionPhase1Line6.Text = "(FW UPG)"
        '
        'lblIotLikeVersionPhase1Line5
        '
        Me.lblIotLikeVersionPhase1Line5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1Line5.AutoSize = True
        Me.lblIotLikeVersionPhase1Line5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1Line5.ForeColor = System.Drawing.Color.White
        Me.lblIotLikeVersionPhase1Line5.Location = New System.Drawing.Point(378, 77)
        Me.lblIotLikeVersionPhase1Line5.Name = "lblIotLikeVersionPhase1Line5"
        Me.lblIotLikeVersionPhase1Line5.Size = New System.Drawing.Size(148, 20)
        Me.lblIotLikeVersionPhase1Line5.TabIndex = 84
        Me.lblIotLikeVersionPhase1Line5.Text = "upgrade firmware"
        '
        'lblIotLikeVersionPhase1Line4
        '
        Me.lblIotLikeVersionPhase1Line4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1Line4.AutoSize = True
        Me.lblIotLikeVersionPhase1Line4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1Line4.ForeColor = System.Drawing.Color.White
        Me.lblIotLikeVersionPhase1Line4.Location = New System.Drawing.Point(320, 55)
        Me.lblIotLikeVersionPhase1Line4.Name = "lblIotLikeVersionPhase1Line4"
        Me.lblIotLikeVersionPhase1Line4.Size = New System.Drawing.Size(265, 20)
        Me.lblIotLikeVersionPhase1Line4.TabIndex = 83
        Me.lblIotLikeVersionPhase1Line4.Text = "Mettere il dispositivo in modalità"
        '
        'lblIotLikeVersionPhase1Line9
        '
        Me.lblIotLikeVersionPhase1Line9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1Line9.AutoSize = True
        Me.lblIotLikeVersionPhase1Line9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1Line9.ForeColor = System.Drawing.Color.White
        Me.lblIotLikeVersionPhase1Line9.Location = New System.Drawing.Point(636, 100)
        Me.lblIotLikeVersionPhase1Line9.Name = "lblIotLikeVersionPhase1Line9"
        Me.lblIotLikeVersionPhase1Line9.Size = New System.Drawing.Size(235, 20)
        Me.lblIotLikeVersionPhase1Line9.TabIndex = 88
        Me.lblIotLikeVersionPhase1Line9.Text = " (nn indirizzo del dispositivo)"
        '
        'lblIotLikeVersionPhase1Line8
        '
        Me.lblIotLikeVersionPhase1Line8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1Line8.AutoSize = True
        Me.lblIotLikeVersionPhase1Line8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1Line8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblIotLikeVersionPhase1Line8.Location = New System.Drawing.Point(646, 77)
        Me.lblIotLikeVersionPhase1Line8.Name = "lblIotLikeVersionPhase1Line8"
        Me.lblIotLikeVersionPhase1Line8.Size = New System.Drawing.Size(215, 20)
        Me.lblIotLikeVersionPhase1Line8.TabIndex = 87
        Me.lblIotLikeVersionPhase1Line8.Text = "Wi-Fi AVEbus_THnn_xxxx"
        '
        'lblIotLikeVersionPhase1Line7
        '
        Me.lblIotLikeVersionPhase1Line7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1Line7.AutoSize = True
        Me.lblIotLikeVersionPhase1Line7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1Line7.ForeColor = System.Drawing.Color.AliceBlue
        Me.lblIotLikeVersionPhase1Line7.Location = New System.Drawing.Point(674, 55)
        Me.lblIotLikeVersionPhase1Line7.Name = "lblIotLikeVersionPhase1Line7"
        Me.lblIotLikeVersionPhase1Line7.Size = New System.Drawing.Size(158, 20)
        Me.lblIotLikeVersionPhase1Line7.TabIndex = 86
        Me.lblIotLikeVersionPhase1Line7.Text = "Collegarsi alla rete"
        '
        'lblIotLikeVersionPhase1Line10
        '
        Me.lblIotLikeVersionPhase1Line10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionPhase1Line10.AutoSize = True
        Me.lblIotLikeVersionPhase1Line10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionPhase1Line10.ForeColor = System.Drawing.Color.White
        Me.lblIotLikeVersionPhase1Line10.Location = New System.Drawing.Point(661, 122)
        Me.lblIotLikeVersionPhase1Line10.Name = "lblIotLikeVersionPhase1Line10"
        Me.lblIotLikeVersionPhase1Line10.Size = New System.Drawing.Size(185, 20)
        Me.lblIotLikeVersionPhase1Line10.TabIndex = 89
        Me.lblIotLikeVersionPhase1Line10.Text = "(password:  WIFI_PASSWORD) "
        '
        'btnIotLikeVersionPageContinue
        '
        Me.btnIotLikeVersionPageContinue.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnIotLikeVersionPageContinue.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnIotLikeVersionPageContinue.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnIotLikeVersionPageContinue.ForeColor = System.Drawing.Color.Lime
        Me.btnIotLikeVersionPageContinue.Location = New System.Drawing.Point(301, 417)
        Me.btnIotLikeVersionPageContinue.Name = "btnIotLikeVersionPageContinue"
        Me.btnIotLikeVersionPageContinue.Size = New System.Drawing.Size(302, 37)
        Me.btnIotLikeVersionPageContinue.TabIndex = 56
        Me.btnIotLikeVersionPageContinue.Text = "Continua"
        Me.btnIotLikeVersionPageContinue.UseVisualStyleBackColor = False
        '
        'lblIotLikeVersionTxt
        '
        Me.lblIotLikeVersionTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIotLikeVersionTxt.AutoSize = True
        Me.lblIotLikeVersionTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIotLikeVersionTxt.ForeColor = System.Drawing.Color.Red
        Me.lblIotLikeVersionTxt.Location = New System.Drawing.Point(222, 477)
        Me.lblIotLikeVersionTxt.Name = "lblIotLikeVersionTxt"
        Me.lblIotLikeVersionTxt.Size = New System.Drawing.Size(461, 20)
        Me.lblIotLikeVersionTxt.TabIndex = 69
        Me.lblIotLikeVersionTxt.Text = "Impossibile collegarsi alla rete Wi-Fi AVEbus_THnn_xxxx"
        Me.lblIotLikeVersionTxt.Visible = False
        '
        'frmFwUpgradeIotlikeVersion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(904, 526)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblIotLikeVersionPhase1Line10)
        Me.Controls.Add(Me.lblIotLikeVersionPhase1Line9)
        Me.Controls.Add(Me.lblIotLikeVersionPhase1Line8)
        Me.Controls.Add(Me.lblIotLikeVersionPhase1Line7)
        Me.Controls.Add(Me.lblIotLikeVersionPhase1Line6)
        Me.Controls.Add(Me.lblIotLikeVersionPhase1Line5)
        Me.Controls.Add(Me.lblIotLikeVersionPhase1Line4)
        Me.Controls.Add(Me.lblIotLikeVersionPhase1Line3)
        Me.Controls.Add(Me.lblIotLikeVersionPhase1Line2)
        Me.Controls.Add(Me.lblIotLikeVersionPhase1Line1)
        Me.Controls.Add(Me.lblIotLikeVersionPhase3)
        Me.Controls.Add(Me.lblIotLikeVersionPhase1)
        Me.Controls.Add(Me.lblIotLikeVersionPhase2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblIotLikeVersionTxt)
        Me.Controls.Add(Me.TermoLCDAvebusImage)
        Me.Controls.Add(Me.btnIotLikeVersionPageContinue)
        Me.Controls.Add(Me.btnFwUplgradeIotLikeVersionDevProgExit)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MinimumSize = New System.Drawing.Size(920, 542)
        Me.Name = "frmFwUpgradeIotlikeVersion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FW Upload"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TermoLCDAvebusImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFwUplgradeIotLikeVersionDevProgExit As System.Windows.Forms.Button
    Friend WithEvents lblIotLikeVersionPhase2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TermoLCDAvebusImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblIotLikeVersionPhase1 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase3 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase1Line1 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase1Line2 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase1Line3 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase1Line6 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase1Line5 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase1Line4 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase1Line9 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase1Line8 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase1Line7 As System.Windows.Forms.Label
    Friend WithEvents lblIotLikeVersionPhase1Line10 As System.Windows.Forms.Label
    Friend WithEvents btnIotLikeVersionPageContinue As System.Windows.Forms.Button
    Friend WithEvents lblIotLikeVersionTxt As System.Windows.Forms.Label
End Class
