<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSequencer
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lstSequence = New System.Windows.Forms.ListBox()
        Me.txtMsg = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnModify = New System.Windows.Forms.Button()
        Me.btnDeleteMsg = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnCopyFromMsg = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.btnImport = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblTimeInterval = New System.Windows.Forms.Label()
        Me.numTimeInterval = New System.Windows.Forms.NumericUpDown()
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.btnPlayCont = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.tipSequencer = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrSequencer = New System.Windows.Forms.Timer(Me.components)
        Me.dlgSaveSequence = New System.Windows.Forms.SaveFileDialog()
        Me.dlgOpenSequence = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.numTimeInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lstSequence)
        Me.GroupBox2.Controls.Add(Me.txtMsg)
        Me.GroupBox2.Controls.Add(Me.btnAdd)
        Me.GroupBox2.Controls.Add(Me.btnModify)
        Me.GroupBox2.Controls.Add(Me.btnDeleteMsg)
        Me.GroupBox2.Controls.Add(Me.btnClear)
        Me.GroupBox2.Controls.Add(Me.btnCopyFromMsg)
        Me.GroupBox2.Controls.Add(Me.btnExport)
        Me.GroupBox2.Controls.Add(Me.btnImport)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Lime
        Me.GroupBox2.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(496, 282)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'lstSequence
        '
        Me.lstSequence.BackColor = System.Drawing.Color.Black
        Me.lstSequence.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.lstSequence.ForeColor = System.Drawing.Color.Yellow
        Me.lstSequence.IntegralHeight = False
        Me.lstSequence.Location = New System.Drawing.Point(10, 20)
        Me.lstSequence.Name = "lstSequence"
        Me.lstSequence.Size = New System.Drawing.Size(476, 170)
        Me.lstSequence.TabIndex = 0
        '
        'txtMsg
        '
        Me.txtMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMsg.ForeColor = System.Drawing.Color.Yellow
        Me.txtMsg.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMsg.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtMsg.Location = New System.Drawing.Point(10, 196)
        Me.txtMsg.MaxLength = 90
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.Size = New System.Drawing.Size(476, 21)
        Me.txtMsg.TabIndex = 1
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Black
        Me.btnAdd.BackgroundImage = Global.VALLATO.My.Resources.Resources.add
        Me.btnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAdd.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnAdd.FlatAppearance.BorderSize = 0
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(10, 224)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(48, 48)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnModify
        '
        Me.btnModify.BackColor = System.Drawing.Color.Black
        Me.btnModify.BackgroundImage = Global.VALLATO.My.Resources.Resources.pencilOrange
        Me.btnModify.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnModify.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnModify.FlatAppearance.BorderSize = 0
        Me.btnModify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnModify.Location = New System.Drawing.Point(64, 224)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(48, 48)
        Me.btnModify.TabIndex = 3
        Me.btnModify.UseVisualStyleBackColor = False
        '
        'btnDeleteMsg
        '
        Me.btnDeleteMsg.BackColor = System.Drawing.Color.Black
        Me.btnDeleteMsg.BackgroundImage = Global.VALLATO.My.Resources.Resources.Delete_48x48
        Me.btnDeleteMsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDeleteMsg.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnDeleteMsg.FlatAppearance.BorderSize = 0
        Me.btnDeleteMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteMsg.Location = New System.Drawing.Point(118, 224)
        Me.btnDeleteMsg.Name = "btnDeleteMsg"
        Me.btnDeleteMsg.Size = New System.Drawing.Size(48, 48)
        Me.btnDeleteMsg.TabIndex = 4
        Me.btnDeleteMsg.UseVisualStyleBackColor = False
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.Black
        Me.btnClear.BackgroundImage = Global.VALLATO.My.Resources.Resources.edit_clear
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnClear.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnClear.FlatAppearance.BorderSize = 0
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Location = New System.Drawing.Point(172, 224)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(48, 48)
        Me.btnClear.TabIndex = 5
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'btnCopyFromMsg
        '
        Me.btnCopyFromMsg.BackColor = System.Drawing.Color.Black
        Me.btnCopyFromMsg.BackgroundImage = Global.VALLATO.My.Resources.Resources.Download_48x48
        Me.btnCopyFromMsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCopyFromMsg.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCopyFromMsg.FlatAppearance.BorderSize = 0
        Me.btnCopyFromMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyFromMsg.Location = New System.Drawing.Point(226, 224)
        Me.btnCopyFromMsg.Name = "btnCopyFromMsg"
        Me.btnCopyFromMsg.Size = New System.Drawing.Size(48, 48)
        Me.btnCopyFromMsg.TabIndex = 6
        Me.btnCopyFromMsg.UseVisualStyleBackColor = False
        '
        'btnExport
        '
        Me.btnExport.BackColor = System.Drawing.Color.Black
        Me.btnExport.BackgroundImage = Global.VALLATO.My.Resources.Resources.export48
        Me.btnExport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnExport.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnExport.FlatAppearance.BorderSize = 0
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(280, 224)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(48, 48)
        Me.btnExport.TabIndex = 7
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'btnImport
        '
        Me.btnImport.BackColor = System.Drawing.Color.Black
        Me.btnImport.BackgroundImage = Global.VALLATO.My.Resources.Resources.import48
        Me.btnImport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnImport.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnImport.FlatAppearance.BorderSize = 0
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImport.Location = New System.Drawing.Point(334, 224)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(48, 48)
        Me.btnImport.TabIndex = 8
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblTimeInterval)
        Me.GroupBox4.Controls.Add(Me.numTimeInterval)
        Me.GroupBox4.Controls.Add(Me.btnPlay)
        Me.GroupBox4.Controls.Add(Me.btnPlayCont)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Lime
        Me.GroupBox4.Location = New System.Drawing.Point(12, 296)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(400, 68)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'lblTimeInterval
        '
        Me.lblTimeInterval.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblTimeInterval.Location = New System.Drawing.Point(10, 30)
        Me.lblTimeInterval.Name = "lblTimeInterval"
        Me.lblTimeInterval.Size = New System.Drawing.Size(160, 18)
        Me.lblTimeInterval.TabIndex = 0
        Me.lblTimeInterval.Text = "lblTimeInterval"
        '
        'numTimeInterval
        '
        Me.numTimeInterval.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numTimeInterval.Location = New System.Drawing.Point(176, 28)
        Me.numTimeInterval.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.numTimeInterval.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numTimeInterval.Name = "numTimeInterval"
        Me.numTimeInterval.Size = New System.Drawing.Size(70, 20)
        Me.numTimeInterval.TabIndex = 1
        Me.numTimeInterval.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'btnPlay
        '
        Me.btnPlay.BackColor = System.Drawing.Color.Black
        Me.btnPlay.BackgroundImage = Global.VALLATO.My.Resources.Resources.Play
        Me.btnPlay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPlay.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPlay.FlatAppearance.BorderSize = 0
        Me.btnPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlay.Location = New System.Drawing.Point(280, 14)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(48, 48)
        Me.btnPlay.TabIndex = 2
        Me.btnPlay.UseVisualStyleBackColor = False
        '
        'btnPlayCont
        '
        Me.btnPlayCont.BackColor = System.Drawing.Color.Black
        Me.btnPlayCont.BackgroundImage = Global.VALLATO.My.Resources.Resources.PlayCont
        Me.btnPlayCont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPlayCont.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPlayCont.FlatAppearance.BorderSize = 0
        Me.btnPlayCont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlayCont.Location = New System.Drawing.Point(336, 14)
        Me.btnPlayCont.Name = "btnPlayCont"
        Me.btnPlayCont.Size = New System.Drawing.Size(48, 48)
        Me.btnPlayCont.TabIndex = 3
        Me.btnPlayCont.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Black
        Me.btnExit.BackgroundImage = Global.VALLATO.My.Resources.Resources.exit48x48
        Me.btnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Location = New System.Drawing.Point(460, 310)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(48, 48)
        Me.btnExit.TabIndex = 2
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'tipSequencer
        '
        Me.tipSequencer.IsBalloon = True
        Me.tipSequencer.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'dlgSaveSequence
        '
        Me.dlgSaveSequence.DefaultExt = "txt"
        '
        'dlgOpenSequence
        '
        Me.dlgOpenSequence.DefaultExt = "txt"
        '
        'frmSequencer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(520, 372)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnExit)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(240, 80)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSequencer"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmSequencer"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.numTimeInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lstSequence As System.Windows.Forms.ListBox
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnModify As System.Windows.Forms.Button
    Friend WithEvents btnDeleteMsg As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnCopyFromMsg As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTimeInterval As System.Windows.Forms.Label
    Friend WithEvents numTimeInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents btnPlayCont As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents tipSequencer As System.Windows.Forms.ToolTip
    Friend WithEvents tmrSequencer As System.Windows.Forms.Timer
    Friend WithEvents dlgSaveSequence As System.Windows.Forms.SaveFileDialog
    Friend WithEvents dlgOpenSequence As System.Windows.Forms.OpenFileDialog
End Class
