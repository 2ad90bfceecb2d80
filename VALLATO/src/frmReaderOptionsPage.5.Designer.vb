Partial Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReaderOptionsPage))
        Me.grpReaderSpare = New System.Windows.Forms.GroupBox()
        Me.btnReaderOptionsPageResetMatrix = New System.Windows.Forms.Button()
        Me.lblRaederOptionsPageProgResult = New System.Windows.Forms.Label()
        Me.btnReaderOptionsPagePageExit = New System.Windows.Forms.Button()
        Me.btnReaderOptionsPageCommand = New System.Windows.Forms.Button()
        Me.grpReaderOptionsPage = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbInput2RemCom1 = New System.Windows.Forms.ComboBox()
        Me.cmbInput2Rel2 = New System.Windows.Forms.ComboBox()
        Me.cmbInput2RemCom2 = New System.Windows.Forms.ComboBox()
        Me.cmbInput2Rel1 = New System.Windows.Forms.ComboBox()
        Me.cmbInput1RemCom1 = New System.Windows.Forms.ComboBox()
        Me.cmbInput1Rel2 = New System.Windows.Forms.ComboBox()
        Me.cmbInput1RemCom2 = New System.Windows.Forms.ComboBox()
        Me.cmbInput1Rel1 = New System.Windows.Forms.ComboBox()
        Me.cmbMsgOffRemCom1 = New System.Windows.Forms.ComboBox()
        Me.cmbMsgOffRel2 = New System.Windows.Forms.ComboBox()
        Me.cmbMsgOffRemCom2 = New System.Windows.Forms.ComboBox()
        Me.cmbMsgOffRel1 = New System.Windows.Forms.ComboBox()
        Me.cmbMsgOnRemCom1 = New System.Windows.Forms.ComboBox()
        Me.cmbMsgOnRel2 = New System.Windows.Forms.ComboBox()
        Me.cmbMsgOnRemCom2 = New System.Windows.Forms.ComboBox()
        Me.cmbMsgOnRel1 = New System.Windows.Forms.ComboBox()
        Me.cmbBellOrCardExtractedRemCom1 = New System.Windows.Forms.ComboBox()
        Me.cmbBellOrCardExtractedRel2 = New System.Windows.Forms.ComboBox()
        Me.cmbBellOrCardExtractedRemCom2 = New System.Windows.Forms.ComboBox()
        Me.cmbBellOrCardExtractedRel1 = New System.Windows.Forms.ComboBox()
        Me.cmbCardPresenceRemCom1 = New System.Windows.Forms.ComboBox()
        Me.cmbCardPresenceRel2 = New System.Windows.Forms.ComboBox()
        Me.cmbCardPresenceRemCom2 = New System.Windows.Forms.ComboBox()
        Me.cmbCardPresenceRel1 = New System.Windows.Forms.ComboBox()
        Me.lblCampanello = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblCartaPresente = New System.Windows.Forms.Label()
        Me.btnReaderOptionsPageInfoDataReq = New System.Windows.Forms.Button()
        Me.grpReaderOptionsPageDevInfo = New System.Windows.Forms.GroupBox()
        Me.lblReaderOptionsPageUidValue = New System.Windows.Forms.Label()
        Me.lblReaderOptionsPageAveAddressValue = New System.Windows.Forms.Label()
        Me.lblReaderOptionsPageUabcValue = New System.Windows.Forms.Label()
        Me.lblReadertOptionsPageUidTitle = New System.Windows.Forms.Label()
        Me.lblReaderOptionsPageAveAddressTitle = New System.Windows.Forms.Label()
        Me.lblReaderOptionsPageUabcTitle = New System.Windows.Forms.Label()
        Me.grpReaderSpare.SuspendLayout()
        Me.grpReaderOptionsPage.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpReaderOptionsPageDevInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpReaderSpare
        '
        Me.grpReaderSpare.BackColor = System.Drawing.Color.Transparent
        Me.grpReaderSpare.Controls.Add(Me.btnReaderOptionsPageResetMatrix)
        Me.grpReaderSpare.Cursor = System.Windows.Forms.Cursors.Default
        Me.grpReaderSpare.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpReaderSpare.ForeColor = System.Drawing.Color.White
        Me.grpReaderSpare.Location = New System.Drawing.Point(8, 172)
        Me.grpReaderSpare.Margin = New System.Windows.Forms.Padding(4)
        Me.grpReaderSpare.Name = "grpReaderSpare"
        Me.grpReaderSpare.Padding = New System.Windows.Forms.Padding(4)
        Me.grpReaderSpare.Size = New System.Drawing.Size(157, 154)
        Me.grpReaderSpare.TabIndex = 38
        Me.grpReaderSpare.TabStop = False
        '
        'btnReaderOptionsPageResetMatrix
        '
        Me.btnReaderOptionsPageResetMatrix.BackColor = System.Drawing.Color.Black
        Me.btnReaderOptionsPageResetMatrix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReaderOptionsPageResetMatrix.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReaderOptionsPageResetMatrix.ForeColor = System.Drawing.Color.AliceBlue
        Me.btnReaderOptionsPageResetMatrix.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReaderOptionsPageResetMatrix.Location = New System.Drawing.Point(22, 45)
        Me.btnReaderOptionsPageResetMatrix.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReaderOptionsPageResetMatrix.Name = "btnReaderOptionsPageResetMatrix"
        Me.btnReaderOptionsPageResetMatrix.Size = New System.Drawing.Size(112, 64)
        Me.btnReaderOptionsPageResetMatrix.TabIndex = 39
        Me.btnReaderOptionsPageResetMatrix.Text = "Reset "
        Me.btnReaderOptionsPageResetMatrix.UseVisualStyleBackColor = False
        '
        'lblRaederOptionsPageProgResult
        '
        Me.lblRaederOptionsPageProgResult.BackColor = System.Drawing.Color.Transparent
        Me.lblRaederOptionsPageProgResult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRaederOptionsPageProgResult.ForeColor = System.Drawing.Color.Red
        Me.lblRaederOptionsPageProgResult.Location = New System.Drawing.Point(800, 18)
        Me.lblRaederOptionsPageProgResult.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRaederOptionsPageProgResult.Name = "lblRaederOptionsPageProgResult"
        Me.lblRaederOptionsPageProgResult.Size = New System.Drawing.Size(120, 18)
        Me.lblRaederOptionsPageProgResult.TabIndex = 41
        Me.lblRaederOptionsPageProgResult.Text = "XXXXX"
        Me.lblRaederOptionsPageProgResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRaederOptionsPageProgResult.Visible = False
        '
        'btnReaderOptionsPagePageExit
        '
        Me.btnReaderOptionsPagePageExit.BackColor = System.Drawing.Color.Black
        Me.btnReaderOptionsPagePageExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReaderOptionsPagePageExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReaderOptionsPagePageExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnReaderOptionsPagePageExit.Image = CType(resources.GetObject("btnReaderOptionsPagePageExit.Image"), System.Drawing.Image)
        Me.btnReaderOptionsPagePageExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReaderOptionsPagePageExit.Location = New System.Drawing.Point(803, 262)
        Me.btnReaderOptionsPagePageExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReaderOptionsPagePageExit.Name = "btnReaderOptionsPagePageExit"
        Me.btnReaderOptionsPagePageExit.Size = New System.Drawing.Size(112, 64)
        Me.btnReaderOptionsPagePageExit.TabIndex = 40
        Me.btnReaderOptionsPagePageExit.Text = "Annulla (Esci)"
        Me.btnReaderOptionsPagePageExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReaderOptionsPagePageExit.UseVisualStyleBackColor = False
        '
        'btnReaderOptionsPageCommand
        '
        Me.btnReaderOptionsPageCommand.BackColor = System.Drawing.Color.Black
        Me.btnReaderOptionsPageCommand.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnReaderOptionsPageCommand.Enabled = False
        Me.btnReaderOptionsPageCommand.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReaderOptionsPageCommand.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReaderOptionsPageCommand.ForeColor = System.Drawing.Color.Fuchsia
        Me.btnReaderOptionsPageCommand.Image = My.Resources.Resources.Program_3
        Me.btnReaderOptionsPageCommand.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReaderOptionsPageCommand.Location = New System.Drawing.Point(803, 194)
        Me.btnReaderOptionsPageCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReaderOptionsPageCommand.Name = "btnReaderOptionsPageCommand"
        Me.btnReaderOptionsPageCommand.Size = New System.Drawing.Size(112, 64)
        Me.btnReaderOptionsPageCommand.TabIndex = 39
        Me.btnReaderOptionsPageCommand.Text = "Imposta Opzioni"
        Me.btnReaderOptionsPageCommand.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReaderOptionsPageCommand.UseVisualStyleBackColor = False
        '
        'grpReaderOptionsPage
        '
        Me.grpReaderOptionsPage.BackColor = System.Drawing.Color.Transparent
        Me.grpReaderOptionsPage.Controls.Add(Me.GroupBox2)
        Me.grpReaderOptionsPage.Controls.Add(Me.grpReaderSpare)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblRaederOptionsPageProgResult)
        Me.grpReaderOptionsPage.Controls.Add(Me.btnReaderOptionsPagePageExit)
        Me.grpReaderOptionsPage.Controls.Add(Me.btnReaderOptionsPageCommand)
        Me.grpReaderOptionsPage.Controls.Add(Me.btnReaderOptionsPageInfoDataReq)
        Me.grpReaderOptionsPage.Controls.Add(Me.grpReaderOptionsPageDevInfo)
        Me.grpReaderOptionsPage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpReaderOptionsPage.ForeColor = System.Drawing.Color.White
        Me.grpReaderOptionsPage.Location = New System.Drawing.Point(4, 2)
        Me.grpReaderOptionsPage.Margin = New System.Windows.Forms.Padding(4)
        Me.grpReaderOptionsPage.Name = "grpReaderOptionsPage"
        Me.grpReaderOptionsPage.Padding = New System.Windows.Forms.Padding(4)
        Me.grpReaderOptionsPage.Size = New System.Drawing.Size(919, 334)
        Me.grpReaderOptionsPage.TabIndex = 39
        Me.grpReaderOptionsPage.TabStop = False
        Me.grpReaderOptionsPage.Text = "Programmazione opzioni lettore Avebus"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cmbInput2RemCom1)
        Me.GroupBox2.Controls.Add(Me.cmbInput2Rel2)
        Me.GroupBox2.Controls.Add(Me.cmbInput2RemCom2)
        Me.GroupBox2.Controls.Add(Me.cmbInput2Rel1)
        Me.GroupBox2.Controls.Add(Me.cmbInput1RemCom1)
        Me.GroupBox2.Controls.Add(Me.cmbInput1Rel2)
        Me.GroupBox2.Controls.Add(Me.cmbInput1RemCom2)
        Me.GroupBox2.Controls.Add(Me.cmbInput1Rel1)
        Me.GroupBox2.Controls.Add(Me.cmbMsgOffRemCom1)
        Me.GroupBox2.Controls.Add(Me.cmbMsgOffRel2)
        Me.GroupBox2.Controls.Add(Me.cmbMsgOffRemCom2)
        Me.GroupBox2.Controls.Add(Me.cmbMsgOffRel1)
        Me.GroupBox2.Controls.Add(Me.cmbMsgOnRemCom1)
        Me.GroupBox2.Controls.Add(Me.cmbMsgOnRel2)
        Me.GroupBox2.Controls.Add(Me.cmbMsgOnRemCom2)
        Me.GroupBox2.Controls.Add(Me.cmbMsgOnRel1)
        Me.GroupBox2.Controls.Add(Me.cmbBellOrCardExtractedRemCom1)
        Me.GroupBox2.Controls.Add(Me.cmbBellOrCardExtractedRel2)
        Me.GroupBox2.Controls.Add(Me.cmbBellOrCardExtractedRemCom2)
        Me.GroupBox2.Controls.Add(Me.cmbBellOrCardExtractedRel1)
        Me.GroupBox2.Controls.Add(Me.cmbCardPresenceRemCom1)
        Me.GroupBox2.Controls.Add(Me.cmbCardPresenceRel2)
        Me.GroupBox2.Controls.Add(Me.cmbCardPresenceRemCom2)
        Me.GroupBox2.Controls.Add(Me.cmbCardPresenceRel1)
        Me.GroupBox2.Controls.Add(Me.lblCampanello)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.lblCartaPresente)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(174, 18)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(622, 308)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(514, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 15)
        Me.Label8.TabIndex = 218
        Me.Label8.Text = "AveBus Com.2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(386, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 15)
        Me.Label7.TabIndex = 217
        Me.Label7.Text = "AveBus Com.1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(290, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 15)
        Me.Label4.TabIndex = 216
        Me.Label4.Text = "Relay 2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(514, 197)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 15)
        Me.Label6.TabIndex = 215
        Me.Label6.Text = "AveBus Com.2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(386, 197)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 15)
        Me.Label5.TabIndex = 214
        Me.Label5.Text = "AveBus Com.1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(290, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 15)
        Me.Label3.TabIndex = 212
        Me.Label3.Text = "Relay 2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(168, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 15)
        Me.Label2.TabIndex = 211
        Me.Label2.Text = "Relay 1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(168, 197)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 15)
        Me.Label1.TabIndex = 210
        Me.Label1.Text = "Relay 1"
        '
        'cmbInput2RemCom1
        '
        Me.cmbInput2RemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbInput2RemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput2RemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput2RemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput2RemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbInput2RemCom1.FormattingEnabled = True
        Me.cmbInput2RemCom1.Location = New System.Drawing.Point(379, 254)
        Me.cmbInput2RemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput2RemCom1.Name = "cmbInput2RemCom1"
        Me.cmbInput2RemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput2RemCom1.TabIndex = 209
        '
        'cmbInput2Rel2
        '
        Me.cmbInput2Rel2.BackColor = System.Drawing.Color.Black
        Me.cmbInput2Rel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput2Rel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput2Rel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput2Rel2.ForeColor = System.Drawing.Color.White
        Me.cmbInput2Rel2.FormattingEnabled = True
        Me.cmbInput2Rel2.Location = New System.Drawing.Point(257, 254)
        Me.cmbInput2Rel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput2Rel2.Name = "cmbInput2Rel2"
        Me.cmbInput2Rel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput2Rel2.TabIndex = 208
        '
        'cmbInput2RemCom2
        '
        Me.cmbInput2RemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbInput2RemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput2RemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput2RemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput2RemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbInput2RemCom2.FormattingEnabled = True
        Me.cmbInput2RemCom2.Location = New System.Drawing.Point(501, 254)
        Me.cmbInput2RemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput2RemCom2.Name = "cmbInput2RemCom2"
        Me.cmbInput2RemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput2RemCom2.TabIndex = 207
        '
        'cmbInput2Rel1
        '
        Me.cmbInput2Rel1.BackColor = System.Drawing.Color.Black
        Me.cmbInput2Rel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput2Rel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput2Rel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput2Rel1.ForeColor = System.Drawing.Color.White
        Me.cmbInput2Rel1.FormattingEnabled = True
        Me.cmbInput2Rel1.Location = New System.Drawing.Point(135, 254)
        Me.cmbInput2Rel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput2Rel1.Name = "cmbInput2Rel1"
        Me.cmbInput2Rel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput2Rel1.TabIndex = 206
        '
        'cmbInput1RemCom1
        '
        Me.cmbInput1RemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbInput1RemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput1RemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput1RemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput1RemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbInput1RemCom1.FormattingEnabled = True
        Me.cmbInput1RemCom1.Location = New System.Drawing.Point(379, 223)
        Me.cmbInput1RemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput1RemCom1.Name = "cmbInput1RemCom1"
        Me.cmbInput1RemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput1RemCom1.TabIndex = 205
        '
        'cmbInput1Rel2
        '
        Me.cmbInput1Rel2.BackColor = System.Drawing.Color.Black
        Me.cmbInput1Rel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput1Rel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput1Rel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput1Rel2.ForeColor = System.Drawing.Color.White
        Me.cmbInput1Rel2.FormattingEnabled = True
        Me.cmbInput1Rel2.Location = New System.Drawing.Point(257, 223)
        Me.cmbInput1Rel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput1Rel2.Name = "cmbInput1Rel2"
        Me.cmbInput1Rel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput1Rel2.TabIndex = 204
        '
        'cmbInput1RemCom2
        '
        Me.cmbInput1RemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbInput1RemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput1RemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput1RemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput1RemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbInput1RemCom2.FormattingEnabled = True
        Me.cmbInput1RemCom2.Location = New System.Drawing.Point(501, 223)
        Me.cmbInput1RemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput1RemCom2.Name = "cmbInput1RemCom2"
        Me.cmbInput1RemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput1RemCom2.TabIndex = 203
        '
        'cmbInput1Rel1
        '
        Me.cmbInput1Rel1.BackColor = System.Drawing.Color.Black
        Me.cmbInput1Rel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput1Rel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput1Rel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput1Rel1.ForeColor = System.Drawing.Color.White
        Me.cmbInput1Rel1.FormattingEnabled = True
        Me.cmbInput1Rel1.Location = New System.Drawing.Point(135, 223)
        Me.cmbInput1Rel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput1Rel1.Name = "cmbInput1Rel1"
        Me.cmbInput1Rel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput1Rel1.TabIndex = 202
        '
        'cmbMsgOffRemCom1
        '
        Me.cmbMsgOffRemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOffRemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOffRemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOffRemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOffRemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOffRemCom1.FormattingEnabled = True
        Me.cmbMsgOffRemCom1.Location = New System.Drawing.Point(379, 153)
        Me.cmbMsgOffRemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOffRemCom1.Name = "cmbMsgOffRemCom1"
        Me.cmbMsgOffRemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOffRemCom1.TabIndex = 201
        '
        'cmbMsgOffRel2
        '
        Me.cmbMsgOffRel2.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOffRel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOffRel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOffRel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOffRel2.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOffRel2.FormattingEnabled = True
        Me.cmbMsgOffRel2.Location = New System.Drawing.Point(257, 153)
        Me.cmbMsgOffRel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOffRel2.Name = "cmbMsgOffRel2"
        Me.cmbMsgOffRel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOffRel2.TabIndex = 200
        '
        'cmbMsgOffRemCom2
        '
        Me.cmbMsgOffRemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOffRemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOffRemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOffRemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOffRemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOffRemCom2.FormattingEnabled = True
        Me.cmbMsgOffRemCom2.Location = New System.Drawing.Point(501, 153)
        Me.cmbMsgOffRemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOffRemCom2.Name = "cmbMsgOffRemCom2"
        Me.cmbMsgOffRemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOffRemCom2.TabIndex = 199
        '
        'cmbMsgOffRel1
        '
        Me.cmbMsgOffRel1.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOffRel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOffRel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOffRel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOffRel1.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOffRel1.FormattingEnabled = True
        Me.cmbMsgOffRel1.Location = New System.Drawing.Point(135, 153)
        Me.cmbMsgOffRel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOffRel1.Name = "cmbMsgOffRel1"
        Me.cmbMsgOffRel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOffRel1.TabIndex = 198
        '
        'cmbMsgOnRemCom1
        '
        Me.cmbMsgOnRemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOnRemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOnRemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOnRemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOnRemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOnRemCom1.FormattingEnabled = True
        Me.cmbMsgOnRemCom1.Location = New System.Drawing.Point(379, 123)
        Me.cmbMsgOnRemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOnRemCom1.Name = "cmbMsgOnRemCom1"
        Me.cmbMsgOnRemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOnRemCom1.TabIndex = 197
        '
        'cmbMsgOnRel2
        '
        Me.cmbMsgOnRel2.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOnRel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOnRel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOnRel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOnRel2.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOnRel2.FormattingEnabled = True
        Me.cmbMsgOnRel2.Location = New System.Drawing.Point(257, 123)
        Me.cmbMsgOnRel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOnRel2.Name = "cmbMsgOnRel2"
        Me.cmbMsgOnRel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOnRel2.TabIndex = 196
        '
        'cmbMsgOnRemCom2
        '
        Me.cmbMsgOnRemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOnRemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOnRemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOnRemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOnRemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOnRemCom2.FormattingEnabled = True
        Me.cmbMsgOnRemCom2.Location = New System.Drawing.Point(501, 123)
        Me.cmbMsgOnRemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOnRemCom2.Name = "cmbMsgOnRemCom2"
        Me.cmbMsgOnRemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOnRemCom2.TabIndex = 195
        '
        'cmbMsgOnRel1
        '
        Me.cmbMsgOnRel1.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOnRel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOnRel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOnRel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOnRel1.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOnRel1.FormattingEnabled = True
        Me.cmbMsgOnRel1.Location = New System.Drawing.Point(135, 123)
        Me.cmbMsgOnRel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOnRel1.Name = "cmbMsgOnRel1"
        Me.cmbMsgOnRel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOnRel1.TabIndex = 194
        '
        'cmbBellOrCardExtractedRemCom1
        '
        Me.cmbBellOrCardExtractedRemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbBellOrCardExtractedRemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBellOrCardExtractedRemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBellOrCardExtractedRemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBellOrCardExtractedRemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbBellOrCardExtractedRemCom1.FormattingEnabled = True
        Me.cmbBellOrCardExtractedRemCom1.Location = New System.Drawing.Point(379, 90)
        Me.cmbBellOrCardExtractedRemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbBellOrCardExtractedRemCom1.Name = "cmbBellOrCardExtractedRemCom1"
        Me.cmbBellOrCardExtractedRemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbBellOrCardExtractedRemCom1.TabIndex = 193
        '
        'cmbBellOrCardExtractedRel2
        '
        Me.cmbBellOrCardExtractedRel2.BackColor = System.Drawing.Color.Black
        Me.cmbBellOrCardExtractedRel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBellOrCardExtractedRel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBellOrCardExtractedRel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBellOrCardExtractedRel2.ForeColor = System.Drawing.Color.White
        Me.cmbBellOrCardExtractedRel2.FormattingEnabled = True
        Me.cmbBellOrCardExtractedRel2.Location = New System.Drawing.Point(257, 90)
        Me.cmbBellOrCardExtractedRel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbBellOrCardExtractedRel2.Name = "cmbBellOrCardExtractedRel2"
        Me.cmbBellOrCardExtractedRel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbBellOrCardExtractedRel2.TabIndex = 192
        '
        'cmbBellOrCardExtractedRemCom2
        '
        Me.cmbBellOrCardExtractedRemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbBellOrCardExtractedRemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBellOrCardExtractedRemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBellOrCardExtractedRemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBellOrCardExtractedRemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbBellOrCardExtractedRemCom2.FormattingEnabled = True
        Me.cmbBellOrCardExtractedRemCom2.Location = New System.Drawing.Point(501, 90)
        Me.cmbBellOrCardExtractedRemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbBellOrCardExtractedRemCom2.Name = "cmbBellOrCardExtractedRemCom2"
        Me.cmbBellOrCardExtractedRemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbBellOrCardExtractedRemCom2.TabIndex = 191
        '
        'cmbBellOrCardExtractedRel1
        '
        Me.cmbBellOrCardExtractedRel1.BackColor = System.Drawing.Color.Black
        Me.cmbBellOrCardExtractedRel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBellOrCardExtractedRel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBellOrCardExtractedRel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBellOrCardExtractedRel1.ForeColor = System.Drawing.Color.White
        Me.cmbBellOrCardExtractedRel1.FormattingEnabled = True
        Me.cmbBellOrCardExtractedRel1.Location = New System.Drawing.Point(135, 90)
        Me.cmbBellOrCardExtractedRel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbBellOrCardExtractedRel1.Name = "cmbBellOrCardExtractedRel1"
        Me.cmbBellOrCardExtractedRel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbBellOrCardExtractedRel1.TabIndex = 190
        '
        'cmbCardPresenceRemCom1
        '
        Me.cmbCardPresenceRemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbCardPresenceRemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardPresenceRemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardPresenceRemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardPresenceRemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbCardPresenceRemCom1.FormattingEnabled = True
        Me.cmbCardPresenceRemCom1.Location = New System.Drawing.Point(379, 59)
        Me.cmbCardPresenceRemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardPresenceRemCom1.Name = "cmbCardPresenceRemCom1"
        Me.cmbCardPresenceRemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbCardPresenceRemCom1.TabIndex = 189
        '
        'cmbCardPresenceRel2
        '
        Me.cmbCardPresenceRel2.BackColor = System.Drawing.Color.Black
        Me.cmbCardPresenceRel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardPresenceRel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardPresenceRel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardPresenceRel2.ForeColor = System.Drawing.Color.White
        Me.cmbCardPresenceRel2.FormattingEnabled = True
        Me.cmbCardPresenceRel2.Location = New System.Drawing.Point(257, 59)
        Me.cmbCardPresenceRel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardPresenceRel2.Name = "cmbCardPresenceRel2"
        Me.cmbCardPresenceRel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbCardPresenceRel2.TabIndex = 188
        '
        'cmbCardPresenceRemCom2
        '
        Me.cmbCardPresenceRemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbCardPresenceRemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardPresenceRemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardPresenceRemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardPresenceRemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbCardPresenceRemCom2.FormattingEnabled = True
        Me.cmbCardPresenceRemCom2.Location = New System.Drawing.Point(501, 59)
        Me.cmbCardPresenceRemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardPresenceRemCom2.Name = "cmbCardPresenceRemCom2"
        Me.cmbCardPresenceRemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbCardPresenceRemCom2.TabIndex = 187
        '
        'cmbCardPresenceRel1
        '
        Me.cmbCardPresenceRel1.BackColor = System.Drawing.Color.Black
        Me.cmbCardPresenceRel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardPresenceRel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardPresenceRel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardPresenceRel1.ForeColor = System.Drawing.Color.White
        Me.cmbCardPresenceRel1.FormattingEnabled = True
        Me.cmbCardPresenceRel1.Location = New System.Drawing.Point(135, 59)
        Me.cmbCardPresenceRel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardPresenceRel1.Name = "cmbCardPresenceRel1"
        Me.cmbCardPresenceRel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbCardPresenceRel1.TabIndex = 186
        '
        'lblCampanello
        '
        Me.lblCampanello.AutoSize = True
        Me.lblCampanello.ForeColor = System.Drawing.Color.Gold
        Me.lblCampanello.Location = New System.Drawing.Point(14, 94)
        Me.lblCampanello.Name = "lblCampanello"
        Me.lblCampanello.Size = New System.Drawing.Size(89, 15)
        Me.lblCampanello.TabIndex = 185
        Me.lblCampanello.Text = "CAMPANELLO:"
        Me.lblCampanello.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Gold
        Me.Label19.Location = New System.Drawing.Point(14, 127)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(105, 15)
        Me.Label19.TabIndex = 184
        Me.Label19.Text = "AVEBUS MSG ON:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Gold
        Me.Label18.Location = New System.Drawing.Point(14, 157)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(109, 15)
        Me.Label18.TabIndex = 183
        Me.Label18.Text = "AVEBUS MSG OFF:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Aqua
        Me.Label17.Location = New System.Drawing.Point(14, 227)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 15)
        Me.Label17.TabIndex = 182
        Me.Label17.Text = "INPUT1:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Aqua
        Me.Label14.Location = New System.Drawing.Point(14, 257)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 15)
        Me.Label14.TabIndex = 181
        Me.Label14.Text = "INPUT2:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCartaPresente
        '
        Me.lblCartaPresente.AutoSize = True
        Me.lblCartaPresente.ForeColor = System.Drawing.Color.Gold
        Me.lblCartaPresente.Location = New System.Drawing.Point(14, 63)
        Me.lblCartaPresente.Name = "lblCartaPresente"
        Me.lblCartaPresente.Size = New System.Drawing.Size(111, 15)
        Me.lblCartaPresente.TabIndex = 180
        Me.lblCartaPresente.Text = "CARTA PRESENTE:"
        Me.lblCartaPresente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReaderOptionsPageInfoDataReq
        '
        Me.btnReaderOptionsPageInfoDataReq.BackColor = System.Drawing.Color.Black
        Me.btnReaderOptionsPageInfoDataReq.Enabled = False
        Me.btnReaderOptionsPageInfoDataReq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReaderOptionsPageInfoDataReq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReaderOptionsPageInfoDataReq.ForeColor = System.Drawing.Color.Yellow
        Me.btnReaderOptionsPageInfoDataReq.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReaderOptionsPageInfoDataReq.Location = New System.Drawing.Point(803, 123)
        Me.btnReaderOptionsPageInfoDataReq.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReaderOptionsPageInfoDataReq.Name = "btnReaderOptionsPageInfoDataReq"
        Me.btnReaderOptionsPageInfoDataReq.Size = New System.Drawing.Size(112, 64)
        Me.btnReaderOptionsPageInfoDataReq.TabIndex = 38
        Me.btnReaderOptionsPageInfoDataReq.Text = "Leggi dati da dispositivo"
        Me.btnReaderOptionsPageInfoDataReq.UseVisualStyleBackColor = False
        '
        'grpReaderOptionsPageDevInfo
        '
        Me.grpReaderOptionsPageDevInfo.BackColor = System.Drawing.Color.Transparent
        Me.grpReaderOptionsPageDevInfo.Controls.Add(Me.lblReaderOptionsPageUidValue)
        Me.grpReaderOptionsPageDevInfo.Controls.Add(Me.lblReaderOptionsPageAveAddressValue)
        Me.grpReaderOptionsPageDevInfo.Controls.Add(Me.lblReaderOptionsPageUabcValue)
        Me.grpReaderOptionsPageDevInfo.Controls.Add(Me.lblReadertOptionsPageUidTitle)
        Me.grpReaderOptionsPageDevInfo.Controls.Add(Me.lblReaderOptionsPageAveAddressTitle)
        Me.grpReaderOptionsPageDevInfo.Controls.Add(Me.lblReaderOptionsPageUabcTitle)
        Me.grpReaderOptionsPageDevInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpReaderOptionsPageDevInfo.ForeColor = System.Drawing.Color.White
        Me.grpReaderOptionsPageDevInfo.Location = New System.Drawing.Point(8, 18)
        Me.grpReaderOptionsPageDevInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.grpReaderOptionsPageDevInfo.Name = "grpReaderOptionsPageDevInfo"
        Me.grpReaderOptionsPageDevInfo.Padding = New System.Windows.Forms.Padding(4)
        Me.grpReaderOptionsPageDevInfo.Size = New System.Drawing.Size(157, 146)
        Me.grpReaderOptionsPageDevInfo.TabIndex = 37
        Me.grpReaderOptionsPageDevInfo.TabStop = False
        Me.grpReaderOptionsPageDevInfo.Text = "Informazioni dispositivo"
        '
        'lblReaderOptionsPageUidValue
        '
        Me.lblReaderOptionsPageUidValue.AutoSize = True
        Me.lblReaderOptionsPageUidValue.Location = New System.Drawing.Point(12, 125)
        Me.lblReaderOptionsPageUidValue.Name = "lblReaderOptionsPageUidValue"
        Me.lblReaderOptionsPageUidValue.Size = New System.Drawing.Size(26, 15)
        Me.lblReaderOptionsPageUidValue.TabIndex = 5
        Me.lblReaderOptionsPageUidValue.Text = "UID"
        Me.lblReaderOptionsPageUidValue.Visible = False
        '
        'lblReaderOptionsPageAveAddressValue
        '
        Me.lblReaderOptionsPageAveAddressValue.AutoSize = True
        Me.lblReaderOptionsPageAveAddressValue.Location = New System.Drawing.Point(9, 80)
        Me.lblReaderOptionsPageAveAddressValue.Name = "lblReaderOptionsPageAveAddressValue"
        Me.lblReaderOptionsPageAveAddressValue.Size = New System.Drawing.Size(99, 15)
        Me.lblReaderOptionsPageAveAddressValue.TabIndex = 4
        Me.lblReaderOptionsPageAveAddressValue.Text = "Indirizzo Avebus"
        '
        'lblReaderOptionsPageUabcValue
        '
        Me.lblReaderOptionsPageUabcValue.AutoSize = True
        Me.lblReaderOptionsPageUabcValue.Location = New System.Drawing.Point(8, 35)
        Me.lblReaderOptionsPageUabcValue.Name = "lblReaderOptionsPageUabcValue"
        Me.lblReaderOptionsPageUabcValue.Size = New System.Drawing.Size(39, 15)
        Me.lblReaderOptionsPageUabcValue.TabIndex = 3
        Me.lblReaderOptionsPageUabcValue.Text = "UABC"
        '
        'lblReadertOptionsPageUidTitle
        '
        Me.lblReadertOptionsPageUidTitle.AutoSize = True
        Me.lblReadertOptionsPageUidTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblReadertOptionsPageUidTitle.Location = New System.Drawing.Point(12, 109)
        Me.lblReadertOptionsPageUidTitle.Name = "lblReadertOptionsPageUidTitle"
        Me.lblReadertOptionsPageUidTitle.Size = New System.Drawing.Size(29, 15)
        Me.lblReadertOptionsPageUidTitle.TabIndex = 2
        Me.lblReadertOptionsPageUidTitle.Text = "UID:"
        Me.lblReadertOptionsPageUidTitle.Visible = False
        '
        'lblReaderOptionsPageAveAddressTitle
        '
        Me.lblReaderOptionsPageAveAddressTitle.AutoSize = True
        Me.lblReaderOptionsPageAveAddressTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblReaderOptionsPageAveAddressTitle.Location = New System.Drawing.Point(8, 63)
        Me.lblReaderOptionsPageAveAddressTitle.Name = "lblReaderOptionsPageAveAddressTitle"
        Me.lblReaderOptionsPageAveAddressTitle.Size = New System.Drawing.Size(102, 15)
        Me.lblReaderOptionsPageAveAddressTitle.TabIndex = 1
        Me.lblReaderOptionsPageAveAddressTitle.Text = "Indirizzo Avebus:"
        '
        'lblReaderOptionsPageUabcTitle
        '
        Me.lblReaderOptionsPageUabcTitle.AutoSize = True
        Me.lblReaderOptionsPageUabcTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblReaderOptionsPageUabcTitle.Location = New System.Drawing.Point(8, 19)
        Me.lblReaderOptionsPageUabcTitle.Name = "lblReaderOptionsPageUabcTitle"
        Me.lblReaderOptionsPageUabcTitle.Size = New System.Drawing.Size(42, 15)
        Me.lblReaderOptionsPageUabcTitle.TabIndex = 0
        Me.lblReaderOptionsPageUabcTitle.Text = "UABC:"
        '
        'frmReaderOptionsPage
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(930, 340)
        Me.Controls.Add(Me.grpReaderOptionsPage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 73)
        Me.MaximumSize = New System.Drawing.Size(930, 340)
        Me.MinimumSize = New System.Drawing.Size(930, 340)
        Me.Name = "frmReaderOptionsPage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Opzioni Lettore Avebus"
        Me.grpReaderSpare.ResumeLayout(False)
        Me.grpReaderOptionsPage.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpReaderOptionsPageDevInfo.ResumeLayout(False)
        Me.grpReaderOptionsPageDevInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
