<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCardWizard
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
        Me.grpStep1 = New System.Windows.Forms.GroupBox()
        Me.lblReadHelp = New System.Windows.Forms.Label()
        Me.btnReadCard = New System.Windows.Forms.Button()
        Me.grpStep2 = New System.Windows.Forms.GroupBox()
        Me.dgvWords = New System.Windows.Forms.DataGridView()
        Me.colWord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpStep3 = New System.Windows.Forms.GroupBox()
        Me.lblWriteHelp = New System.Windows.Forms.Label()
        Me.btnWriteCard = New System.Windows.Forms.Button()
        Me.imgCardPresenceStatus = New System.Windows.Forms.PictureBox()
        Me.lblCardProgrammingStatus = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCloseW = New System.Windows.Forms.Button()
        Me.grpStep1.SuspendLayout()
        Me.grpStep2.SuspendLayout()
        CType(Me.dgvWords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStep3.SuspendLayout()
        CType(Me.imgCardPresenceStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpStep1
        '
        Me.grpStep1.Controls.Add(Me.lblReadHelp)
        Me.grpStep1.Controls.Add(Me.btnReadCard)
        Me.grpStep1.ForeColor = System.Drawing.Color.Lime
        Me.grpStep1.Location = New System.Drawing.Point(12, 12)
        Me.grpStep1.Name = "grpStep1"
        Me.grpStep1.Size = New System.Drawing.Size(446, 370)
        Me.grpStep1.TabIndex = 0
        Me.grpStep1.TabStop = False
        Me.grpStep1.Text = "1 - Read the card"
        '
        'lblReadHelp
        '
        Me.lblReadHelp.ForeColor = System.Drawing.Color.White
        Me.lblReadHelp.Location = New System.Drawing.Point(10, 24)
        Me.lblReadHelp.Name = "lblReadHelp"
        Me.lblReadHelp.Size = New System.Drawing.Size(426, 40)
        Me.lblReadHelp.TabIndex = 0
        Me.lblReadHelp.Text = "Put the card on the reader, then read it."
        '
        'btnReadCard
        '
        Me.btnReadCard.BackColor = System.Drawing.Color.Transparent
        Me.btnReadCard.BackgroundImage = Global.VALLATO.My.Resources.Resources.CheckInGrey
        Me.btnReadCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReadCard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReadCard.Enabled = False
        Me.btnReadCard.FlatAppearance.BorderSize = 0
        Me.btnReadCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReadCard.Location = New System.Drawing.Point(10, 70)
        Me.btnReadCard.Name = "btnReadCard"
        Me.btnReadCard.Size = New System.Drawing.Size(64, 64)
        Me.btnReadCard.TabIndex = 1
        Me.btnReadCard.UseVisualStyleBackColor = False
        '
        'grpStep2
        '
        Me.grpStep2.Controls.Add(Me.dgvWords)
        Me.grpStep2.ForeColor = System.Drawing.Color.Lime
        Me.grpStep2.Location = New System.Drawing.Point(12, 12)
        Me.grpStep2.Name = "grpStep2"
        Me.grpStep2.Size = New System.Drawing.Size(446, 370)
        Me.grpStep2.TabIndex = 1
        Me.grpStep2.TabStop = False
        Me.grpStep2.Text = "2 - Change the card words"
        Me.grpStep2.Visible = False
        '
        'dgvWords
        '
        Me.dgvWords.AllowUserToAddRows = False
        Me.dgvWords.AllowUserToDeleteRows = False
        Me.dgvWords.AllowUserToResizeRows = False
        Me.dgvWords.BackgroundColor = System.Drawing.Color.Black
        Me.dgvWords.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWords.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colWord, Me.colField, Me.colValue})
        Me.dgvWords.ForeColor = System.Drawing.Color.Black
        Me.dgvWords.Location = New System.Drawing.Point(10, 20)
        Me.dgvWords.MultiSelect = False
        Me.dgvWords.Name = "dgvWords"
        Me.dgvWords.RowHeadersVisible = False
        Me.dgvWords.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvWords.Size = New System.Drawing.Size(426, 340)
        Me.dgvWords.TabIndex = 0
        '
        'colWord
        '
        Me.colWord.HeaderText = "Word"
        Me.colWord.Name = "colWord"
        Me.colWord.ReadOnly = True
        Me.colWord.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colWord.Width = 50
        '
        'colField
        '
        Me.colField.HeaderText = "Field"
        Me.colField.Name = "colField"
        Me.colField.ReadOnly = True
        Me.colField.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colField.Width = 230
        '
        'colValue
        '
        Me.colValue.HeaderText = "Value (hex)"
        Me.colValue.MaxInputLength = 8
        Me.colValue.Name = "colValue"
        Me.colValue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colValue.Width = 120
        '
        'grpStep3
        '
        Me.grpStep3.Controls.Add(Me.lblWriteHelp)
        Me.grpStep3.Controls.Add(Me.btnWriteCard)
        Me.grpStep3.ForeColor = System.Drawing.Color.Lime
        Me.grpStep3.Location = New System.Drawing.Point(12, 12)
        Me.grpStep3.Name = "grpStep3"
        Me.grpStep3.Size = New System.Drawing.Size(446, 370)
        Me.grpStep3.TabIndex = 2
        Me.grpStep3.TabStop = False
        Me.grpStep3.Text = "3 - Write the card"
        Me.grpStep3.Visible = False
        '
        'lblWriteHelp
        '
        Me.lblWriteHelp.ForeColor = System.Drawing.Color.White
        Me.lblWriteHelp.Location = New System.Drawing.Point(10, 24)
        Me.lblWriteHelp.Name = "lblWriteHelp"
        Me.lblWriteHelp.Size = New System.Drawing.Size(426, 40)
        Me.lblWriteHelp.TabIndex = 0
        Me.lblWriteHelp.Text = "Leave the card on the reader, then write the words back to it. Writing needs the service login."
        '
        'btnWriteCard
        '
        Me.btnWriteCard.BackColor = System.Drawing.Color.Transparent
        Me.btnWriteCard.BackgroundImage = Global.VALLATO.My.Resources.Resources.CheckOutGray2
        Me.btnWriteCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWriteCard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWriteCard.Enabled = False
        Me.btnWriteCard.FlatAppearance.BorderSize = 0
        Me.btnWriteCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWriteCard.Location = New System.Drawing.Point(10, 70)
        Me.btnWriteCard.Name = "btnWriteCard"
        Me.btnWriteCard.Size = New System.Drawing.Size(64, 64)
        Me.btnWriteCard.TabIndex = 1
        Me.btnWriteCard.UseVisualStyleBackColor = False
        '
        'imgCardPresenceStatus
        '
        Me.imgCardPresenceStatus.Image = Global.VALLATO.My.Resources.Resources.CARD_trasp_disabled
        Me.imgCardPresenceStatus.Location = New System.Drawing.Point(470, 18)
        Me.imgCardPresenceStatus.Name = "imgCardPresenceStatus"
        Me.imgCardPresenceStatus.Size = New System.Drawing.Size(118, 184)
        Me.imgCardPresenceStatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgCardPresenceStatus.TabIndex = 3
        Me.imgCardPresenceStatus.TabStop = False
        '
        'lblCardProgrammingStatus
        '
        Me.lblCardProgrammingStatus.BackColor = System.Drawing.Color.Black
        Me.lblCardProgrammingStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCardProgrammingStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCardProgrammingStatus.ForeColor = System.Drawing.Color.DarkGray
        Me.lblCardProgrammingStatus.Location = New System.Drawing.Point(12, 390)
        Me.lblCardProgrammingStatus.Name = "lblCardProgrammingStatus"
        Me.lblCardProgrammingStatus.Size = New System.Drawing.Size(446, 24)
        Me.lblCardProgrammingStatus.TabIndex = 4
        Me.lblCardProgrammingStatus.Text = "Card  Not present !"
        Me.lblCardProgrammingStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.Black
        Me.btnBack.BackgroundImage = Global.VALLATO.My.Resources.Resources.left
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBack.FlatAppearance.BorderSize = 0
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Location = New System.Drawing.Point(12, 420)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(48, 48)
        Me.btnBack.TabIndex = 5
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.Black
        Me.btnNext.BackgroundImage = Global.VALLATO.My.Resources.Resources.right
        Me.btnNext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnNext.FlatAppearance.BorderSize = 0
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext.Location = New System.Drawing.Point(70, 420)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(48, 48)
        Me.btnNext.TabIndex = 6
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'btnCloseW
        '
        Me.btnCloseW.BackColor = System.Drawing.Color.Black
        Me.btnCloseW.BackgroundImage = Global.VALLATO.My.Resources.Resources.close48
        Me.btnCloseW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCloseW.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseW.FlatAppearance.BorderSize = 0
        Me.btnCloseW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseW.Location = New System.Drawing.Point(540, 420)
        Me.btnCloseW.Name = "btnCloseW"
        Me.btnCloseW.Size = New System.Drawing.Size(48, 48)
        Me.btnCloseW.TabIndex = 7
        Me.btnCloseW.UseVisualStyleBackColor = False
        '
        'frmCardWizard
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(600, 476)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpStep1)
        Me.Controls.Add(Me.grpStep2)
        Me.Controls.Add(Me.grpStep3)
        Me.Controls.Add(Me.imgCardPresenceStatus)
        Me.Controls.Add(Me.lblCardProgrammingStatus)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnCloseW)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCardWizard"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Card Wizard"
        Me.grpStep1.ResumeLayout(False)
        Me.grpStep2.ResumeLayout(False)
        CType(Me.dgvWords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStep3.ResumeLayout(False)
        CType(Me.imgCardPresenceStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpStep1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblReadHelp As System.Windows.Forms.Label
    Friend WithEvents btnReadCard As System.Windows.Forms.Button
    Friend WithEvents grpStep2 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvWords As System.Windows.Forms.DataGridView
    Friend WithEvents colWord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpStep3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblWriteHelp As System.Windows.Forms.Label
    Friend WithEvents btnWriteCard As System.Windows.Forms.Button
    Friend WithEvents imgCardPresenceStatus As System.Windows.Forms.PictureBox
    Friend WithEvents lblCardProgrammingStatus As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCloseW As System.Windows.Forms.Button
End Class
