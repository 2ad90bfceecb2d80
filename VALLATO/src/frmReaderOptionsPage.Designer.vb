Partial Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblApplicaRitardoAveCom2 = New System.Windows.Forms.Label()
        Me.lblApplicaRitardoAveCom1 = New System.Windows.Forms.Label()
        Me.lblApplicaRitardoRel2 = New System.Windows.Forms.Label()
        Me.lblApplicaRitardoRel1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblIgnoraOspiteAveCom1 = New System.Windows.Forms.Label()
        Me.lblIgnoraOspiteRel2 = New System.Windows.Forms.Label()
        Me.lblIgnoraOspiteRel1 = New System.Windows.Forms.Label()
        Me.lblOspitePresente = New System.Windows.Forms.Label()
        Me.btnReaderOptionsPageResetMatrix = New System.Windows.Forms.Button()
        Me.lblRaederOptionsPageProgResult = New System.Windows.Forms.Label()
        Me.btnReaderOptionsPagePageExit = New System.Windows.Forms.Button()
        Me.btnReaderOptionsPageCommand = New System.Windows.Forms.Button()
        Me.grpReaderOptionsPage = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ckbOspitePresCartaPresente = New System.Windows.Forms.CheckBox()
        Me.ckbOspitePresIn2 = New System.Windows.Forms.CheckBox()
        Me.ckbOspitePresIn1 = New System.Windows.Forms.CheckBox()
        Me.ckbOspitePresAveOff = New System.Windows.Forms.CheckBox()
        Me.ckbOspitePresAveOn = New System.Windows.Forms.CheckBox()
        Me.ckbOspitePresCampanello = New System.Windows.Forms.CheckBox()
        Me.ckbDelayCartaPresenteRel2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayCartaPresenteRel1 = New System.Windows.Forms.CheckBox()
        Me.ckbIgnoraOspiteRel1 = New System.Windows.Forms.CheckBox()
        Me.ckbIgnoraOspiteRel2 = New System.Windows.Forms.CheckBox()
        Me.ckbIgnoraOspiteAveCom1 = New System.Windows.Forms.CheckBox()
        Me.ckbIgnoraOspiteAveCom2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayIn2Rel1 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayIn1Rel1 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayAveOffRel1 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayAveOnRel1 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayCampanelloRel1 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayIn2Rel2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayIn1Rel2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayAveOffRel2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayAveOnRel2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayCampanelloRel2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayIn2AvebusCom1 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayIn1AvebusCom1 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayAveOffAvebusCom1 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayAveOnAvebusCom1 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayCampanelloAvebusCom1 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayCartaPresenteAveCom1 = New System.Windows.Forms.CheckBox()
        Me.ckDelayIn2AvebusCom2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayIn1AvebusCom2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayOffAvebusCom2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayAveOnAvebusCom2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayCampanelloAvebusCom2 = New System.Windows.Forms.CheckBox()
        Me.ckbDelayCartaPresenteAveCom2 = New System.Windows.Forms.CheckBox()
        Me.lblReaderOptionsPageUidValue = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblReaderOptionsPageAveAddressValue = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblReaderOptionsPageUabcValue = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblReadertOptionsPageUidTitle = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblReaderOptionsPageAveAddressTitle = New System.Windows.Forms.Label()
        Me.cmbInput2RemCom1 = New System.Windows.Forms.ComboBox()
        Me.lblReaderOptionsPageUabcTitle = New System.Windows.Forms.Label()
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
        Me.lblOspitePresAveOn = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblCartaPresente = New System.Windows.Forms.Label()
        Me.btnReaderOptionsPageInfoDataReq = New System.Windows.Forms.Button()
        Me.lblRitardo = New System.Windows.Forms.Label()
        Me.cmbOspitePresIn2Delay = New System.Windows.Forms.ComboBox()
        Me.cmbOspitePresIn1Delay = New System.Windows.Forms.ComboBox()
        Me.cmbOspitePresAveOffDelay = New System.Windows.Forms.ComboBox()
        Me.cmbOspitePresAveOnDelay = New System.Windows.Forms.ComboBox()
        Me.cmbCampanelloDelay = New System.Windows.Forms.ComboBox()
        Me.cmbCartaPresenteDelay = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpReaderOptionsPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblApplicaRitardoAveCom2
        '
        Me.lblApplicaRitardoAveCom2.AutoSize = True
        Me.lblApplicaRitardoAveCom2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblApplicaRitardoAveCom2.Location = New System.Drawing.Point(752, 69)
        Me.lblApplicaRitardoAveCom2.Name = "lblApplicaRitardoAveCom2"
        Me.lblApplicaRitardoAveCom2.Size = New System.Drawing.Size(49, 30)
        Me.lblApplicaRitardoAveCom2.TabIndex = 265
        Me.lblApplicaRitardoAveCom2.Text = "Applica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ritardo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblApplicaRitardoAveCom2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblApplicaRitardoAveCom1
        '
        Me.lblApplicaRitardoAveCom1.AutoSize = True
        Me.lblApplicaRitardoAveCom1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblApplicaRitardoAveCom1.Location = New System.Drawing.Point(590, 69)
        Me.lblApplicaRitardoAveCom1.Name = "lblApplicaRitardoAveCom1"
        Me.lblApplicaRitardoAveCom1.Size = New System.Drawing.Size(49, 30)
        Me.lblApplicaRitardoAveCom1.TabIndex = 272
        Me.lblApplicaRitardoAveCom1.Text = "Applica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ritardo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblApplicaRitardoRel2
        '
        Me.lblApplicaRitardoRel2.AutoSize = True
        Me.lblApplicaRitardoRel2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblApplicaRitardoRel2.Location = New System.Drawing.Point(429, 69)
        Me.lblApplicaRitardoRel2.Name = "lblApplicaRitardoRel2"
        Me.lblApplicaRitardoRel2.Size = New System.Drawing.Size(49, 30)
        Me.lblApplicaRitardoRel2.TabIndex = 279
        Me.lblApplicaRitardoRel2.Text = "Applica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ritardo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblApplicaRitardoRel1
        '
        Me.lblApplicaRitardoRel1.AutoSize = True
        Me.lblApplicaRitardoRel1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblApplicaRitardoRel1.Location = New System.Drawing.Point(272, 69)
        Me.lblApplicaRitardoRel1.Name = "lblApplicaRitardoRel1"
        Me.lblApplicaRitardoRel1.Size = New System.Drawing.Size(49, 30)
        Me.lblApplicaRitardoRel1.TabIndex = 286
        Me.lblApplicaRitardoRel1.Text = "Applica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ritardo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label6.Location = New System.Drawing.Point(666, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 45)
        Me.Label6.TabIndex = 288
        Me.Label6.Text = "Ignora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ospite" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "presente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIgnoraOspiteAveCom1
        '
        Me.lblIgnoraOspiteAveCom1.AutoSize = True
        Me.lblIgnoraOspiteAveCom1.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblIgnoraOspiteAveCom1.Location = New System.Drawing.Point(512, 62)
        Me.lblIgnoraOspiteAveCom1.Name = "lblIgnoraOspiteAveCom1"
        Me.lblIgnoraOspiteAveCom1.Size = New System.Drawing.Size(58, 45)
        Me.lblIgnoraOspiteAveCom1.TabIndex = 290
        Me.lblIgnoraOspiteAveCom1.Text = "Ignora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ospite" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "presente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblIgnoraOspiteAveCom1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIgnoraOspiteRel2
        '
        Me.lblIgnoraOspiteRel2.AutoSize = True
        Me.lblIgnoraOspiteRel2.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblIgnoraOspiteRel2.Location = New System.Drawing.Point(345, 62)
        Me.lblIgnoraOspiteRel2.Name = "lblIgnoraOspiteRel2"
        Me.lblIgnoraOspiteRel2.Size = New System.Drawing.Size(58, 45)
        Me.lblIgnoraOspiteRel2.TabIndex = 292
        Me.lblIgnoraOspiteRel2.Text = "Ignora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ospite" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "presente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblIgnoraOspiteRel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIgnoraOspiteRel1
        '
        Me.lblIgnoraOspiteRel1.AutoSize = True
        Me.lblIgnoraOspiteRel1.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblIgnoraOspiteRel1.Location = New System.Drawing.Point(193, 62)
        Me.lblIgnoraOspiteRel1.Name = "lblIgnoraOspiteRel1"
        Me.lblIgnoraOspiteRel1.Size = New System.Drawing.Size(58, 45)
        Me.lblIgnoraOspiteRel1.TabIndex = 294
        Me.lblIgnoraOspiteRel1.Text = "Ignora" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ospite" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "presente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblIgnoraOspiteRel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOspitePresente
        '
        Me.lblOspitePresente.AutoSize = True
        Me.lblOspitePresente.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblOspitePresente.Location = New System.Drawing.Point(106, 69)
        Me.lblOspitePresente.Name = "lblOspitePresente"
        Me.lblOspitePresente.Size = New System.Drawing.Size(58, 30)
        Me.lblOspitePresente.TabIndex = 309
        Me.lblOspitePresente.Text = "Ospite" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "presente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblOspitePresente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReaderOptionsPageResetMatrix
        '
        Me.btnReaderOptionsPageResetMatrix.BackColor = System.Drawing.Color.Black
        Me.btnReaderOptionsPageResetMatrix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReaderOptionsPageResetMatrix.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReaderOptionsPageResetMatrix.ForeColor = System.Drawing.Color.AliceBlue
        Me.btnReaderOptionsPageResetMatrix.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReaderOptionsPageResetMatrix.Location = New System.Drawing.Point(363, 296)
        Me.btnReaderOptionsPageResetMatrix.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReaderOptionsPageResetMatrix.Name = "btnReaderOptionsPageResetMatrix"
        Me.btnReaderOptionsPageResetMatrix.Size = New System.Drawing.Size(123, 27)
        Me.btnReaderOptionsPageResetMatrix.TabIndex = 39
        Me.btnReaderOptionsPageResetMatrix.Text = "Reset "
        Me.btnReaderOptionsPageResetMatrix.UseVisualStyleBackColor = False
        '
        'lblRaederOptionsPageProgResult
        '
        Me.lblRaederOptionsPageProgResult.BackColor = System.Drawing.Color.Transparent
        Me.lblRaederOptionsPageProgResult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRaederOptionsPageProgResult.ForeColor = System.Drawing.Color.Red
        Me.lblRaederOptionsPageProgResult.Location = New System.Drawing.Point(56, 306)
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
        Me.btnReaderOptionsPagePageExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReaderOptionsPagePageExit.Location = New System.Drawing.Point(783, 296)
        Me.btnReaderOptionsPagePageExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReaderOptionsPagePageExit.Name = "btnReaderOptionsPagePageExit"
        Me.btnReaderOptionsPagePageExit.Size = New System.Drawing.Size(123, 27)
        Me.btnReaderOptionsPagePageExit.TabIndex = 40
        Me.btnReaderOptionsPagePageExit.Text = "Annulla (Esci)"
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
        Me.btnReaderOptionsPageCommand.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReaderOptionsPageCommand.Location = New System.Drawing.Point(503, 296)
        Me.btnReaderOptionsPageCommand.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReaderOptionsPageCommand.Name = "btnReaderOptionsPageCommand"
        Me.btnReaderOptionsPageCommand.Size = New System.Drawing.Size(123, 27)
        Me.btnReaderOptionsPageCommand.TabIndex = 39
        Me.btnReaderOptionsPageCommand.Text = "Imposta dati"
        Me.btnReaderOptionsPageCommand.UseVisualStyleBackColor = False
        '
        'grpReaderOptionsPage
        '
        Me.grpReaderOptionsPage.BackColor = System.Drawing.Color.Transparent
        Me.grpReaderOptionsPage.Controls.Add(Me.Label1)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblRitardo)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbOspitePresIn2Delay)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbOspitePresIn1Delay)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbOspitePresAveOffDelay)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbOspitePresAveOnDelay)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbCampanelloDelay)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbCartaPresenteDelay)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label21)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label16)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label20)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label15)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblOspitePresente)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbOspitePresCartaPresente)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbOspitePresIn2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbOspitePresIn1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbOspitePresAveOff)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbOspitePresAveOn)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbOspitePresCampanello)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayCartaPresenteRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayCartaPresenteRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblIgnoraOspiteRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbIgnoraOspiteRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblIgnoraOspiteRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbIgnoraOspiteRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblIgnoraOspiteAveCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbIgnoraOspiteAveCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label6)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbIgnoraOspiteAveCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblApplicaRitardoRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayIn2Rel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayIn1Rel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayAveOffRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayAveOnRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayCampanelloRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblApplicaRitardoRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayIn2Rel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayIn1Rel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayAveOffRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayAveOnRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayCampanelloRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblApplicaRitardoAveCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayIn2AvebusCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayIn1AvebusCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayAveOffAvebusCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayAveOnAvebusCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayCampanelloAvebusCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayCartaPresenteAveCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblApplicaRitardoAveCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckDelayIn2AvebusCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayIn1AvebusCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayOffAvebusCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayAveOnAvebusCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayCampanelloAvebusCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.ckbDelayCartaPresenteAveCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblReaderOptionsPageUidValue)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label8)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblReaderOptionsPageAveAddressValue)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label7)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblReaderOptionsPageUabcValue)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label3)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblReadertOptionsPageUidTitle)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label2)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblReaderOptionsPageAveAddressTitle)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbInput2RemCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblReaderOptionsPageUabcTitle)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbInput2Rel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbInput2RemCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbInput2Rel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbInput1RemCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbInput1Rel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbInput1RemCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbInput1Rel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbMsgOffRemCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbMsgOffRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbMsgOffRemCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbMsgOffRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbMsgOnRemCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbMsgOnRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbMsgOnRemCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbMsgOnRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbBellOrCardExtractedRemCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbBellOrCardExtractedRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbBellOrCardExtractedRemCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbBellOrCardExtractedRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbCardPresenceRemCom1)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbCardPresenceRel2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbCardPresenceRemCom2)
        Me.grpReaderOptionsPage.Controls.Add(Me.cmbCardPresenceRel1)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblCampanello)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblOspitePresAveOn)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label18)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label17)
        Me.grpReaderOptionsPage.Controls.Add(Me.Label14)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblCartaPresente)
        Me.grpReaderOptionsPage.Controls.Add(Me.btnReaderOptionsPageResetMatrix)
        Me.grpReaderOptionsPage.Controls.Add(Me.lblRaederOptionsPageProgResult)
        Me.grpReaderOptionsPage.Controls.Add(Me.btnReaderOptionsPagePageExit)
        Me.grpReaderOptionsPage.Controls.Add(Me.btnReaderOptionsPageCommand)
        Me.grpReaderOptionsPage.Controls.Add(Me.btnReaderOptionsPageInfoDataReq)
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
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(639, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(1, 235)
        Me.Label21.TabIndex = 314
        Me.Label21.Text = "Label21"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(321, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(1, 235)
        Me.Label16.TabIndex = 312
        Me.Label16.Text = "Label16"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(480, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(1, 235)
        Me.Label20.TabIndex = 313
        Me.Label20.Text = "Label20"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(163, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(1, 235)
        Me.Label15.TabIndex = 311
        Me.Label15.Text = "Label15"
        '
        'ckbOspitePresCartaPresente
        '
        Me.ckbOspitePresCartaPresente.AutoSize = True
        Me.ckbOspitePresCartaPresente.Location = New System.Drawing.Point(126, 112)
        Me.ckbOspitePresCartaPresente.Name = "ckbOspitePresCartaPresente"
        Me.ckbOspitePresCartaPresente.Size = New System.Drawing.Size(15, 14)
        Me.ckbOspitePresCartaPresente.TabIndex = 308
        Me.ckbOspitePresCartaPresente.UseVisualStyleBackColor = True
        '
        'ckbOspitePresIn2
        '
        Me.ckbOspitePresIn2.AutoSize = True
        Me.ckbOspitePresIn2.Location = New System.Drawing.Point(126, 262)
        Me.ckbOspitePresIn2.Name = "ckbOspitePresIn2"
        Me.ckbOspitePresIn2.Size = New System.Drawing.Size(15, 14)
        Me.ckbOspitePresIn2.TabIndex = 307
        Me.ckbOspitePresIn2.UseVisualStyleBackColor = True
        '
        'ckbOspitePresIn1
        '
        Me.ckbOspitePresIn1.AutoSize = True
        Me.ckbOspitePresIn1.Location = New System.Drawing.Point(126, 232)
        Me.ckbOspitePresIn1.Name = "ckbOspitePresIn1"
        Me.ckbOspitePresIn1.Size = New System.Drawing.Size(15, 14)
        Me.ckbOspitePresIn1.TabIndex = 306
        Me.ckbOspitePresIn1.UseVisualStyleBackColor = True
        '
        'ckbOspitePresAveOff
        '
        Me.ckbOspitePresAveOff.AutoSize = True
        Me.ckbOspitePresAveOff.Location = New System.Drawing.Point(126, 202)
        Me.ckbOspitePresAveOff.Name = "ckbOspitePresAveOff"
        Me.ckbOspitePresAveOff.Size = New System.Drawing.Size(15, 14)
        Me.ckbOspitePresAveOff.TabIndex = 305
        Me.ckbOspitePresAveOff.UseVisualStyleBackColor = True
        '
        'ckbOspitePresAveOn
        '
        Me.ckbOspitePresAveOn.AutoSize = True
        Me.ckbOspitePresAveOn.Location = New System.Drawing.Point(126, 172)
        Me.ckbOspitePresAveOn.Name = "ckbOspitePresAveOn"
        Me.ckbOspitePresAveOn.Size = New System.Drawing.Size(15, 14)
        Me.ckbOspitePresAveOn.TabIndex = 304
        Me.ckbOspitePresAveOn.UseVisualStyleBackColor = True
        '
        'ckbOspitePresCampanello
        '
        Me.ckbOspitePresCampanello.AutoSize = True
        Me.ckbOspitePresCampanello.Location = New System.Drawing.Point(126, 142)
        Me.ckbOspitePresCampanello.Name = "ckbOspitePresCampanello"
        Me.ckbOspitePresCampanello.Size = New System.Drawing.Size(15, 14)
        Me.ckbOspitePresCampanello.TabIndex = 303
        Me.ckbOspitePresCampanello.UseVisualStyleBackColor = True
        '
        'ckbDelayCartaPresenteRel2
        '
        Me.ckbDelayCartaPresenteRel2.AutoSize = True
        Me.ckbDelayCartaPresenteRel2.Location = New System.Drawing.Point(454, 112)
        Me.ckbDelayCartaPresenteRel2.Name = "ckbDelayCartaPresenteRel2"
        Me.ckbDelayCartaPresenteRel2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayCartaPresenteRel2.TabIndex = 296
        Me.ckbDelayCartaPresenteRel2.UseVisualStyleBackColor = True
        '
        'ckbDelayCartaPresenteRel1
        '
        Me.ckbDelayCartaPresenteRel1.AutoSize = True
        Me.ckbDelayCartaPresenteRel1.Location = New System.Drawing.Point(294, 112)
        Me.ckbDelayCartaPresenteRel1.Name = "ckbDelayCartaPresenteRel1"
        Me.ckbDelayCartaPresenteRel1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayCartaPresenteRel1.TabIndex = 295
        Me.ckbDelayCartaPresenteRel1.UseVisualStyleBackColor = True
        '
        'ckbIgnoraOspiteRel1
        '
        Me.ckbIgnoraOspiteRel1.AutoSize = True
        Me.ckbIgnoraOspiteRel1.Location = New System.Drawing.Point(251, 77)
        Me.ckbIgnoraOspiteRel1.Name = "ckbIgnoraOspiteRel1"
        Me.ckbIgnoraOspiteRel1.Size = New System.Drawing.Size(15, 14)
        Me.ckbIgnoraOspiteRel1.TabIndex = 293
        Me.ckbIgnoraOspiteRel1.UseVisualStyleBackColor = True
        '
        'ckbIgnoraOspiteRel2
        '
        Me.ckbIgnoraOspiteRel2.AutoSize = True
        Me.ckbIgnoraOspiteRel2.Location = New System.Drawing.Point(404, 77)
        Me.ckbIgnoraOspiteRel2.Name = "ckbIgnoraOspiteRel2"
        Me.ckbIgnoraOspiteRel2.Size = New System.Drawing.Size(15, 14)
        Me.ckbIgnoraOspiteRel2.TabIndex = 291
        Me.ckbIgnoraOspiteRel2.UseVisualStyleBackColor = True
        '
        'ckbIgnoraOspiteAveCom1
        '
        Me.ckbIgnoraOspiteAveCom1.AutoSize = True
        Me.ckbIgnoraOspiteAveCom1.Location = New System.Drawing.Point(570, 77)
        Me.ckbIgnoraOspiteAveCom1.Name = "ckbIgnoraOspiteAveCom1"
        Me.ckbIgnoraOspiteAveCom1.Size = New System.Drawing.Size(15, 14)
        Me.ckbIgnoraOspiteAveCom1.TabIndex = 289
        Me.ckbIgnoraOspiteAveCom1.UseVisualStyleBackColor = True
        '
        'ckbIgnoraOspiteAveCom2
        '
        Me.ckbIgnoraOspiteAveCom2.AutoSize = True
        Me.ckbIgnoraOspiteAveCom2.Location = New System.Drawing.Point(724, 77)
        Me.ckbIgnoraOspiteAveCom2.Name = "ckbIgnoraOspiteAveCom2"
        Me.ckbIgnoraOspiteAveCom2.Size = New System.Drawing.Size(15, 14)
        Me.ckbIgnoraOspiteAveCom2.TabIndex = 287
        Me.ckbIgnoraOspiteAveCom2.UseVisualStyleBackColor = True
        '
        'ckbDelayIn2Rel1
        '
        Me.ckbDelayIn2Rel1.AutoSize = True
        Me.ckbDelayIn2Rel1.Location = New System.Drawing.Point(294, 262)
        Me.ckbDelayIn2Rel1.Name = "ckbDelayIn2Rel1"
        Me.ckbDelayIn2Rel1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayIn2Rel1.TabIndex = 285
        Me.ckbDelayIn2Rel1.UseVisualStyleBackColor = True
        '
        'ckbDelayIn1Rel1
        '
        Me.ckbDelayIn1Rel1.AutoSize = True
        Me.ckbDelayIn1Rel1.Location = New System.Drawing.Point(294, 232)
        Me.ckbDelayIn1Rel1.Name = "ckbDelayIn1Rel1"
        Me.ckbDelayIn1Rel1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayIn1Rel1.TabIndex = 284
        Me.ckbDelayIn1Rel1.UseVisualStyleBackColor = True
        '
        'ckbDelayAveOffRel1
        '
        Me.ckbDelayAveOffRel1.AutoSize = True
        Me.ckbDelayAveOffRel1.Location = New System.Drawing.Point(294, 202)
        Me.ckbDelayAveOffRel1.Name = "ckbDelayAveOffRel1"
        Me.ckbDelayAveOffRel1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayAveOffRel1.TabIndex = 283
        Me.ckbDelayAveOffRel1.UseVisualStyleBackColor = True
        '
        'ckbDelayAveOnRel1
        '
        Me.ckbDelayAveOnRel1.AutoSize = True
        Me.ckbDelayAveOnRel1.Location = New System.Drawing.Point(294, 172)
        Me.ckbDelayAveOnRel1.Name = "ckbDelayAveOnRel1"
        Me.ckbDelayAveOnRel1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayAveOnRel1.TabIndex = 282
        Me.ckbDelayAveOnRel1.UseVisualStyleBackColor = True
        '
        'ckbDelayCampanelloRel1
        '
        Me.ckbDelayCampanelloRel1.AutoSize = True
        Me.ckbDelayCampanelloRel1.Location = New System.Drawing.Point(294, 142)
        Me.ckbDelayCampanelloRel1.Name = "ckbDelayCampanelloRel1"
        Me.ckbDelayCampanelloRel1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayCampanelloRel1.TabIndex = 281
        Me.ckbDelayCampanelloRel1.UseVisualStyleBackColor = True
        '
        'ckbDelayIn2Rel2
        '
        Me.ckbDelayIn2Rel2.AutoSize = True
        Me.ckbDelayIn2Rel2.Location = New System.Drawing.Point(454, 262)
        Me.ckbDelayIn2Rel2.Name = "ckbDelayIn2Rel2"
        Me.ckbDelayIn2Rel2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayIn2Rel2.TabIndex = 278
        Me.ckbDelayIn2Rel2.UseVisualStyleBackColor = True
        '
        'ckbDelayIn1Rel2
        '
        Me.ckbDelayIn1Rel2.AutoSize = True
        Me.ckbDelayIn1Rel2.Location = New System.Drawing.Point(454, 232)
        Me.ckbDelayIn1Rel2.Name = "ckbDelayIn1Rel2"
        Me.ckbDelayIn1Rel2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayIn1Rel2.TabIndex = 277
        Me.ckbDelayIn1Rel2.UseVisualStyleBackColor = True
        '
        'ckbDelayAveOffRel2
        '
        Me.ckbDelayAveOffRel2.AutoSize = True
        Me.ckbDelayAveOffRel2.Location = New System.Drawing.Point(454, 202)
        Me.ckbDelayAveOffRel2.Name = "ckbDelayAveOffRel2"
        Me.ckbDelayAveOffRel2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayAveOffRel2.TabIndex = 276
        Me.ckbDelayAveOffRel2.UseVisualStyleBackColor = True
        '
        'ckbDelayAveOnRel2
        '
        Me.ckbDelayAveOnRel2.AutoSize = True
        Me.ckbDelayAveOnRel2.Location = New System.Drawing.Point(454, 172)
        Me.ckbDelayAveOnRel2.Name = "ckbDelayAveOnRel2"
        Me.ckbDelayAveOnRel2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayAveOnRel2.TabIndex = 275
        Me.ckbDelayAveOnRel2.UseVisualStyleBackColor = True
        '
        'ckbDelayCampanelloRel2
        '
        Me.ckbDelayCampanelloRel2.AutoSize = True
        Me.ckbDelayCampanelloRel2.Location = New System.Drawing.Point(454, 142)
        Me.ckbDelayCampanelloRel2.Name = "ckbDelayCampanelloRel2"
        Me.ckbDelayCampanelloRel2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayCampanelloRel2.TabIndex = 274
        Me.ckbDelayCampanelloRel2.UseVisualStyleBackColor = True
        '
        'ckbDelayIn2AvebusCom1
        '
        Me.ckbDelayIn2AvebusCom1.AutoSize = True
        Me.ckbDelayIn2AvebusCom1.Location = New System.Drawing.Point(612, 262)
        Me.ckbDelayIn2AvebusCom1.Name = "ckbDelayIn2AvebusCom1"
        Me.ckbDelayIn2AvebusCom1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayIn2AvebusCom1.TabIndex = 271
        Me.ckbDelayIn2AvebusCom1.UseVisualStyleBackColor = True
        '
        'ckbDelayIn1AvebusCom1
        '
        Me.ckbDelayIn1AvebusCom1.AutoSize = True
        Me.ckbDelayIn1AvebusCom1.Location = New System.Drawing.Point(612, 232)
        Me.ckbDelayIn1AvebusCom1.Name = "ckbDelayIn1AvebusCom1"
        Me.ckbDelayIn1AvebusCom1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayIn1AvebusCom1.TabIndex = 270
        Me.ckbDelayIn1AvebusCom1.UseVisualStyleBackColor = True
        '
        'ckbDelayAveOffAvebusCom1
        '
        Me.ckbDelayAveOffAvebusCom1.AutoSize = True
        Me.ckbDelayAveOffAvebusCom1.Location = New System.Drawing.Point(612, 202)
        Me.ckbDelayAveOffAvebusCom1.Name = "ckbDelayAveOffAvebusCom1"
        Me.ckbDelayAveOffAvebusCom1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayAveOffAvebusCom1.TabIndex = 269
        Me.ckbDelayAveOffAvebusCom1.UseVisualStyleBackColor = True
        '
        'ckbDelayAveOnAvebusCom1
        '
        Me.ckbDelayAveOnAvebusCom1.AutoSize = True
        Me.ckbDelayAveOnAvebusCom1.Location = New System.Drawing.Point(612, 172)
        Me.ckbDelayAveOnAvebusCom1.Name = "ckbDelayAveOnAvebusCom1"
        Me.ckbDelayAveOnAvebusCom1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayAveOnAvebusCom1.TabIndex = 268
        Me.ckbDelayAveOnAvebusCom1.UseVisualStyleBackColor = True
        '
        'ckbDelayCampanelloAvebusCom1
        '
        Me.ckbDelayCampanelloAvebusCom1.AutoSize = True
        Me.ckbDelayCampanelloAvebusCom1.Location = New System.Drawing.Point(612, 142)
        Me.ckbDelayCampanelloAvebusCom1.Name = "ckbDelayCampanelloAvebusCom1"
        Me.ckbDelayCampanelloAvebusCom1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayCampanelloAvebusCom1.TabIndex = 267
        Me.ckbDelayCampanelloAvebusCom1.UseVisualStyleBackColor = True
        '
        'ckbDelayCartaPresenteAveCom1
        '
        Me.ckbDelayCartaPresenteAveCom1.AutoSize = True
        Me.ckbDelayCartaPresenteAveCom1.Location = New System.Drawing.Point(612, 112)
        Me.ckbDelayCartaPresenteAveCom1.Name = "ckbDelayCartaPresenteAveCom1"
        Me.ckbDelayCartaPresenteAveCom1.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayCartaPresenteAveCom1.TabIndex = 266
        Me.ckbDelayCartaPresenteAveCom1.UseVisualStyleBackColor = True
        '
        'ckDelayIn2AvebusCom2
        '
        Me.ckDelayIn2AvebusCom2.AutoSize = True
        Me.ckDelayIn2AvebusCom2.Location = New System.Drawing.Point(769, 262)
        Me.ckDelayIn2AvebusCom2.Name = "ckDelayIn2AvebusCom2"
        Me.ckDelayIn2AvebusCom2.Size = New System.Drawing.Size(15, 14)
        Me.ckDelayIn2AvebusCom2.TabIndex = 264
        Me.ckDelayIn2AvebusCom2.UseVisualStyleBackColor = True
        '
        'ckbDelayIn1AvebusCom2
        '
        Me.ckbDelayIn1AvebusCom2.AutoSize = True
        Me.ckbDelayIn1AvebusCom2.Location = New System.Drawing.Point(769, 232)
        Me.ckbDelayIn1AvebusCom2.Name = "ckbDelayIn1AvebusCom2"
        Me.ckbDelayIn1AvebusCom2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayIn1AvebusCom2.TabIndex = 263
        Me.ckbDelayIn1AvebusCom2.UseVisualStyleBackColor = True
        '
        'ckbDelayOffAvebusCom2
        '
        Me.ckbDelayOffAvebusCom2.AutoSize = True
        Me.ckbDelayOffAvebusCom2.Location = New System.Drawing.Point(769, 202)
        Me.ckbDelayOffAvebusCom2.Name = "ckbDelayOffAvebusCom2"
        Me.ckbDelayOffAvebusCom2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayOffAvebusCom2.TabIndex = 262
        Me.ckbDelayOffAvebusCom2.UseVisualStyleBackColor = True
        '
        'ckbDelayAveOnAvebusCom2
        '
        Me.ckbDelayAveOnAvebusCom2.AutoSize = True
        Me.ckbDelayAveOnAvebusCom2.Location = New System.Drawing.Point(769, 172)
        Me.ckbDelayAveOnAvebusCom2.Name = "ckbDelayAveOnAvebusCom2"
        Me.ckbDelayAveOnAvebusCom2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayAveOnAvebusCom2.TabIndex = 261
        Me.ckbDelayAveOnAvebusCom2.UseVisualStyleBackColor = True
        '
        'ckbDelayCampanelloAvebusCom2
        '
        Me.ckbDelayCampanelloAvebusCom2.AutoSize = True
        Me.ckbDelayCampanelloAvebusCom2.Location = New System.Drawing.Point(769, 142)
        Me.ckbDelayCampanelloAvebusCom2.Name = "ckbDelayCampanelloAvebusCom2"
        Me.ckbDelayCampanelloAvebusCom2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayCampanelloAvebusCom2.TabIndex = 260
        Me.ckbDelayCampanelloAvebusCom2.UseVisualStyleBackColor = True
        '
        'ckbDelayCartaPresenteAveCom2
        '
        Me.ckbDelayCartaPresenteAveCom2.AutoSize = True
        Me.ckbDelayCartaPresenteAveCom2.Location = New System.Drawing.Point(769, 112)
        Me.ckbDelayCartaPresenteAveCom2.Name = "ckbDelayCartaPresenteAveCom2"
        Me.ckbDelayCartaPresenteAveCom2.Size = New System.Drawing.Size(15, 14)
        Me.ckbDelayCartaPresenteAveCom2.TabIndex = 259
        Me.ckbDelayCartaPresenteAveCom2.UseVisualStyleBackColor = True
        '
        'lblReaderOptionsPageUidValue
        '
        Me.lblReaderOptionsPageUidValue.AutoSize = True
        Me.lblReaderOptionsPageUidValue.Location = New System.Drawing.Point(56, 44)
        Me.lblReaderOptionsPageUidValue.Name = "lblReaderOptionsPageUidValue"
        Me.lblReaderOptionsPageUidValue.Size = New System.Drawing.Size(26, 15)
        Me.lblReaderOptionsPageUidValue.TabIndex = 224
        Me.lblReaderOptionsPageUidValue.Text = "UID"
        Me.lblReaderOptionsPageUidValue.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(675, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 15)
        Me.Label8.TabIndex = 258
        Me.Label8.Text = "AveBus Com.2"
        '
        'lblReaderOptionsPageAveAddressValue
        '
        Me.lblReaderOptionsPageAveAddressValue.AutoSize = True
        Me.lblReaderOptionsPageAveAddressValue.Location = New System.Drawing.Point(223, 19)
        Me.lblReaderOptionsPageAveAddressValue.Name = "lblReaderOptionsPageAveAddressValue"
        Me.lblReaderOptionsPageAveAddressValue.Size = New System.Drawing.Size(99, 15)
        Me.lblReaderOptionsPageAveAddressValue.TabIndex = 223
        Me.lblReaderOptionsPageAveAddressValue.Text = "Indirizzo Avebus"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(523, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 15)
        Me.Label7.TabIndex = 257
        Me.Label7.Text = "AveBus Com.1"
        '
        'lblReaderOptionsPageUabcValue
        '
        Me.lblReaderOptionsPageUabcValue.AutoSize = True
        Me.lblReaderOptionsPageUabcValue.Location = New System.Drawing.Point(56, 19)
        Me.lblReaderOptionsPageUabcValue.Name = "lblReaderOptionsPageUabcValue"
        Me.lblReaderOptionsPageUabcValue.Size = New System.Drawing.Size(39, 15)
        Me.lblReaderOptionsPageUabcValue.TabIndex = 222
        Me.lblReaderOptionsPageUabcValue.Text = "UABC"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(391, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 15)
        Me.Label3.TabIndex = 256
        Me.Label3.Text = "Relay 2"
        '
        'lblReadertOptionsPageUidTitle
        '
        Me.lblReadertOptionsPageUidTitle.AutoSize = True
        Me.lblReadertOptionsPageUidTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblReadertOptionsPageUidTitle.Location = New System.Drawing.Point(7, 44)
        Me.lblReadertOptionsPageUidTitle.Name = "lblReadertOptionsPageUidTitle"
        Me.lblReadertOptionsPageUidTitle.Size = New System.Drawing.Size(29, 15)
        Me.lblReadertOptionsPageUidTitle.TabIndex = 221
        Me.lblReadertOptionsPageUidTitle.Text = "UID:"
        Me.lblReadertOptionsPageUidTitle.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(228, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 15)
        Me.Label2.TabIndex = 255
        Me.Label2.Text = "Relay 1"
        '
        'lblReaderOptionsPageAveAddressTitle
        '
        Me.lblReaderOptionsPageAveAddressTitle.AutoSize = True
        Me.lblReaderOptionsPageAveAddressTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblReaderOptionsPageAveAddressTitle.Location = New System.Drawing.Point(115, 18)
        Me.lblReaderOptionsPageAveAddressTitle.Name = "lblReaderOptionsPageAveAddressTitle"
        Me.lblReaderOptionsPageAveAddressTitle.Size = New System.Drawing.Size(102, 15)
        Me.lblReaderOptionsPageAveAddressTitle.TabIndex = 220
        Me.lblReaderOptionsPageAveAddressTitle.Text = "Indirizzo Avebus:"
        '
        'cmbInput2RemCom1
        '
        Me.cmbInput2RemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbInput2RemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput2RemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput2RemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput2RemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbInput2RemCom1.FormattingEnabled = True
        Me.cmbInput2RemCom1.Location = New System.Drawing.Point(487, 258)
        Me.cmbInput2RemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput2RemCom1.Name = "cmbInput2RemCom1"
        Me.cmbInput2RemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput2RemCom1.TabIndex = 254
        '
        'lblReaderOptionsPageUabcTitle
        '
        Me.lblReaderOptionsPageUabcTitle.AutoSize = True
        Me.lblReaderOptionsPageUabcTitle.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblReaderOptionsPageUabcTitle.Location = New System.Drawing.Point(7, 19)
        Me.lblReaderOptionsPageUabcTitle.Name = "lblReaderOptionsPageUabcTitle"
        Me.lblReaderOptionsPageUabcTitle.Size = New System.Drawing.Size(42, 15)
        Me.lblReaderOptionsPageUabcTitle.TabIndex = 219
        Me.lblReaderOptionsPageUabcTitle.Text = "UABC:"
        '
        'cmbInput2Rel2
        '
        Me.cmbInput2Rel2.BackColor = System.Drawing.Color.Black
        Me.cmbInput2Rel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput2Rel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput2Rel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput2Rel2.ForeColor = System.Drawing.Color.White
        Me.cmbInput2Rel2.FormattingEnabled = True
        Me.cmbInput2Rel2.Location = New System.Drawing.Point(330, 258)
        Me.cmbInput2Rel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput2Rel2.Name = "cmbInput2Rel2"
        Me.cmbInput2Rel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput2Rel2.TabIndex = 253
        '
        'cmbInput2RemCom2
        '
        Me.cmbInput2RemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbInput2RemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput2RemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput2RemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput2RemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbInput2RemCom2.FormattingEnabled = True
        Me.cmbInput2RemCom2.Location = New System.Drawing.Point(648, 258)
        Me.cmbInput2RemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput2RemCom2.Name = "cmbInput2RemCom2"
        Me.cmbInput2RemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput2RemCom2.TabIndex = 252
        '
        'cmbInput2Rel1
        '
        Me.cmbInput2Rel1.BackColor = System.Drawing.Color.Black
        Me.cmbInput2Rel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput2Rel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput2Rel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput2Rel1.ForeColor = System.Drawing.Color.White
        Me.cmbInput2Rel1.FormattingEnabled = True
        Me.cmbInput2Rel1.Location = New System.Drawing.Point(171, 258)
        Me.cmbInput2Rel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput2Rel1.Name = "cmbInput2Rel1"
        Me.cmbInput2Rel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput2Rel1.TabIndex = 251
        '
        'cmbInput1RemCom1
        '
        Me.cmbInput1RemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbInput1RemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput1RemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput1RemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput1RemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbInput1RemCom1.FormattingEnabled = True
        Me.cmbInput1RemCom1.Location = New System.Drawing.Point(487, 228)
        Me.cmbInput1RemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput1RemCom1.Name = "cmbInput1RemCom1"
        Me.cmbInput1RemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput1RemCom1.TabIndex = 250
        '
        'cmbInput1Rel2
        '
        Me.cmbInput1Rel2.BackColor = System.Drawing.Color.Black
        Me.cmbInput1Rel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput1Rel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput1Rel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput1Rel2.ForeColor = System.Drawing.Color.White
        Me.cmbInput1Rel2.FormattingEnabled = True
        Me.cmbInput1Rel2.Location = New System.Drawing.Point(330, 228)
        Me.cmbInput1Rel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput1Rel2.Name = "cmbInput1Rel2"
        Me.cmbInput1Rel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput1Rel2.TabIndex = 249
        '
        'cmbInput1RemCom2
        '
        Me.cmbInput1RemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbInput1RemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput1RemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput1RemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput1RemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbInput1RemCom2.FormattingEnabled = True
        Me.cmbInput1RemCom2.Location = New System.Drawing.Point(648, 228)
        Me.cmbInput1RemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput1RemCom2.Name = "cmbInput1RemCom2"
        Me.cmbInput1RemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput1RemCom2.TabIndex = 248
        '
        'cmbInput1Rel1
        '
        Me.cmbInput1Rel1.BackColor = System.Drawing.Color.Black
        Me.cmbInput1Rel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInput1Rel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbInput1Rel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbInput1Rel1.ForeColor = System.Drawing.Color.White
        Me.cmbInput1Rel1.FormattingEnabled = True
        Me.cmbInput1Rel1.Location = New System.Drawing.Point(171, 228)
        Me.cmbInput1Rel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbInput1Rel1.Name = "cmbInput1Rel1"
        Me.cmbInput1Rel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbInput1Rel1.TabIndex = 247
        '
        'cmbMsgOffRemCom1
        '
        Me.cmbMsgOffRemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOffRemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOffRemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOffRemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOffRemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOffRemCom1.FormattingEnabled = True
        Me.cmbMsgOffRemCom1.Location = New System.Drawing.Point(487, 198)
        Me.cmbMsgOffRemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOffRemCom1.Name = "cmbMsgOffRemCom1"
        Me.cmbMsgOffRemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOffRemCom1.TabIndex = 246
        '
        'cmbMsgOffRel2
        '
        Me.cmbMsgOffRel2.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOffRel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOffRel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOffRel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOffRel2.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOffRel2.FormattingEnabled = True
        Me.cmbMsgOffRel2.Location = New System.Drawing.Point(330, 198)
        Me.cmbMsgOffRel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOffRel2.Name = "cmbMsgOffRel2"
        Me.cmbMsgOffRel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOffRel2.TabIndex = 245
        '
        'cmbMsgOffRemCom2
        '
        Me.cmbMsgOffRemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOffRemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOffRemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOffRemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOffRemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOffRemCom2.FormattingEnabled = True
        Me.cmbMsgOffRemCom2.Location = New System.Drawing.Point(648, 198)
        Me.cmbMsgOffRemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOffRemCom2.Name = "cmbMsgOffRemCom2"
        Me.cmbMsgOffRemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOffRemCom2.TabIndex = 244
        '
        'cmbMsgOffRel1
        '
        Me.cmbMsgOffRel1.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOffRel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOffRel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOffRel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOffRel1.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOffRel1.FormattingEnabled = True
        Me.cmbMsgOffRel1.Location = New System.Drawing.Point(171, 198)
        Me.cmbMsgOffRel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOffRel1.Name = "cmbMsgOffRel1"
        Me.cmbMsgOffRel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOffRel1.TabIndex = 243
        '
        'cmbMsgOnRemCom1
        '
        Me.cmbMsgOnRemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOnRemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOnRemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOnRemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOnRemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOnRemCom1.FormattingEnabled = True
        Me.cmbMsgOnRemCom1.Location = New System.Drawing.Point(487, 168)
        Me.cmbMsgOnRemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOnRemCom1.Name = "cmbMsgOnRemCom1"
        Me.cmbMsgOnRemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOnRemCom1.TabIndex = 242
        '
        'cmbMsgOnRel2
        '
        Me.cmbMsgOnRel2.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOnRel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOnRel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOnRel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOnRel2.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOnRel2.FormattingEnabled = True
        Me.cmbMsgOnRel2.Location = New System.Drawing.Point(330, 168)
        Me.cmbMsgOnRel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOnRel2.Name = "cmbMsgOnRel2"
        Me.cmbMsgOnRel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOnRel2.TabIndex = 241
        '
        'cmbMsgOnRemCom2
        '
        Me.cmbMsgOnRemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOnRemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOnRemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOnRemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOnRemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOnRemCom2.FormattingEnabled = True
        Me.cmbMsgOnRemCom2.Location = New System.Drawing.Point(648, 168)
        Me.cmbMsgOnRemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOnRemCom2.Name = "cmbMsgOnRemCom2"
        Me.cmbMsgOnRemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOnRemCom2.TabIndex = 240
        '
        'cmbMsgOnRel1
        '
        Me.cmbMsgOnRel1.BackColor = System.Drawing.Color.Black
        Me.cmbMsgOnRel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMsgOnRel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbMsgOnRel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMsgOnRel1.ForeColor = System.Drawing.Color.White
        Me.cmbMsgOnRel1.FormattingEnabled = True
        Me.cmbMsgOnRel1.Location = New System.Drawing.Point(171, 168)
        Me.cmbMsgOnRel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbMsgOnRel1.Name = "cmbMsgOnRel1"
        Me.cmbMsgOnRel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbMsgOnRel1.TabIndex = 239
        '
        'cmbBellOrCardExtractedRemCom1
        '
        Me.cmbBellOrCardExtractedRemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbBellOrCardExtractedRemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBellOrCardExtractedRemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBellOrCardExtractedRemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBellOrCardExtractedRemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbBellOrCardExtractedRemCom1.FormattingEnabled = True
        Me.cmbBellOrCardExtractedRemCom1.Location = New System.Drawing.Point(487, 138)
        Me.cmbBellOrCardExtractedRemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbBellOrCardExtractedRemCom1.Name = "cmbBellOrCardExtractedRemCom1"
        Me.cmbBellOrCardExtractedRemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbBellOrCardExtractedRemCom1.TabIndex = 238
        '
        'cmbBellOrCardExtractedRel2
        '
        Me.cmbBellOrCardExtractedRel2.BackColor = System.Drawing.Color.Black
        Me.cmbBellOrCardExtractedRel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBellOrCardExtractedRel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBellOrCardExtractedRel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBellOrCardExtractedRel2.ForeColor = System.Drawing.Color.White
        Me.cmbBellOrCardExtractedRel2.FormattingEnabled = True
        Me.cmbBellOrCardExtractedRel2.Location = New System.Drawing.Point(330, 138)
        Me.cmbBellOrCardExtractedRel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbBellOrCardExtractedRel2.Name = "cmbBellOrCardExtractedRel2"
        Me.cmbBellOrCardExtractedRel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbBellOrCardExtractedRel2.TabIndex = 237
        '
        'cmbBellOrCardExtractedRemCom2
        '
        Me.cmbBellOrCardExtractedRemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbBellOrCardExtractedRemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBellOrCardExtractedRemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBellOrCardExtractedRemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBellOrCardExtractedRemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbBellOrCardExtractedRemCom2.FormattingEnabled = True
        Me.cmbBellOrCardExtractedRemCom2.Location = New System.Drawing.Point(648, 138)
        Me.cmbBellOrCardExtractedRemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbBellOrCardExtractedRemCom2.Name = "cmbBellOrCardExtractedRemCom2"
        Me.cmbBellOrCardExtractedRemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbBellOrCardExtractedRemCom2.TabIndex = 236
        '
        'cmbBellOrCardExtractedRel1
        '
        Me.cmbBellOrCardExtractedRel1.BackColor = System.Drawing.Color.Black
        Me.cmbBellOrCardExtractedRel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBellOrCardExtractedRel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbBellOrCardExtractedRel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBellOrCardExtractedRel1.ForeColor = System.Drawing.Color.White
        Me.cmbBellOrCardExtractedRel1.FormattingEnabled = True
        Me.cmbBellOrCardExtractedRel1.Location = New System.Drawing.Point(171, 138)
        Me.cmbBellOrCardExtractedRel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbBellOrCardExtractedRel1.Name = "cmbBellOrCardExtractedRel1"
        Me.cmbBellOrCardExtractedRel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbBellOrCardExtractedRel1.TabIndex = 235
        '
        'cmbCardPresenceRemCom1
        '
        Me.cmbCardPresenceRemCom1.BackColor = System.Drawing.Color.Black
        Me.cmbCardPresenceRemCom1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardPresenceRemCom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardPresenceRemCom1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardPresenceRemCom1.ForeColor = System.Drawing.Color.White
        Me.cmbCardPresenceRemCom1.FormattingEnabled = True
        Me.cmbCardPresenceRemCom1.Location = New System.Drawing.Point(489, 108)
        Me.cmbCardPresenceRemCom1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardPresenceRemCom1.Name = "cmbCardPresenceRemCom1"
        Me.cmbCardPresenceRemCom1.Size = New System.Drawing.Size(115, 23)
        Me.cmbCardPresenceRemCom1.TabIndex = 234
        '
        'cmbCardPresenceRel2
        '
        Me.cmbCardPresenceRel2.BackColor = System.Drawing.Color.Black
        Me.cmbCardPresenceRel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardPresenceRel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardPresenceRel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardPresenceRel2.ForeColor = System.Drawing.Color.White
        Me.cmbCardPresenceRel2.FormattingEnabled = True
        Me.cmbCardPresenceRel2.Location = New System.Drawing.Point(330, 108)
        Me.cmbCardPresenceRel2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardPresenceRel2.Name = "cmbCardPresenceRel2"
        Me.cmbCardPresenceRel2.Size = New System.Drawing.Size(115, 23)
        Me.cmbCardPresenceRel2.TabIndex = 233
        '
        'cmbCardPresenceRemCom2
        '
        Me.cmbCardPresenceRemCom2.BackColor = System.Drawing.Color.Black
        Me.cmbCardPresenceRemCom2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardPresenceRemCom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardPresenceRemCom2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardPresenceRemCom2.ForeColor = System.Drawing.Color.White
        Me.cmbCardPresenceRemCom2.FormattingEnabled = True
        Me.cmbCardPresenceRemCom2.Location = New System.Drawing.Point(648, 108)
        Me.cmbCardPresenceRemCom2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardPresenceRemCom2.Name = "cmbCardPresenceRemCom2"
        Me.cmbCardPresenceRemCom2.Size = New System.Drawing.Size(115, 23)
        Me.cmbCardPresenceRemCom2.TabIndex = 232
        '
        'cmbCardPresenceRel1
        '
        Me.cmbCardPresenceRel1.BackColor = System.Drawing.Color.Black
        Me.cmbCardPresenceRel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardPresenceRel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCardPresenceRel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardPresenceRel1.ForeColor = System.Drawing.Color.White
        Me.cmbCardPresenceRel1.FormattingEnabled = True
        Me.cmbCardPresenceRel1.Location = New System.Drawing.Point(171, 108)
        Me.cmbCardPresenceRel1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCardPresenceRel1.Name = "cmbCardPresenceRel1"
        Me.cmbCardPresenceRel1.Size = New System.Drawing.Size(115, 23)
        Me.cmbCardPresenceRel1.TabIndex = 231
        '
        'lblCampanello
        '
        Me.lblCampanello.AutoSize = True
        Me.lblCampanello.ForeColor = System.Drawing.Color.Gold
        Me.lblCampanello.Location = New System.Drawing.Point(6, 142)
        Me.lblCampanello.Name = "lblCampanello"
        Me.lblCampanello.Size = New System.Drawing.Size(89, 15)
        Me.lblCampanello.TabIndex = 230
        Me.lblCampanello.Text = "CAMPANELLO:"
        Me.lblCampanello.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOspitePresAveOn
        '
        Me.lblOspitePresAveOn.AutoSize = True
        Me.lblOspitePresAveOn.ForeColor = System.Drawing.Color.Gold
        Me.lblOspitePresAveOn.Location = New System.Drawing.Point(6, 172)
        Me.lblOspitePresAveOn.Name = "lblOspitePresAveOn"
        Me.lblOspitePresAveOn.Size = New System.Drawing.Size(105, 15)
        Me.lblOspitePresAveOn.TabIndex = 229
        Me.lblOspitePresAveOn.Text = "AVEBUS MSG ON:"
        Me.lblOspitePresAveOn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Gold
        Me.Label18.Location = New System.Drawing.Point(6, 202)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(109, 15)
        Me.Label18.TabIndex = 228
        Me.Label18.Text = "AVEBUS MSG OFF:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Aqua
        Me.Label17.Location = New System.Drawing.Point(6, 232)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 15)
        Me.Label17.TabIndex = 227
        Me.Label17.Text = "INPUT1:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Aqua
        Me.Label14.Location = New System.Drawing.Point(6, 262)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 15)
        Me.Label14.TabIndex = 226
        Me.Label14.Text = "INPUT2:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCartaPresente
        '
        Me.lblCartaPresente.AutoSize = True
        Me.lblCartaPresente.ForeColor = System.Drawing.Color.Gold
        Me.lblCartaPresente.Location = New System.Drawing.Point(6, 112)
        Me.lblCartaPresente.Name = "lblCartaPresente"
        Me.lblCartaPresente.Size = New System.Drawing.Size(111, 15)
        Me.lblCartaPresente.TabIndex = 225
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
        Me.btnReaderOptionsPageInfoDataReq.Location = New System.Drawing.Point(643, 296)
        Me.btnReaderOptionsPageInfoDataReq.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReaderOptionsPageInfoDataReq.Name = "btnReaderOptionsPageInfoDataReq"
        Me.btnReaderOptionsPageInfoDataReq.Size = New System.Drawing.Size(123, 27)
        Me.btnReaderOptionsPageInfoDataReq.TabIndex = 38
        Me.btnReaderOptionsPageInfoDataReq.Text = "Leggi dati"
        Me.btnReaderOptionsPageInfoDataReq.UseVisualStyleBackColor = False
        '
        'lblRitardo
        '
        Me.lblRitardo.AutoSize = True
        Me.lblRitardo.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblRitardo.Location = New System.Drawing.Point(835, 77)
        Me.lblRitardo.Name = "lblRitardo"
        Me.lblRitardo.Size = New System.Drawing.Size(48, 15)
        Me.lblRitardo.TabIndex = 321
        Me.lblRitardo.Text = "Ritardo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmbOspitePresIn2Delay
        '
        Me.cmbOspitePresIn2Delay.BackColor = System.Drawing.Color.Black
        Me.cmbOspitePresIn2Delay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOspitePresIn2Delay.Enabled = False
        Me.cmbOspitePresIn2Delay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbOspitePresIn2Delay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOspitePresIn2Delay.ForeColor = System.Drawing.Color.White
        Me.cmbOspitePresIn2Delay.FormattingEnabled = True
        Me.cmbOspitePresIn2Delay.Location = New System.Drawing.Point(806, 258)
        Me.cmbOspitePresIn2Delay.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbOspitePresIn2Delay.Name = "cmbOspitePresIn2Delay"
        Me.cmbOspitePresIn2Delay.Size = New System.Drawing.Size(109, 23)
        Me.cmbOspitePresIn2Delay.TabIndex = 320
        '
        'cmbOspitePresIn1Delay
        '
        Me.cmbOspitePresIn1Delay.BackColor = System.Drawing.Color.Black
        Me.cmbOspitePresIn1Delay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOspitePresIn1Delay.Enabled = False
        Me.cmbOspitePresIn1Delay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbOspitePresIn1Delay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOspitePresIn1Delay.ForeColor = System.Drawing.Color.White
        Me.cmbOspitePresIn1Delay.FormattingEnabled = True
        Me.cmbOspitePresIn1Delay.Location = New System.Drawing.Point(806, 228)
        Me.cmbOspitePresIn1Delay.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbOspitePresIn1Delay.Name = "cmbOspitePresIn1Delay"
        Me.cmbOspitePresIn1Delay.Size = New System.Drawing.Size(109, 23)
        Me.cmbOspitePresIn1Delay.TabIndex = 319
        '
        'cmbOspitePresAveOffDelay
        '
        Me.cmbOspitePresAveOffDelay.BackColor = System.Drawing.Color.Black
        Me.cmbOspitePresAveOffDelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOspitePresAveOffDelay.Enabled = False
        Me.cmbOspitePresAveOffDelay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbOspitePresAveOffDelay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOspitePresAveOffDelay.ForeColor = System.Drawing.Color.White
        Me.cmbOspitePresAveOffDelay.FormattingEnabled = True
        Me.cmbOspitePresAveOffDelay.Location = New System.Drawing.Point(806, 198)
        Me.cmbOspitePresAveOffDelay.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbOspitePresAveOffDelay.Name = "cmbOspitePresAveOffDelay"
        Me.cmbOspitePresAveOffDelay.Size = New System.Drawing.Size(109, 23)
        Me.cmbOspitePresAveOffDelay.TabIndex = 318
        '
        'cmbOspitePresAveOnDelay
        '
        Me.cmbOspitePresAveOnDelay.BackColor = System.Drawing.Color.Black
        Me.cmbOspitePresAveOnDelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOspitePresAveOnDelay.Enabled = False
        Me.cmbOspitePresAveOnDelay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbOspitePresAveOnDelay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOspitePresAveOnDelay.ForeColor = System.Drawing.Color.White
        Me.cmbOspitePresAveOnDelay.FormattingEnabled = True
        Me.cmbOspitePresAveOnDelay.Location = New System.Drawing.Point(806, 168)
        Me.cmbOspitePresAveOnDelay.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbOspitePresAveOnDelay.Name = "cmbOspitePresAveOnDelay"
        Me.cmbOspitePresAveOnDelay.Size = New System.Drawing.Size(109, 23)
        Me.cmbOspitePresAveOnDelay.TabIndex = 317
        '
        'cmbCampanelloDelay
        '
        Me.cmbCampanelloDelay.BackColor = System.Drawing.Color.Black
        Me.cmbCampanelloDelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCampanelloDelay.Enabled = False
        Me.cmbCampanelloDelay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCampanelloDelay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCampanelloDelay.ForeColor = System.Drawing.Color.White
        Me.cmbCampanelloDelay.FormattingEnabled = True
        Me.cmbCampanelloDelay.Location = New System.Drawing.Point(806, 138)
        Me.cmbCampanelloDelay.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCampanelloDelay.Name = "cmbCampanelloDelay"
        Me.cmbCampanelloDelay.Size = New System.Drawing.Size(109, 23)
        Me.cmbCampanelloDelay.TabIndex = 316
        '
        'cmbCartaPresenteDelay
        '
        Me.cmbCartaPresenteDelay.BackColor = System.Drawing.Color.Black
        Me.cmbCartaPresenteDelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCartaPresenteDelay.Enabled = False
        Me.cmbCartaPresenteDelay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbCartaPresenteDelay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCartaPresenteDelay.ForeColor = System.Drawing.Color.White
        Me.cmbCartaPresenteDelay.FormattingEnabled = True
        Me.cmbCartaPresenteDelay.Location = New System.Drawing.Point(806, 108)
        Me.cmbCartaPresenteDelay.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbCartaPresenteDelay.Name = "cmbCartaPresenteDelay"
        Me.cmbCartaPresenteDelay.Size = New System.Drawing.Size(109, 23)
        Me.cmbCartaPresenteDelay.TabIndex = 315
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(800, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 235)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "Label1"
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
        Me.grpReaderOptionsPage.ResumeLayout(False)
        Me.grpReaderOptionsPage.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
