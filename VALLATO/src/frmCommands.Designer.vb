<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCommands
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtTyp = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtLen = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDest = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDestAdd = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSend = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSendAdd = New System.Windows.Forms.TextBox()
        Me.lblData = New System.Windows.Forms.Label()
        Me.txtData = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtFrame = New System.Windows.Forms.TextBox()
        Me.lblCRC = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.btnPlayCont = New System.Windows.Forms.Button()
        Me.optCampi = New System.Windows.Forms.RadioButton()
        Me.optStringa = New System.Windows.Forms.RadioButton()
        Me.commandsToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrSequence = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtTyp)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtLen)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtDest)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtDestAdd)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtSend)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtSendAdd)
        Me.GroupBox1.Controls.Add(Me.lblData)
        Me.GroupBox1.Controls.Add(Me.txtData)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Lime
        Me.GroupBox1.Location = New System.Drawing.Point(12, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(406, 130)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label8.Location = New System.Drawing.Point(10, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 18)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Label8"
        '
        'txtTyp
        '
        Me.txtTyp.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtTyp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTyp.ForeColor = System.Drawing.Color.Yellow
        Me.txtTyp.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTyp.Location = New System.Drawing.Point(100, 20)
        Me.txtTyp.MaxLength = 2
        Me.txtTyp.Name = "txtTyp"
        Me.txtTyp.Size = New System.Drawing.Size(30, 20)
        Me.txtTyp.TabIndex = 1
        Me.txtTyp.Text = "68"
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label11.Location = New System.Drawing.Point(200, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 18)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Label11"
        '
        'txtLen
        '
        Me.txtLen.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtLen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLen.ForeColor = System.Drawing.Color.Yellow
        Me.txtLen.Location = New System.Drawing.Point(300, 20)
        Me.txtLen.Name = "txtLen"
        Me.txtLen.ReadOnly = True
        Me.txtLen.Size = New System.Drawing.Size(30, 20)
        Me.txtLen.TabIndex = 3
        Me.txtLen.TabStop = False
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label6.Location = New System.Drawing.Point(10, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 18)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Label6"
        '
        'txtDest
        '
        Me.txtDest.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDest.ForeColor = System.Drawing.Color.Yellow
        Me.txtDest.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDest.Location = New System.Drawing.Point(100, 46)
        Me.txtDest.MaxLength = 1
        Me.txtDest.Name = "txtDest"
        Me.txtDest.Size = New System.Drawing.Size(30, 20)
        Me.txtDest.TabIndex = 5
        Me.txtDest.Text = "F"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label9.Location = New System.Drawing.Point(200, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 18)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Label9"
        '
        'txtDestAdd
        '
        Me.txtDestAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDestAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDestAdd.ForeColor = System.Drawing.Color.Yellow
        Me.txtDestAdd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDestAdd.Location = New System.Drawing.Point(300, 46)
        Me.txtDestAdd.MaxLength = 2
        Me.txtDestAdd.Name = "txtDestAdd"
        Me.txtDestAdd.Size = New System.Drawing.Size(30, 20)
        Me.txtDestAdd.TabIndex = 7
        Me.txtDestAdd.Text = "FF"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label7.Location = New System.Drawing.Point(10, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 18)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Label7"
        '
        'txtSend
        '
        Me.txtSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtSend.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSend.ForeColor = System.Drawing.Color.Yellow
        Me.txtSend.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSend.Location = New System.Drawing.Point(100, 72)
        Me.txtSend.MaxLength = 1
        Me.txtSend.Name = "txtSend"
        Me.txtSend.Size = New System.Drawing.Size(30, 20)
        Me.txtSend.TabIndex = 9
        Me.txtSend.Text = "0"
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label10.Location = New System.Drawing.Point(200, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 18)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Label10"
        '
        'txtSendAdd
        '
        Me.txtSendAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtSendAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSendAdd.ForeColor = System.Drawing.Color.Yellow
        Me.txtSendAdd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSendAdd.Location = New System.Drawing.Point(300, 72)
        Me.txtSendAdd.MaxLength = 2
        Me.txtSendAdd.Name = "txtSendAdd"
        Me.txtSendAdd.Size = New System.Drawing.Size(30, 20)
        Me.txtSendAdd.TabIndex = 11
        Me.txtSendAdd.Text = "01"
        '
        'lblData
        '
        Me.lblData.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblData.Location = New System.Drawing.Point(10, 100)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(90, 18)
        Me.lblData.TabIndex = 12
        Me.lblData.Text = "Data:"
        '
        'txtData
        '
        Me.txtData.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtData.ForeColor = System.Drawing.Color.Yellow
        Me.txtData.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtData.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtData.Location = New System.Drawing.Point(100, 98)
        Me.txtData.MaxLength = 75
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New System.Drawing.Size(296, 21)
        Me.txtData.TabIndex = 13
        Me.txtData.Text = "89"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtFrame)
        Me.GroupBox2.Controls.Add(Me.lblCRC)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Lime
        Me.GroupBox2.Location = New System.Drawing.Point(12, 170)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(406, 72)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'txtFrame
        '
        Me.txtFrame.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFrame.ForeColor = System.Drawing.Color.Yellow
        Me.txtFrame.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFrame.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFrame.Location = New System.Drawing.Point(10, 20)
        Me.txtFrame.MaxLength = 90
        Me.txtFrame.Name = "txtFrame"
        Me.txtFrame.Size = New System.Drawing.Size(386, 21)
        Me.txtFrame.TabIndex = 0
        '
        'lblCRC
        '
        Me.lblCRC.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.lblCRC.ForeColor = System.Drawing.Color.Yellow
        Me.lblCRC.Location = New System.Drawing.Point(10, 46)
        Me.lblCRC.Name = "lblCRC"
        Me.lblCRC.Size = New System.Drawing.Size(386, 18)
        Me.lblCRC.TabIndex = 1
        Me.lblCRC.Text = "CRC: --"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnPlay)
        Me.GroupBox4.Controls.Add(Me.btnPlayCont)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Lime
        Me.GroupBox4.Location = New System.Drawing.Point(12, 248)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(406, 66)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'btnPlay
        '
        Me.btnPlay.BackColor = System.Drawing.Color.Black
        Me.btnPlay.BackgroundImage = Global.VALLATO.My.Resources.Resources.Play
        Me.btnPlay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPlay.Enabled = False
        Me.btnPlay.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPlay.FlatAppearance.BorderSize = 0
        Me.btnPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlay.Location = New System.Drawing.Point(10, 14)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(48, 48)
        Me.btnPlay.TabIndex = 0
        Me.btnPlay.UseVisualStyleBackColor = False
        '
        'btnPlayCont
        '
        Me.btnPlayCont.BackColor = System.Drawing.Color.Black
        Me.btnPlayCont.BackgroundImage = Global.VALLATO.My.Resources.Resources.PlayCont
        Me.btnPlayCont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPlayCont.Enabled = False
        Me.btnPlayCont.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPlayCont.FlatAppearance.BorderSize = 0
        Me.btnPlayCont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlayCont.Location = New System.Drawing.Point(68, 14)
        Me.btnPlayCont.Name = "btnPlayCont"
        Me.btnPlayCont.Size = New System.Drawing.Size(48, 48)
        Me.btnPlayCont.TabIndex = 1
        Me.btnPlayCont.UseVisualStyleBackColor = False
        '
        'optCampi
        '
        Me.optCampi.Checked = True
        Me.optCampi.ForeColor = System.Drawing.Color.Lime
        Me.optCampi.Location = New System.Drawing.Point(12, 8)
        Me.optCampi.Name = "optCampi"
        Me.optCampi.Size = New System.Drawing.Size(160, 20)
        Me.optCampi.TabIndex = 0
        Me.optCampi.TabStop = True
        Me.optCampi.Text = "optCampi"
        '
        'optStringa
        '
        Me.optStringa.ForeColor = System.Drawing.Color.Lime
        Me.optStringa.Location = New System.Drawing.Point(180, 8)
        Me.optStringa.Name = "optStringa"
        Me.optStringa.Size = New System.Drawing.Size(160, 20)
        Me.optStringa.TabIndex = 1
        Me.optStringa.Text = "Frame (hex)"
        '
        'commandsToolTip
        '
        Me.commandsToolTip.IsBalloon = True
        Me.commandsToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'tmrSequence
        '
        Me.tmrSequence.Enabled = True
        Me.tmrSequence.Interval = 500
        '
        'frmCommands
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(430, 322)
        Me.Controls.Add(Me.optCampi)
        Me.Controls.Add(Me.optStringa)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(200, 60)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCommands"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmCommands"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTyp As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtLen As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDest As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDestAdd As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSend As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSendAdd As System.Windows.Forms.TextBox
    Friend WithEvents lblData As System.Windows.Forms.Label
    Friend WithEvents txtData As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFrame As System.Windows.Forms.TextBox
    Friend WithEvents lblCRC As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents btnPlayCont As System.Windows.Forms.Button
    Friend WithEvents optCampi As System.Windows.Forms.RadioButton
    Friend WithEvents optStringa As System.Windows.Forms.RadioButton
    Friend WithEvents commandsToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents tmrSequence As System.Windows.Forms.Timer
End Class
