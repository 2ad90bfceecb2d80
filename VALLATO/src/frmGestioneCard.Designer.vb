Partial Class frmGestioneCard
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor di codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGestioneCard))
        Me.pnlTypeChange = New System.Windows.Forms.Panel()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label581 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.pExit = New System.Windows.Forms.PictureBox()
        Me.pEraser = New System.Windows.Forms.PictureBox()
        Me.pPassePartout = New System.Windows.Forms.PictureBox()
        Me.pMaster = New System.Windows.Forms.PictureBox()
        Me.pSubMaster = New System.Windows.Forms.PictureBox()
        Me.pMaintenance = New System.Windows.Forms.PictureBox()
        Me.pWaitress = New System.Windows.Forms.PictureBox()
        Me.pGuest = New System.Windows.Forms.PictureBox()
        Me.pSuperGuest = New System.Windows.Forms.PictureBox()
        Me.grpCardType = New System.Windows.Forms.GroupBox()
        Me.lblCardType = New System.Windows.Forms.Label()
        Me.pBoxCardType = New System.Windows.Forms.PictureBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.grpGuestRoom = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkForceNumber = New System.Windows.Forms.CheckBox()
        Me.lblForce = New System.Windows.Forms.Label()
        Me.txtGuestNr = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.pnlMaster = New System.Windows.Forms.Panel()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txtPayAccess = New System.Windows.Forms.TextBox()
        Me.txtAreaCom = New System.Windows.Forms.TextBox()
        Me.grpGeneralData = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtPlant = New System.Windows.Forms.TextBox()
        Me.lblPlantCode = New System.Windows.Forms.Label()
        Me.lblSerialNumber = New System.Windows.Forms.Label()
        Me.lblserial = New System.Windows.Forms.Label()
        Me.grpDateRestrictions = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.datePkrEndT = New System.Windows.Forms.MaskedTextBox()
        Me.datePkrStartT = New System.Windows.Forms.MaskedTextBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.datePkrStartD = New System.Windows.Forms.DateTimePicker()
        Me.lblValidTo = New System.Windows.Forms.Label()
        Me.lblValidFrom = New System.Windows.Forms.Label()
        Me.chkUseDate = New System.Windows.Forms.CheckBox()
        Me.datePkrEndD = New System.Windows.Forms.DateTimePicker()
        Me.grpGuestRoomData = New System.Windows.Forms.GroupBox()
        Me.grpGuest = New System.Windows.Forms.GroupBox()
        Me.txtRoomNumber = New System.Windows.Forms.TextBox()
        Me.txtFloorNumber = New System.Windows.Forms.TextBox()
        Me.txtSubPlantNumber = New System.Windows.Forms.TextBox()
        Me.LabelRoomNumber = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GrpGuestCommonArea = New System.Windows.Forms.GroupBox()
        Me.chkAreeComGuest8 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest7 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest5 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest6 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest2 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest3 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest4 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest16 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest15 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest13 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest14 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest10 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest11 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest12 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest1 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComGuest9 = New System.Windows.Forms.CheckBox()
        Me.aaa = New System.Windows.Forms.GroupBox()
        Me.chkAreaPay8 = New System.Windows.Forms.CheckBox()
        Me.chkAreaPay7 = New System.Windows.Forms.CheckBox()
        Me.chkAreaPay6 = New System.Windows.Forms.CheckBox()
        Me.chkAreaPay5 = New System.Windows.Forms.CheckBox()
        Me.chkAreaPay4 = New System.Windows.Forms.CheckBox()
        Me.txtAreaComCR1 = New System.Windows.Forms.TextBox()
        Me.chkAreaPay3 = New System.Windows.Forms.CheckBox()
        Me.lblAreaComPay1 = New System.Windows.Forms.Label()
        Me.chkAreaPay2 = New System.Windows.Forms.CheckBox()
        Me.datePkrAreaComS1 = New System.Windows.Forms.DateTimePicker()
        Me.chkAreaPay1 = New System.Windows.Forms.CheckBox()
        Me.txtAreaComCR2 = New System.Windows.Forms.TextBox()
        Me.lblAreaComPay2 = New System.Windows.Forms.Label()
        Me.datePkrAreaComS2 = New System.Windows.Forms.DateTimePicker()
        Me.txtAreaComCR3 = New System.Windows.Forms.TextBox()
        Me.lblAreaComPay3 = New System.Windows.Forms.Label()
        Me.datePkrAreaComS3 = New System.Windows.Forms.DateTimePicker()
        Me.txtAreaComCR4 = New System.Windows.Forms.TextBox()
        Me.lblAreaComPay4 = New System.Windows.Forms.Label()
        Me.datePkrAreaComS4 = New System.Windows.Forms.DateTimePicker()
        Me.txtAreaComCR5 = New System.Windows.Forms.TextBox()
        Me.lblAreaComPay5 = New System.Windows.Forms.Label()
        Me.datePkrAreaComS5 = New System.Windows.Forms.DateTimePicker()
        Me.txtAreaComCR6 = New System.Windows.Forms.TextBox()
        Me.lblAreaComPay6 = New System.Windows.Forms.Label()
        Me.datePkrAreaComS6 = New System.Windows.Forms.DateTimePicker()
        Me.txtAreaComCR7 = New System.Windows.Forms.TextBox()
        Me.lblAreaComPay7 = New System.Windows.Forms.Label()
        Me.datePkrAreaComS7 = New System.Windows.Forms.DateTimePicker()
        Me.txtAreaComCR8 = New System.Windows.Forms.TextBox()
        Me.lblAreaComPay8 = New System.Windows.Forms.Label()
        Me.datePkrAreaComS8 = New System.Windows.Forms.DateTimePicker()
        Me.grpPersonale = New System.Windows.Forms.GroupBox()
        Me.chkServiceRoom08 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom07 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom05 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom06 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom02 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom03 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom04 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom16 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom15 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom13 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom14 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom10 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom11 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom12 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom01 = New System.Windows.Forms.CheckBox()
        Me.chkServiceRoom09 = New System.Windows.Forms.CheckBox()
        Me.serviceRoomsAllowed = New System.Windows.Forms.Label()
        Me.chkAreeComService08 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService07 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService05 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService06 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService02 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService03 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService04 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService16 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService15 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService13 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService14 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService10 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService11 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService12 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService01 = New System.Windows.Forms.CheckBox()
        Me.chkAreeComService09 = New System.Windows.Forms.CheckBox()
        Me.lblCommonAreasAllowed = New System.Windows.Forms.Label()
        Me.chkZone08 = New System.Windows.Forms.CheckBox()
        Me.chkZone05 = New System.Windows.Forms.CheckBox()
        Me.chkZone02 = New System.Windows.Forms.CheckBox()
        Me.chkZone04 = New System.Windows.Forms.CheckBox()
        Me.chkZone01 = New System.Windows.Forms.CheckBox()
        Me.chkZone03 = New System.Windows.Forms.CheckBox()
        Me.chkZone06 = New System.Windows.Forms.CheckBox()
        Me.chkZone07 = New System.Windows.Forms.CheckBox()
        Me.chkZone16 = New System.Windows.Forms.CheckBox()
        Me.chkZone13 = New System.Windows.Forms.CheckBox()
        Me.chkZone10 = New System.Windows.Forms.CheckBox()
        Me.chkZone12 = New System.Windows.Forms.CheckBox()
        Me.chkZone09 = New System.Windows.Forms.CheckBox()
        Me.chkZone11 = New System.Windows.Forms.CheckBox()
        Me.chkZone14 = New System.Windows.Forms.CheckBox()
        Me.chkZone15 = New System.Windows.Forms.CheckBox()
        Me.chkSubPlant08 = New System.Windows.Forms.CheckBox()
        Me.chkSubPlant05 = New System.Windows.Forms.CheckBox()
        Me.chkSubPlant02 = New System.Windows.Forms.CheckBox()
        Me.chkSubPlant04 = New System.Windows.Forms.CheckBox()
        Me.chkSubPlant01 = New System.Windows.Forms.CheckBox()
        Me.chkSubPlant03 = New System.Windows.Forms.CheckBox()
        Me.chkSubPlant06 = New System.Windows.Forms.CheckBox()
        Me.chkSubPlant07 = New System.Windows.Forms.CheckBox()
        Me.lblFloorsAllowed = New System.Windows.Forms.Label()
        Me.lblSubPlantsAllowed = New System.Windows.Forms.Label()
        Me.btnCloseW = New System.Windows.Forms.Button()
        Me.btnReadCard = New System.Windows.Forms.Button()
        Me.btnInitCard = New System.Windows.Forms.Button()
        Me.btnWriteCard = New System.Windows.Forms.Button()
        Me.grpMasterCard = New System.Windows.Forms.GroupBox()
        Me.grpPayAreaCom = New System.Windows.Forms.GroupBox()
        Me.lblCardProgrammingStatus = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.imgCardPresenceStatus = New System.Windows.Forms.PictureBox()
        Me.pnlTypeChange.SuspendLayout()
        CType(Me.pExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pEraser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pPassePartout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pSubMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pWaitress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pGuest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pSuperGuest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCardType.SuspendLayout()
        CType(Me.pBoxCardType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGuestRoom.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlMaster.SuspendLayout()
        Me.grpGeneralData.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpDateRestrictions.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGuestRoomData.SuspendLayout()
        Me.grpGuest.SuspendLayout()
        Me.GrpGuestCommonArea.SuspendLayout()
        Me.aaa.SuspendLayout()
        Me.grpPersonale.SuspendLayout()
        Me.grpMasterCard.SuspendLayout()
        Me.grpPayAreaCom.SuspendLayout()
        CType(Me.imgCardPresenceStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTypeChange
        '
        Me.pnlTypeChange.BackColor = System.Drawing.Color.Black
        Me.pnlTypeChange.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlTypeChange.Controls.Add(Me.Label70)
        Me.pnlTypeChange.Controls.Add(Me.Label61)
        Me.pnlTypeChange.Controls.Add(Me.Label62)
        Me.pnlTypeChange.Controls.Add(Me.Label63)
        Me.pnlTypeChange.Controls.Add(Me.Label64)
        Me.pnlTypeChange.Controls.Add(Me.Label65)
        Me.pnlTypeChange.Controls.Add(Me.Label66)
        Me.pnlTypeChange.Controls.Add(Me.Label67)
        Me.pnlTypeChange.Controls.Add(Me.Label68)
        Me.pnlTypeChange.Controls.Add(Me.Label57)
        Me.pnlTypeChange.Controls.Add(Me.Label58)
        Me.pnlTypeChange.Controls.Add(Me.Label59)
        Me.pnlTypeChange.Controls.Add(Me.Label581)
        Me.pnlTypeChange.Controls.Add(Me.Label55)
        Me.pnlTypeChange.Controls.Add(Me.Label56)
        Me.pnlTypeChange.Controls.Add(Me.Label54)
        Me.pnlTypeChange.Controls.Add(Me.Label53)
        Me.pnlTypeChange.Controls.Add(Me.pExit)
        Me.pnlTypeChange.Controls.Add(Me.pEraser)
        Me.pnlTypeChange.Controls.Add(Me.pPassePartout)
        Me.pnlTypeChange.Controls.Add(Me.pMaster)
        Me.pnlTypeChange.Controls.Add(Me.pSubMaster)
        Me.pnlTypeChange.Controls.Add(Me.pMaintenance)
        Me.pnlTypeChange.Controls.Add(Me.pWaitress)
        Me.pnlTypeChange.Controls.Add(Me.pGuest)
        Me.pnlTypeChange.Controls.Add(Me.pSuperGuest)
        Me.pnlTypeChange.Location = New System.Drawing.Point(21, 2)
        Me.pnlTypeChange.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlTypeChange.Name = "pnlTypeChange"
        Me.pnlTypeChange.Size = New System.Drawing.Size(237, 370)
        Me.pnlTypeChange.TabIndex = 195
        Me.pnlTypeChange.Visible = False
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Black
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label70.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Red
        Me.Label70.Location = New System.Drawing.Point(43, 324)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(186, 40)
        Me.Label70.TabIndex = 25
        Me.Label70.Text = "Exit "
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Black
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(189, 284)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(40, 40)
        Me.Label61.TabIndex = 24
        Me.Label61.Text = "08"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Black
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label62.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(43, 284)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(146, 40)
        Me.Label62.TabIndex = 23
        Me.Label62.Text = "Eraser"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Black
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(189, 244)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(40, 40)
        Me.Label63.TabIndex = 22
        Me.Label63.Text = "07"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Black
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label64.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(43, 244)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(146, 40)
        Me.Label64.TabIndex = 21
        Me.Label64.Text = "Sub-Master"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Black
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label65.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(189, 204)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(40, 40)
        Me.Label65.TabIndex = 20
        Me.Label65.Text = "06"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Black
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label66.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(43, 204)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(146, 40)
        Me.Label66.TabIndex = 19
        Me.Label66.Text = "Master"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Black
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label67.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(189, 164)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(40, 40)
        Me.Label67.TabIndex = 18
        Me.Label67.Text = "04"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Black
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label68.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Lime
        Me.Label68.Location = New System.Drawing.Point(43, 164)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(146, 40)
        Me.Label68.TabIndex = 17
        Me.Label68.Text = "Passe-Partout"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Black
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(189, 124)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 40)
        Me.Label57.TabIndex = 16
        Me.Label57.Text = "02"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Black
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label58.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Lime
        Me.Label58.Location = New System.Drawing.Point(43, 124)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(146, 40)
        Me.Label58.TabIndex = 15
        Me.Label58.Text = "Chambermaid"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Black
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label59.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(189, 84)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 40)
        Me.Label59.TabIndex = 14
        Me.Label59.Text = "03"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label581
        '
        Me.Label581.BackColor = System.Drawing.Color.Black
        Me.Label581.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label581.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label581.ForeColor = System.Drawing.Color.Lime
        Me.Label581.Location = New System.Drawing.Point(43, 84)
        Me.Label581.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(146, 40)
        Me.Label581.TabIndex = 13
        Me.Label581.Text = "Maintenance"
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Black
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Orchid
        Me.Label55.Location = New System.Drawing.Point(189, 44)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 40)
        Me.Label55.TabIndex = 12
        Me.Label55.Text = "05"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Black
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Orchid
        Me.Label56.Location = New System.Drawing.Point(43, 44)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(146, 40)
        Me.Label56.TabIndex = 11
        Me.Label56.Text = "Super Guest"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Black
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Orchid
        Me.Label54.Location = New System.Drawing.Point(189, 4)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(40, 40)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "01"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Black
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Orchid
        Me.Label53.Location = New System.Drawing.Point(43, 4)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(146, 40)
        Me.Label53.TabIndex = 9
        Me.Label53.Text = "Guest"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pExit
        '
        Me.pExit.AccessibleDescription = "xx"
        Me.pExit.BackColor = System.Drawing.Color.Black
        Me.pExit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pExit.Image = CType(resources.GetObject("pExit.Image"), System.Drawing.Image)
        Me.pExit.Location = New System.Drawing.Point(3, 324)
        Me.pExit.Margin = New System.Windows.Forms.Padding(4)
        Me.pExit.Name = "pExit"
        Me.pExit.Size = New System.Drawing.Size(40, 40)
        Me.pExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pExit.TabIndex = 8
        Me.pExit.TabStop = False
        '
        'pEraser
        '
        Me.pEraser.AccessibleDescription = "08"
        Me.pEraser.BackColor = System.Drawing.Color.Black
        Me.pEraser.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pEraser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pEraser.Image = CType(resources.GetObject("pEraser.Image"), System.Drawing.Image)
        Me.pEraser.Location = New System.Drawing.Point(3, 284)
        Me.pEraser.Margin = New System.Windows.Forms.Padding(4)
        Me.pEraser.Name = "pEraser"
        Me.pEraser.Size = New System.Drawing.Size(40, 40)
        Me.pEraser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pEraser.TabIndex = 7
        Me.pEraser.TabStop = False
        '
        'pPassePartout
        '
        Me.pPassePartout.AccessibleDescription = "04"
        Me.pPassePartout.BackColor = System.Drawing.Color.Black
        Me.pPassePartout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pPassePartout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pPassePartout.Image = CType(resources.GetObject("pPassePartout.Image"), System.Drawing.Image)
        Me.pPassePartout.Location = New System.Drawing.Point(3, 164)
        Me.pPassePartout.Margin = New System.Windows.Forms.Padding(4)
        Me.pPassePartout.Name = "pPassePartout"
        Me.pPassePartout.Size = New System.Drawing.Size(40, 40)
        Me.pPassePartout.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPassePartout.TabIndex = 6
        Me.pPassePartout.TabStop = False
        '
        'pMaster
        '
        Me.pMaster.AccessibleDescription = "06"
        Me.pMaster.BackColor = System.Drawing.Color.Black
        Me.pMaster.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pMaster.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pMaster.Image = CType(resources.GetObject("pMaster.Image"), System.Drawing.Image)
        Me.pMaster.Location = New System.Drawing.Point(3, 204)
        Me.pMaster.Margin = New System.Windows.Forms.Padding(4)
        Me.pMaster.Name = "pMaster"
        Me.pMaster.Size = New System.Drawing.Size(40, 40)
        Me.pMaster.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pMaster.TabIndex = 5
        Me.pMaster.TabStop = False
        '
        'pSubMaster
        '
        Me.pSubMaster.AccessibleDescription = "07"
        Me.pSubMaster.BackColor = System.Drawing.Color.Black
        Me.pSubMaster.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pSubMaster.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pSubMaster.Image = CType(resources.GetObject("pSubMaster.Image"), System.Drawing.Image)
        Me.pSubMaster.Location = New System.Drawing.Point(3, 244)
        Me.pSubMaster.Margin = New System.Windows.Forms.Padding(4)
        Me.pSubMaster.Name = "pSubMaster"
        Me.pSubMaster.Size = New System.Drawing.Size(40, 40)
        Me.pSubMaster.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pSubMaster.TabIndex = 4
        Me.pSubMaster.TabStop = False
        '
        'pMaintenance
        '
        Me.pMaintenance.AccessibleDescription = "03"
        Me.pMaintenance.BackColor = System.Drawing.Color.Black
        Me.pMaintenance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pMaintenance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pMaintenance.Image = CType(resources.GetObject("pMaintenance.Image"), System.Drawing.Image)
        Me.pMaintenance.Location = New System.Drawing.Point(3, 84)
        Me.pMaintenance.Margin = New System.Windows.Forms.Padding(4)
        Me.pMaintenance.Name = "pMaintenance"
        Me.pMaintenance.Size = New System.Drawing.Size(40, 40)
        Me.pMaintenance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pMaintenance.TabIndex = 3
        Me.pMaintenance.TabStop = False
        '
        'pWaitress
        '
        Me.pWaitress.AccessibleDescription = "02"
        Me.pWaitress.BackColor = System.Drawing.Color.Black
        Me.pWaitress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pWaitress.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pWaitress.Image = CType(resources.GetObject("pWaitress.Image"), System.Drawing.Image)
        Me.pWaitress.Location = New System.Drawing.Point(3, 124)
        Me.pWaitress.Margin = New System.Windows.Forms.Padding(4)
        Me.pWaitress.Name = "pWaitress"
        Me.pWaitress.Size = New System.Drawing.Size(40, 40)
        Me.pWaitress.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pWaitress.TabIndex = 2
        Me.pWaitress.TabStop = False
        '
        'pGuest
        '
        Me.pGuest.AccessibleDescription = "01"
        Me.pGuest.BackColor = System.Drawing.Color.Black
        Me.pGuest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pGuest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pGuest.Image = My.Resources.Resources.SuperguestOrchid
        Me.pGuest.Location = New System.Drawing.Point(3, 4)
        Me.pGuest.Margin = New System.Windows.Forms.Padding(4)
        Me.pGuest.Name = "pGuest"
        Me.pGuest.Size = New System.Drawing.Size(40, 40)
        Me.pGuest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pGuest.TabIndex = 1
        Me.pGuest.TabStop = False
        '
        'pSuperGuest
        '
        Me.pSuperGuest.AccessibleDescription = "05"
        Me.pSuperGuest.BackColor = System.Drawing.Color.Black
        Me.pSuperGuest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pSuperGuest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pSuperGuest.Image = My.Resources.Resources.SuperguestOrchid
        Me.pSuperGuest.Location = New System.Drawing.Point(3, 44)
        Me.pSuperGuest.Margin = New System.Windows.Forms.Padding(4)
        Me.pSuperGuest.Name = "pSuperGuest"
        Me.pSuperGuest.Size = New System.Drawing.Size(40, 40)
        Me.pSuperGuest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pSuperGuest.TabIndex = 0
        Me.pSuperGuest.TabStop = False
        '
        'grpCardType
        '
        Me.grpCardType.BackColor = System.Drawing.Color.Transparent
        Me.grpCardType.Controls.Add(Me.lblCardType)
        Me.grpCardType.Controls.Add(Me.pBoxCardType)
        Me.grpCardType.Controls.Add(Me.lblType)
        Me.grpCardType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCardType.ForeColor = System.Drawing.Color.Lime
        Me.grpCardType.Location = New System.Drawing.Point(22, -1)
        Me.grpCardType.Margin = New System.Windows.Forms.Padding(4)
        Me.grpCardType.Name = "grpCardType"
        Me.grpCardType.Padding = New System.Windows.Forms.Padding(4)
        Me.grpCardType.Size = New System.Drawing.Size(859, 57)
        Me.grpCardType.TabIndex = 189
        Me.grpCardType.TabStop = False
        Me.grpCardType.Text = "Card Type"
        '
        'lblCardType
        '
        Me.lblCardType.BackColor = System.Drawing.Color.Black
        Me.lblCardType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCardType.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCardType.ForeColor = System.Drawing.Color.Orchid
        Me.lblCardType.Location = New System.Drawing.Point(47, 15)
        Me.lblCardType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCardType.Name = "lblCardType"
        Me.lblCardType.Size = New System.Drawing.Size(738, 36)
        Me.lblCardType.TabIndex = 1
        Me.lblCardType.Text = "Label39"
        Me.lblCardType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pBoxCardType
        '
        Me.pBoxCardType.BackColor = System.Drawing.Color.Black
        Me.pBoxCardType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pBoxCardType.ErrorImage = My.Resources.Resources.SuperguestWhite
        Me.pBoxCardType.Location = New System.Drawing.Point(5, 15)
        Me.pBoxCardType.Margin = New System.Windows.Forms.Padding(4)
        Me.pBoxCardType.Name = "pBoxCardType"
        Me.pBoxCardType.Size = New System.Drawing.Size(36, 36)
        Me.pBoxCardType.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pBoxCardType.TabIndex = 0
        Me.pBoxCardType.TabStop = False
        '
        'lblType
        '
        Me.lblType.BackColor = System.Drawing.Color.Black
        Me.lblType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblType.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.Color.Orchid
        Me.lblType.Location = New System.Drawing.Point(786, 15)
        Me.lblType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(69, 36)
        Me.lblType.TabIndex = 2
        Me.lblType.Text = "06"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpGuestRoom
        '
        Me.grpGuestRoom.BackColor = System.Drawing.Color.Transparent
        Me.grpGuestRoom.Controls.Add(Me.Panel1)
        Me.grpGuestRoom.Controls.Add(Me.txtGuestNr)
        Me.grpGuestRoom.Controls.Add(Me.Label45)
        Me.grpGuestRoom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGuestRoom.ForeColor = System.Drawing.Color.Lime
        Me.grpGuestRoom.Location = New System.Drawing.Point(5, 84)
        Me.grpGuestRoom.Margin = New System.Windows.Forms.Padding(4)
        Me.grpGuestRoom.Name = "grpGuestRoom"
        Me.grpGuestRoom.Padding = New System.Windows.Forms.Padding(4)
        Me.grpGuestRoom.Size = New System.Drawing.Size(495, 43)
        Me.grpGuestRoom.TabIndex = 191
        Me.grpGuestRoom.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkForceNumber)
        Me.Panel1.Controls.Add(Me.lblForce)
        Me.Panel1.Location = New System.Drawing.Point(252, 8)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(239, 35)
        Me.Panel1.TabIndex = 33
        '
        'chkForceNumber
        '
        Me.chkForceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkForceNumber.ForeColor = System.Drawing.Color.Lime
        Me.chkForceNumber.Location = New System.Drawing.Point(220, 7)
        Me.chkForceNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.chkForceNumber.Name = "chkForceNumber"
        Me.chkForceNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkForceNumber.Size = New System.Drawing.Size(15, 23)
        Me.chkForceNumber.TabIndex = 16
        Me.chkForceNumber.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.chkForceNumber.UseVisualStyleBackColor = True
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.ForeColor = System.Drawing.Color.Orchid
        Me.lblForce.Location = New System.Drawing.Point(-8, 5)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(224, 25)
        Me.lblForce.TabIndex = 19
        Me.lblForce.Text = "Force Room Number On Reader"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGuestNr
        '
        Me.txtGuestNr.BackColor = System.Drawing.Color.Black
        Me.txtGuestNr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGuestNr.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGuestNr.ForeColor = System.Drawing.Color.Yellow
        Me.txtGuestNr.Location = New System.Drawing.Point(165, 13)
        Me.txtGuestNr.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGuestNr.MaxLength = 4
        Me.txtGuestNr.Name = "txtGuestNr"
        Me.txtGuestNr.Size = New System.Drawing.Size(75, 26)
        Me.txtGuestNr.TabIndex = 7
        Me.txtGuestNr.Text = "0000"
        Me.txtGuestNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Orchid
        Me.Label45.Location = New System.Drawing.Point(8, 18)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(98, 16)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "Guest Number"
        '
        'pnlMaster
        '
        Me.pnlMaster.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMaster.Controls.Add(Me.Label89)
        Me.pnlMaster.Controls.Add(Me.Label88)
        Me.pnlMaster.Controls.Add(Me.txtPayAccess)
        Me.pnlMaster.Controls.Add(Me.txtAreaCom)
        Me.pnlMaster.Location = New System.Drawing.Point(4, 15)
        Me.pnlMaster.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlMaster.Name = "pnlMaster"
        Me.pnlMaster.Size = New System.Drawing.Size(493, 33)
        Me.pnlMaster.TabIndex = 18
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Location = New System.Drawing.Point(8, 9)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(153, 16)
        Me.Label89.TabIndex = 32
        Me.Label89.Text = "Common Area Number"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Location = New System.Drawing.Point(256, 8)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(151, 16)
        Me.Label88.TabIndex = 31
        Me.Label88.Text = "Payment Area number"
        '
        'txtPayAccess
        '
        Me.txtPayAccess.BackColor = System.Drawing.Color.Black
        Me.txtPayAccess.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPayAccess.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayAccess.ForeColor = System.Drawing.Color.Yellow
        Me.txtPayAccess.Location = New System.Drawing.Point(414, 3)
        Me.txtPayAccess.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPayAccess.MaxLength = 1
        Me.txtPayAccess.Name = "txtPayAccess"
        Me.txtPayAccess.Size = New System.Drawing.Size(75, 26)
        Me.txtPayAccess.TabIndex = 9
        Me.txtPayAccess.Text = "01"
        Me.txtPayAccess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAreaCom
        '
        Me.txtAreaCom.BackColor = System.Drawing.Color.Black
        Me.txtAreaCom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAreaCom.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaCom.ForeColor = System.Drawing.Color.Yellow
        Me.txtAreaCom.Location = New System.Drawing.Point(164, 3)
        Me.txtAreaCom.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaCom.MaxLength = 2
        Me.txtAreaCom.Name = "txtAreaCom"
        Me.txtAreaCom.Size = New System.Drawing.Size(75, 26)
        Me.txtAreaCom.TabIndex = 8
        Me.txtAreaCom.Text = "01"
        Me.txtAreaCom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpGeneralData
        '
        Me.grpGeneralData.BackColor = System.Drawing.Color.Transparent
        Me.grpGeneralData.Controls.Add(Me.GroupBox2)
        Me.grpGeneralData.Controls.Add(Me.grpDateRestrictions)
        Me.grpGeneralData.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGeneralData.ForeColor = System.Drawing.Color.Lime
        Me.grpGeneralData.Location = New System.Drawing.Point(22, 53)
        Me.grpGeneralData.Margin = New System.Windows.Forms.Padding(4)
        Me.grpGeneralData.Name = "grpGeneralData"
        Me.grpGeneralData.Padding = New System.Windows.Forms.Padding(4)
        Me.grpGeneralData.Size = New System.Drawing.Size(859, 89)
        Me.grpGeneralData.TabIndex = 192
        Me.grpGeneralData.TabStop = False
        Me.grpGeneralData.Text = "General Data"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txtPlant)
        Me.GroupBox2.Controls.Add(Me.lblPlantCode)
        Me.GroupBox2.Controls.Add(Me.lblSerialNumber)
        Me.GroupBox2.Controls.Add(Me.lblserial)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Lime
        Me.GroupBox2.Location = New System.Drawing.Point(4, 9)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(276, 72)
        Me.GroupBox2.TabIndex = 224
        Me.GroupBox2.TabStop = False
        '
        'txtPlant
        '
        Me.txtPlant.BackColor = System.Drawing.Color.Black
        Me.txtPlant.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPlant.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlant.ForeColor = System.Drawing.Color.Yellow
        Me.txtPlant.Location = New System.Drawing.Point(134, 12)
        Me.txtPlant.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPlant.MaxLength = 4
        Me.txtPlant.Name = "txtPlant"
        Me.txtPlant.Size = New System.Drawing.Size(134, 25)
        Me.txtPlant.TabIndex = 14
        Me.txtPlant.Text = "0000"
        Me.txtPlant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPlantCode
        '
        Me.lblPlantCode.AutoSize = True
        Me.lblPlantCode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlantCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblPlantCode.Location = New System.Drawing.Point(8, 17)
        Me.lblPlantCode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPlantCode.Name = "lblPlantCode"
        Me.lblPlantCode.Size = New System.Drawing.Size(78, 16)
        Me.lblPlantCode.TabIndex = 13
        Me.lblPlantCode.Text = "Plant Code"
        '
        'lblSerialNumber
        '
        Me.lblSerialNumber.AutoEllipsis = True
        Me.lblSerialNumber.BackColor = System.Drawing.Color.Black
        Me.lblSerialNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSerialNumber.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialNumber.ForeColor = System.Drawing.Color.Yellow
        Me.lblSerialNumber.Location = New System.Drawing.Point(134, 43)
        Me.lblSerialNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSerialNumber.Name = "lblSerialNumber"
        Me.lblSerialNumber.Size = New System.Drawing.Size(134, 25)
        Me.lblSerialNumber.TabIndex = 12
        Me.lblSerialNumber.Text = "-"
        Me.lblSerialNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblserial
        '
        Me.lblserial.AutoSize = True
        Me.lblserial.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblserial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblserial.Location = New System.Drawing.Point(8, 48)
        Me.lblserial.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblserial.Name = "lblserial"
        Me.lblserial.Size = New System.Drawing.Size(100, 16)
        Me.lblserial.TabIndex = 6
        Me.lblserial.Text = "Serial Number"
        '
        'grpDateRestrictions
        '
        Me.grpDateRestrictions.BackColor = System.Drawing.Color.Transparent
        Me.grpDateRestrictions.Controls.Add(Me.Label2)
        Me.grpDateRestrictions.Controls.Add(Me.Label1)
        Me.grpDateRestrictions.Controls.Add(Me.MaskedTextBox2)
        Me.grpDateRestrictions.Controls.Add(Me.MaskedTextBox3)
        Me.grpDateRestrictions.Controls.Add(Me.datePkrEndT)
        Me.grpDateRestrictions.Controls.Add(Me.datePkrStartT)
        Me.grpDateRestrictions.Controls.Add(Me.PictureBox13)
        Me.grpDateRestrictions.Controls.Add(Me.datePkrStartD)
        Me.grpDateRestrictions.Controls.Add(Me.lblValidTo)
        Me.grpDateRestrictions.Controls.Add(Me.lblValidFrom)
        Me.grpDateRestrictions.Controls.Add(Me.chkUseDate)
        Me.grpDateRestrictions.Controls.Add(Me.datePkrEndD)
        Me.grpDateRestrictions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDateRestrictions.ForeColor = System.Drawing.Color.Lime
        Me.grpDateRestrictions.Location = New System.Drawing.Point(288, 9)
        Me.grpDateRestrictions.Margin = New System.Windows.Forms.Padding(4)
        Me.grpDateRestrictions.Name = "grpDateRestrictions"
        Me.grpDateRestrictions.Padding = New System.Windows.Forms.Padding(4)
        Me.grpDateRestrictions.Size = New System.Drawing.Size(567, 72)
        Me.grpDateRestrictions.TabIndex = 222
        Me.grpDateRestrictions.TabStop = False
        Me.grpDateRestrictions.Text = "Date Restrictions"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(447, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 20)
        Me.Label2.TabIndex = 231
        Me.Label2.Text = ":"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(447, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 20)
        Me.Label1.TabIndex = 230
        Me.Label1.Text = ":"
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Enabled = False
        Me.MaskedTextBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox2.Location = New System.Drawing.Point(460, 42)
        Me.MaskedTextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.MaskedTextBox2.Mask = "00"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(32, 22)
        Me.MaskedTextBox2.TabIndex = 11
        Me.MaskedTextBox2.Text = "00"
        Me.MaskedTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.MaskedTextBox2.ValidatingType = GetType(Date)
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Enabled = False
        Me.MaskedTextBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox3.Location = New System.Drawing.Point(460, 15)
        Me.MaskedTextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.MaskedTextBox3.Mask = "00"
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Size = New System.Drawing.Size(32, 22)
        Me.MaskedTextBox3.TabIndex = 10
        Me.MaskedTextBox3.Text = "00"
        Me.MaskedTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MaskedTextBox3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.MaskedTextBox3.ValidatingType = GetType(Date)
        '
        'datePkrEndT
        '
        Me.datePkrEndT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrEndT.Location = New System.Drawing.Point(415, 42)
        Me.datePkrEndT.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrEndT.Mask = "00"
        Me.datePkrEndT.Name = "datePkrEndT"
        Me.datePkrEndT.Size = New System.Drawing.Size(32, 22)
        Me.datePkrEndT.TabIndex = 9
        Me.datePkrEndT.Text = "00"
        Me.datePkrEndT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.datePkrEndT.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.datePkrEndT.ValidatingType = GetType(Date)
        '
        'datePkrStartT
        '
        Me.datePkrStartT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrStartT.Location = New System.Drawing.Point(415, 15)
        Me.datePkrStartT.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrStartT.Mask = "00"
        Me.datePkrStartT.Name = "datePkrStartT"
        Me.datePkrStartT.Size = New System.Drawing.Size(32, 22)
        Me.datePkrStartT.TabIndex = 3
        Me.datePkrStartT.Text = "00"
        Me.datePkrStartT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.datePkrStartT.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.datePkrStartT.ValidatingType = GetType(Date)
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(520, 30)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 8
        Me.PictureBox13.TabStop = False
        '
        'datePkrStartD
        '
        Me.datePkrStartD.CalendarForeColor = System.Drawing.Color.Lime
        Me.datePkrStartD.CalendarMonthBackground = System.Drawing.Color.Black
        Me.datePkrStartD.CalendarTitleBackColor = System.Drawing.Color.Black
        Me.datePkrStartD.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.datePkrStartD.CalendarTrailingForeColor = System.Drawing.Color.Yellow
        Me.datePkrStartD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrStartD.Location = New System.Drawing.Point(176, 15)
        Me.datePkrStartD.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrStartD.MinDate = New Date(1990, 1, 1, 0, 0, 0, 0)
        Me.datePkrStartD.Name = "datePkrStartD"
        Me.datePkrStartD.Size = New System.Drawing.Size(237, 22)
        Me.datePkrStartD.TabIndex = 0
        '
        'lblValidTo
        '
        Me.lblValidTo.AutoSize = True
        Me.lblValidTo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValidTo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblValidTo.Location = New System.Drawing.Point(10, 45)
        Me.lblValidTo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValidTo.Name = "lblValidTo"
        Me.lblValidTo.Size = New System.Drawing.Size(104, 16)
        Me.lblValidTo.TabIndex = 7
        Me.lblValidTo.Text = "Valid until date"
        Me.lblValidTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValidFrom
        '
        Me.lblValidFrom.AutoSize = True
        Me.lblValidFrom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValidFrom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblValidFrom.Location = New System.Drawing.Point(10, 18)
        Me.lblValidFrom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValidFrom.Name = "lblValidFrom"
        Me.lblValidFrom.Size = New System.Drawing.Size(105, 16)
        Me.lblValidFrom.TabIndex = 6
        Me.lblValidFrom.Text = "Valid from date"
        Me.lblValidFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUseDate
        '
        Me.chkUseDate.BackColor = System.Drawing.Color.Transparent
        Me.chkUseDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkUseDate.Location = New System.Drawing.Point(488, 10)
        Me.chkUseDate.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUseDate.Name = "chkUseDate"
        Me.chkUseDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkUseDate.Size = New System.Drawing.Size(72, 21)
        Me.chkUseDate.TabIndex = 2
        Me.chkUseDate.Text = "Use"
        Me.chkUseDate.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.chkUseDate.UseVisualStyleBackColor = False
        '
        'datePkrEndD
        '
        Me.datePkrEndD.CalendarForeColor = System.Drawing.Color.Lime
        Me.datePkrEndD.CalendarMonthBackground = System.Drawing.Color.Black
        Me.datePkrEndD.CalendarTitleBackColor = System.Drawing.Color.Black
        Me.datePkrEndD.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.datePkrEndD.CalendarTrailingForeColor = System.Drawing.Color.Yellow
        Me.datePkrEndD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrEndD.Location = New System.Drawing.Point(176, 42)
        Me.datePkrEndD.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrEndD.MinDate = New Date(1990, 1, 1, 0, 0, 0, 0)
        Me.datePkrEndD.Name = "datePkrEndD"
        Me.datePkrEndD.Size = New System.Drawing.Size(237, 22)
        Me.datePkrEndD.TabIndex = 1
        '
        'grpGuestRoomData
        '
        Me.grpGuestRoomData.BackColor = System.Drawing.Color.Transparent
        Me.grpGuestRoomData.Controls.Add(Me.grpGuestRoom)
        Me.grpGuestRoomData.Controls.Add(Me.grpGuest)
        Me.grpGuestRoomData.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.grpGuestRoomData.ForeColor = System.Drawing.Color.Orchid
        Me.grpGuestRoomData.Location = New System.Drawing.Point(21, 142)
        Me.grpGuestRoomData.Margin = New System.Windows.Forms.Padding(4)
        Me.grpGuestRoomData.Name = "grpGuestRoomData"
        Me.grpGuestRoomData.Padding = New System.Windows.Forms.Padding(4)
        Me.grpGuestRoomData.Size = New System.Drawing.Size(503, 131)
        Me.grpGuestRoomData.TabIndex = 190
        Me.grpGuestRoomData.TabStop = False
        Me.grpGuestRoomData.Text = "Guest Room Data"
        '
        'grpGuest
        '
        Me.grpGuest.BackColor = System.Drawing.Color.Transparent
        Me.grpGuest.Controls.Add(Me.txtRoomNumber)
        Me.grpGuest.Controls.Add(Me.txtFloorNumber)
        Me.grpGuest.Controls.Add(Me.txtSubPlantNumber)
        Me.grpGuest.Controls.Add(Me.LabelRoomNumber)
        Me.grpGuest.Controls.Add(Me.Label41)
        Me.grpGuest.Controls.Add(Me.Label40)
        Me.grpGuest.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGuest.ForeColor = System.Drawing.Color.Lime
        Me.grpGuest.Location = New System.Drawing.Point(5, 13)
        Me.grpGuest.Margin = New System.Windows.Forms.Padding(4)
        Me.grpGuest.Name = "grpGuest"
        Me.grpGuest.Padding = New System.Windows.Forms.Padding(4)
        Me.grpGuest.Size = New System.Drawing.Size(495, 72)
        Me.grpGuest.TabIndex = 225
        Me.grpGuest.TabStop = False
        '
        'txtRoomNumber
        '
        Me.txtRoomNumber.BackColor = System.Drawing.Color.Black
        Me.txtRoomNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRoomNumber.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoomNumber.ForeColor = System.Drawing.Color.Yellow
        Me.txtRoomNumber.Location = New System.Drawing.Point(415, 9)
        Me.txtRoomNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRoomNumber.MaxLength = 3
        Me.txtRoomNumber.Name = "txtRoomNumber"
        Me.txtRoomNumber.Size = New System.Drawing.Size(75, 26)
        Me.txtRoomNumber.TabIndex = 21
        Me.txtRoomNumber.Text = "01"
        Me.txtRoomNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFloorNumber
        '
        Me.txtFloorNumber.BackColor = System.Drawing.Color.Black
        Me.txtFloorNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFloorNumber.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFloorNumber.ForeColor = System.Drawing.Color.Yellow
        Me.txtFloorNumber.Location = New System.Drawing.Point(164, 39)
        Me.txtFloorNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFloorNumber.MaxLength = 2
        Me.txtFloorNumber.Name = "txtFloorNumber"
        Me.txtFloorNumber.Size = New System.Drawing.Size(75, 26)
        Me.txtFloorNumber.TabIndex = 20
        Me.txtFloorNumber.Text = "01"
        Me.txtFloorNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubPlantNumber
        '
        Me.txtSubPlantNumber.BackColor = System.Drawing.Color.Black
        Me.txtSubPlantNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubPlantNumber.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubPlantNumber.ForeColor = System.Drawing.Color.Yellow
        Me.txtSubPlantNumber.Location = New System.Drawing.Point(164, 9)
        Me.txtSubPlantNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSubPlantNumber.MaxLength = 2
        Me.txtSubPlantNumber.Name = "txtSubPlantNumber"
        Me.txtSubPlantNumber.Size = New System.Drawing.Size(75, 26)
        Me.txtSubPlantNumber.TabIndex = 19
        Me.txtSubPlantNumber.Text = "01"
        Me.txtSubPlantNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRoomNumber
        '
        Me.LabelRoomNumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRoomNumber.ForeColor = System.Drawing.Color.Orchid
        Me.LabelRoomNumber.Location = New System.Drawing.Point(283, 14)
        Me.LabelRoomNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelRoomNumber.Name = "LabelRoomNumber"
        Me.LabelRoomNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LabelRoomNumber.Size = New System.Drawing.Size(121, 16)
        Me.LabelRoomNumber.TabIndex = 18
        Me.LabelRoomNumber.Text = "Room Number "
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Orchid
        Me.Label41.Location = New System.Drawing.Point(8, 44)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(157, 16)
        Me.Label41.TabIndex = 17
        Me.Label41.Text = "Floor Number (Zone)"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Orchid
        Me.Label40.Location = New System.Drawing.Point(8, 14)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(157, 17)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "Sub-Plant Number"
        '
        'GrpGuestCommonArea
        '
        Me.GrpGuestCommonArea.BackColor = System.Drawing.Color.Transparent
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest8)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest7)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest5)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest6)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest2)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest3)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest4)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest16)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest15)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest13)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest14)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest10)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest11)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest12)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest1)
        Me.GrpGuestCommonArea.Controls.Add(Me.chkAreeComGuest9)
        Me.GrpGuestCommonArea.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpGuestCommonArea.ForeColor = System.Drawing.Color.Lime
        Me.GrpGuestCommonArea.Location = New System.Drawing.Point(22, 272)
        Me.GrpGuestCommonArea.Margin = New System.Windows.Forms.Padding(4)
        Me.GrpGuestCommonArea.Name = "GrpGuestCommonArea"
        Me.GrpGuestCommonArea.Padding = New System.Windows.Forms.Padding(4)
        Me.GrpGuestCommonArea.Size = New System.Drawing.Size(501, 57)
        Me.GrpGuestCommonArea.TabIndex = 226
        Me.GrpGuestCommonArea.TabStop = False
        Me.GrpGuestCommonArea.Text = "Common Area Access"
        '
        'chkAreeComGuest8
        '
        Me.chkAreeComGuest8.AutoSize = True
        Me.chkAreeComGuest8.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest8.Location = New System.Drawing.Point(451, 19)
        Me.chkAreeComGuest8.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest8.Name = "chkAreeComGuest8"
        Me.chkAreeComGuest8.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComGuest8.TabIndex = 186
        Me.chkAreeComGuest8.Text = "8"
        Me.chkAreeComGuest8.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest7
        '
        Me.chkAreeComGuest7.AutoSize = True
        Me.chkAreeComGuest7.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest7.Location = New System.Drawing.Point(388, 19)
        Me.chkAreeComGuest7.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest7.Name = "chkAreeComGuest7"
        Me.chkAreeComGuest7.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComGuest7.TabIndex = 185
        Me.chkAreeComGuest7.Text = "7"
        Me.chkAreeComGuest7.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest5
        '
        Me.chkAreeComGuest5.AutoSize = True
        Me.chkAreeComGuest5.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest5.Location = New System.Drawing.Point(262, 19)
        Me.chkAreeComGuest5.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest5.Name = "chkAreeComGuest5"
        Me.chkAreeComGuest5.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComGuest5.TabIndex = 183
        Me.chkAreeComGuest5.Text = "5"
        Me.chkAreeComGuest5.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest6
        '
        Me.chkAreeComGuest6.AutoSize = True
        Me.chkAreeComGuest6.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest6.Location = New System.Drawing.Point(325, 19)
        Me.chkAreeComGuest6.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest6.Name = "chkAreeComGuest6"
        Me.chkAreeComGuest6.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComGuest6.TabIndex = 184
        Me.chkAreeComGuest6.Text = "6"
        Me.chkAreeComGuest6.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest2
        '
        Me.chkAreeComGuest2.AutoSize = True
        Me.chkAreeComGuest2.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest2.Location = New System.Drawing.Point(73, 19)
        Me.chkAreeComGuest2.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest2.Name = "chkAreeComGuest2"
        Me.chkAreeComGuest2.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComGuest2.TabIndex = 180
        Me.chkAreeComGuest2.Text = "2"
        Me.chkAreeComGuest2.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest3
        '
        Me.chkAreeComGuest3.AutoSize = True
        Me.chkAreeComGuest3.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest3.Location = New System.Drawing.Point(136, 19)
        Me.chkAreeComGuest3.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest3.Name = "chkAreeComGuest3"
        Me.chkAreeComGuest3.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComGuest3.TabIndex = 181
        Me.chkAreeComGuest3.Text = "3"
        Me.chkAreeComGuest3.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest4
        '
        Me.chkAreeComGuest4.AutoSize = True
        Me.chkAreeComGuest4.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest4.Location = New System.Drawing.Point(199, 19)
        Me.chkAreeComGuest4.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest4.Name = "chkAreeComGuest4"
        Me.chkAreeComGuest4.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComGuest4.TabIndex = 182
        Me.chkAreeComGuest4.Text = "4"
        Me.chkAreeComGuest4.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest16
        '
        Me.chkAreeComGuest16.AutoSize = True
        Me.chkAreeComGuest16.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest16.Location = New System.Drawing.Point(451, 38)
        Me.chkAreeComGuest16.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest16.Name = "chkAreeComGuest16"
        Me.chkAreeComGuest16.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComGuest16.TabIndex = 179
        Me.chkAreeComGuest16.Text = "16"
        Me.chkAreeComGuest16.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest15
        '
        Me.chkAreeComGuest15.AutoSize = True
        Me.chkAreeComGuest15.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest15.Location = New System.Drawing.Point(388, 38)
        Me.chkAreeComGuest15.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest15.Name = "chkAreeComGuest15"
        Me.chkAreeComGuest15.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComGuest15.TabIndex = 178
        Me.chkAreeComGuest15.Text = "15"
        Me.chkAreeComGuest15.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest13
        '
        Me.chkAreeComGuest13.AutoSize = True
        Me.chkAreeComGuest13.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest13.Location = New System.Drawing.Point(262, 38)
        Me.chkAreeComGuest13.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest13.Name = "chkAreeComGuest13"
        Me.chkAreeComGuest13.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComGuest13.TabIndex = 176
        Me.chkAreeComGuest13.Text = "13"
        Me.chkAreeComGuest13.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest14
        '
        Me.chkAreeComGuest14.AutoSize = True
        Me.chkAreeComGuest14.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest14.Location = New System.Drawing.Point(325, 38)
        Me.chkAreeComGuest14.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest14.Name = "chkAreeComGuest14"
        Me.chkAreeComGuest14.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComGuest14.TabIndex = 177
        Me.chkAreeComGuest14.Text = "14"
        Me.chkAreeComGuest14.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest10
        '
        Me.chkAreeComGuest10.AutoSize = True
        Me.chkAreeComGuest10.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest10.Location = New System.Drawing.Point(73, 38)
        Me.chkAreeComGuest10.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest10.Name = "chkAreeComGuest10"
        Me.chkAreeComGuest10.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComGuest10.TabIndex = 173
        Me.chkAreeComGuest10.Text = "10"
        Me.chkAreeComGuest10.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest11
        '
        Me.chkAreeComGuest11.AutoSize = True
        Me.chkAreeComGuest11.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest11.Location = New System.Drawing.Point(136, 38)
        Me.chkAreeComGuest11.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest11.Name = "chkAreeComGuest11"
        Me.chkAreeComGuest11.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComGuest11.TabIndex = 174
        Me.chkAreeComGuest11.Text = "11"
        Me.chkAreeComGuest11.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest12
        '
        Me.chkAreeComGuest12.AutoSize = True
        Me.chkAreeComGuest12.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest12.Location = New System.Drawing.Point(199, 38)
        Me.chkAreeComGuest12.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest12.Name = "chkAreeComGuest12"
        Me.chkAreeComGuest12.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComGuest12.TabIndex = 175
        Me.chkAreeComGuest12.Text = "12"
        Me.chkAreeComGuest12.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest1
        '
        Me.chkAreeComGuest1.AutoSize = True
        Me.chkAreeComGuest1.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest1.Location = New System.Drawing.Point(10, 19)
        Me.chkAreeComGuest1.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest1.Name = "chkAreeComGuest1"
        Me.chkAreeComGuest1.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComGuest1.TabIndex = 81
        Me.chkAreeComGuest1.Text = "1"
        Me.chkAreeComGuest1.UseVisualStyleBackColor = False
        '
        'chkAreeComGuest9
        '
        Me.chkAreeComGuest9.AutoSize = True
        Me.chkAreeComGuest9.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComGuest9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComGuest9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComGuest9.Location = New System.Drawing.Point(10, 38)
        Me.chkAreeComGuest9.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComGuest9.Name = "chkAreeComGuest9"
        Me.chkAreeComGuest9.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComGuest9.TabIndex = 80
        Me.chkAreeComGuest9.Text = "9"
        Me.chkAreeComGuest9.UseVisualStyleBackColor = False
        '
        'aaa
        '
        Me.aaa.BackColor = System.Drawing.Color.Transparent
        Me.aaa.Controls.Add(Me.chkAreaPay8)
        Me.aaa.Controls.Add(Me.chkAreaPay7)
        Me.aaa.Controls.Add(Me.chkAreaPay6)
        Me.aaa.Controls.Add(Me.chkAreaPay5)
        Me.aaa.Controls.Add(Me.chkAreaPay4)
        Me.aaa.Controls.Add(Me.txtAreaComCR1)
        Me.aaa.Controls.Add(Me.chkAreaPay3)
        Me.aaa.Controls.Add(Me.lblAreaComPay1)
        Me.aaa.Controls.Add(Me.chkAreaPay2)
        Me.aaa.Controls.Add(Me.datePkrAreaComS1)
        Me.aaa.Controls.Add(Me.chkAreaPay1)
        Me.aaa.Controls.Add(Me.txtAreaComCR2)
        Me.aaa.Controls.Add(Me.lblAreaComPay2)
        Me.aaa.Controls.Add(Me.datePkrAreaComS2)
        Me.aaa.Controls.Add(Me.txtAreaComCR3)
        Me.aaa.Controls.Add(Me.lblAreaComPay3)
        Me.aaa.Controls.Add(Me.datePkrAreaComS3)
        Me.aaa.Controls.Add(Me.txtAreaComCR4)
        Me.aaa.Controls.Add(Me.lblAreaComPay4)
        Me.aaa.Controls.Add(Me.datePkrAreaComS4)
        Me.aaa.Controls.Add(Me.txtAreaComCR5)
        Me.aaa.Controls.Add(Me.lblAreaComPay5)
        Me.aaa.Controls.Add(Me.datePkrAreaComS5)
        Me.aaa.Controls.Add(Me.txtAreaComCR6)
        Me.aaa.Controls.Add(Me.lblAreaComPay6)
        Me.aaa.Controls.Add(Me.datePkrAreaComS6)
        Me.aaa.Controls.Add(Me.txtAreaComCR7)
        Me.aaa.Controls.Add(Me.lblAreaComPay7)
        Me.aaa.Controls.Add(Me.datePkrAreaComS7)
        Me.aaa.Controls.Add(Me.txtAreaComCR8)
        Me.aaa.Controls.Add(Me.lblAreaComPay8)
        Me.aaa.Controls.Add(Me.datePkrAreaComS8)
        Me.aaa.ForeColor = System.Drawing.Color.Lime
        Me.aaa.Location = New System.Drawing.Point(5, 9)
        Me.aaa.Margin = New System.Windows.Forms.Padding(4)
        Me.aaa.Name = "aaa"
        Me.aaa.Padding = New System.Windows.Forms.Padding(4)
        Me.aaa.Size = New System.Drawing.Size(493, 204)
        Me.aaa.TabIndex = 223
        Me.aaa.TabStop = False
        '
        'chkAreaPay8
        '
        Me.chkAreaPay8.AutoSize = True
        Me.chkAreaPay8.ForeColor = System.Drawing.Color.White
        Me.chkAreaPay8.Location = New System.Drawing.Point(255, 159)
        Me.chkAreaPay8.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAreaPay8.Name = "chkAreaPay8"
        Me.chkAreaPay8.Size = New System.Drawing.Size(15, 14)
        Me.chkAreaPay8.TabIndex = 87
        Me.chkAreaPay8.UseVisualStyleBackColor = True
        '
        'chkAreaPay7
        '
        Me.chkAreaPay7.AutoSize = True
        Me.chkAreaPay7.ForeColor = System.Drawing.Color.White
        Me.chkAreaPay7.Location = New System.Drawing.Point(255, 113)
        Me.chkAreaPay7.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAreaPay7.Name = "chkAreaPay7"
        Me.chkAreaPay7.Size = New System.Drawing.Size(15, 14)
        Me.chkAreaPay7.TabIndex = 86
        Me.chkAreaPay7.UseVisualStyleBackColor = True
        '
        'chkAreaPay6
        '
        Me.chkAreaPay6.AutoSize = True
        Me.chkAreaPay6.ForeColor = System.Drawing.Color.White
        Me.chkAreaPay6.Location = New System.Drawing.Point(255, 66)
        Me.chkAreaPay6.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAreaPay6.Name = "chkAreaPay6"
        Me.chkAreaPay6.Size = New System.Drawing.Size(15, 14)
        Me.chkAreaPay6.TabIndex = 85
        Me.chkAreaPay6.UseVisualStyleBackColor = True
        '
        'chkAreaPay5
        '
        Me.chkAreaPay5.AutoSize = True
        Me.chkAreaPay5.ForeColor = System.Drawing.Color.White
        Me.chkAreaPay5.Location = New System.Drawing.Point(255, 19)
        Me.chkAreaPay5.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAreaPay5.Name = "chkAreaPay5"
        Me.chkAreaPay5.Size = New System.Drawing.Size(15, 14)
        Me.chkAreaPay5.TabIndex = 84
        Me.chkAreaPay5.UseVisualStyleBackColor = True
        '
        'chkAreaPay4
        '
        Me.chkAreaPay4.AutoSize = True
        Me.chkAreaPay4.ForeColor = System.Drawing.Color.White
        Me.chkAreaPay4.Location = New System.Drawing.Point(6, 159)
        Me.chkAreaPay4.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAreaPay4.Name = "chkAreaPay4"
        Me.chkAreaPay4.Size = New System.Drawing.Size(15, 14)
        Me.chkAreaPay4.TabIndex = 83
        Me.chkAreaPay4.UseVisualStyleBackColor = True
        '
        'txtAreaComCR1
        '
        Me.txtAreaComCR1.BackColor = System.Drawing.Color.Black
        Me.txtAreaComCR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAreaComCR1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAreaComCR1.Enabled = False
        Me.txtAreaComCR1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComCR1.ForeColor = System.Drawing.Color.Lime
        Me.txtAreaComCR1.Location = New System.Drawing.Point(196, 14)
        Me.txtAreaComCR1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaComCR1.MaxLength = 3
        Me.txtAreaComCR1.Name = "txtAreaComCR1"
        Me.txtAreaComCR1.Size = New System.Drawing.Size(40, 22)
        Me.txtAreaComCR1.TabIndex = 63
        Me.txtAreaComCR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkAreaPay3
        '
        Me.chkAreaPay3.AutoSize = True
        Me.chkAreaPay3.ForeColor = System.Drawing.Color.White
        Me.chkAreaPay3.Location = New System.Drawing.Point(6, 112)
        Me.chkAreaPay3.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAreaPay3.Name = "chkAreaPay3"
        Me.chkAreaPay3.Size = New System.Drawing.Size(15, 14)
        Me.chkAreaPay3.TabIndex = 82
        Me.chkAreaPay3.UseVisualStyleBackColor = True
        '
        'lblAreaComPay1
        '
        Me.lblAreaComPay1.AutoSize = True
        Me.lblAreaComPay1.Enabled = False
        Me.lblAreaComPay1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaComPay1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAreaComPay1.Location = New System.Drawing.Point(42, 19)
        Me.lblAreaComPay1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaComPay1.Name = "lblAreaComPay1"
        Me.lblAreaComPay1.Size = New System.Drawing.Size(116, 16)
        Me.lblAreaComPay1.TabIndex = 62
        Me.lblAreaComPay1.Text = "Payment Area #1"
        Me.lblAreaComPay1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAreaPay2
        '
        Me.chkAreaPay2.AutoSize = True
        Me.chkAreaPay2.ForeColor = System.Drawing.Color.White
        Me.chkAreaPay2.Location = New System.Drawing.Point(6, 66)
        Me.chkAreaPay2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAreaPay2.Name = "chkAreaPay2"
        Me.chkAreaPay2.Size = New System.Drawing.Size(15, 14)
        Me.chkAreaPay2.TabIndex = 81
        Me.chkAreaPay2.UseVisualStyleBackColor = True
        '
        'datePkrAreaComS1
        '
        Me.datePkrAreaComS1.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datePkrAreaComS1.Enabled = False
        Me.datePkrAreaComS1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrAreaComS1.Location = New System.Drawing.Point(6, 37)
        Me.datePkrAreaComS1.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrAreaComS1.MinDate = New Date(2008, 1, 1, 0, 0, 0, 0)
        Me.datePkrAreaComS1.Name = "datePkrAreaComS1"
        Me.datePkrAreaComS1.Size = New System.Drawing.Size(230, 22)
        Me.datePkrAreaComS1.TabIndex = 61
        '
        'chkAreaPay1
        '
        Me.chkAreaPay1.AutoSize = True
        Me.chkAreaPay1.ForeColor = System.Drawing.Color.White
        Me.chkAreaPay1.Location = New System.Drawing.Point(6, 19)
        Me.chkAreaPay1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAreaPay1.Name = "chkAreaPay1"
        Me.chkAreaPay1.Size = New System.Drawing.Size(15, 14)
        Me.chkAreaPay1.TabIndex = 80
        Me.chkAreaPay1.UseVisualStyleBackColor = True
        '
        'txtAreaComCR2
        '
        Me.txtAreaComCR2.BackColor = System.Drawing.Color.Black
        Me.txtAreaComCR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAreaComCR2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAreaComCR2.Enabled = False
        Me.txtAreaComCR2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComCR2.ForeColor = System.Drawing.Color.Lime
        Me.txtAreaComCR2.Location = New System.Drawing.Point(196, 61)
        Me.txtAreaComCR2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaComCR2.MaxLength = 3
        Me.txtAreaComCR2.Name = "txtAreaComCR2"
        Me.txtAreaComCR2.Size = New System.Drawing.Size(40, 22)
        Me.txtAreaComCR2.TabIndex = 60
        Me.txtAreaComCR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAreaComPay2
        '
        Me.lblAreaComPay2.AutoSize = True
        Me.lblAreaComPay2.Enabled = False
        Me.lblAreaComPay2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaComPay2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAreaComPay2.Location = New System.Drawing.Point(42, 66)
        Me.lblAreaComPay2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaComPay2.Name = "lblAreaComPay2"
        Me.lblAreaComPay2.Size = New System.Drawing.Size(120, 16)
        Me.lblAreaComPay2.TabIndex = 59
        Me.lblAreaComPay2.Text = "Payment Area  #2"
        Me.lblAreaComPay2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datePkrAreaComS2
        '
        Me.datePkrAreaComS2.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datePkrAreaComS2.Enabled = False
        Me.datePkrAreaComS2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrAreaComS2.Location = New System.Drawing.Point(6, 84)
        Me.datePkrAreaComS2.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrAreaComS2.MinDate = New Date(2008, 1, 1, 0, 0, 0, 0)
        Me.datePkrAreaComS2.Name = "datePkrAreaComS2"
        Me.datePkrAreaComS2.Size = New System.Drawing.Size(230, 22)
        Me.datePkrAreaComS2.TabIndex = 58
        '
        'txtAreaComCR3
        '
        Me.txtAreaComCR3.BackColor = System.Drawing.Color.Black
        Me.txtAreaComCR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAreaComCR3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAreaComCR3.Enabled = False
        Me.txtAreaComCR3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComCR3.ForeColor = System.Drawing.Color.Lime
        Me.txtAreaComCR3.Location = New System.Drawing.Point(196, 108)
        Me.txtAreaComCR3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaComCR3.MaxLength = 3
        Me.txtAreaComCR3.Name = "txtAreaComCR3"
        Me.txtAreaComCR3.Size = New System.Drawing.Size(40, 22)
        Me.txtAreaComCR3.TabIndex = 57
        Me.txtAreaComCR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAreaComPay3
        '
        Me.lblAreaComPay3.AutoSize = True
        Me.lblAreaComPay3.Enabled = False
        Me.lblAreaComPay3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaComPay3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAreaComPay3.Location = New System.Drawing.Point(42, 112)
        Me.lblAreaComPay3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaComPay3.Name = "lblAreaComPay3"
        Me.lblAreaComPay3.Size = New System.Drawing.Size(120, 16)
        Me.lblAreaComPay3.TabIndex = 56
        Me.lblAreaComPay3.Text = "Payment Area  #3"
        Me.lblAreaComPay3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datePkrAreaComS3
        '
        Me.datePkrAreaComS3.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datePkrAreaComS3.Enabled = False
        Me.datePkrAreaComS3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrAreaComS3.Location = New System.Drawing.Point(6, 132)
        Me.datePkrAreaComS3.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrAreaComS3.MinDate = New Date(2008, 1, 1, 0, 0, 0, 0)
        Me.datePkrAreaComS3.Name = "datePkrAreaComS3"
        Me.datePkrAreaComS3.Size = New System.Drawing.Size(230, 22)
        Me.datePkrAreaComS3.TabIndex = 55
        '
        'txtAreaComCR4
        '
        Me.txtAreaComCR4.BackColor = System.Drawing.Color.Black
        Me.txtAreaComCR4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAreaComCR4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAreaComCR4.Enabled = False
        Me.txtAreaComCR4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComCR4.ForeColor = System.Drawing.Color.Lime
        Me.txtAreaComCR4.Location = New System.Drawing.Point(196, 155)
        Me.txtAreaComCR4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaComCR4.MaxLength = 3
        Me.txtAreaComCR4.Name = "txtAreaComCR4"
        Me.txtAreaComCR4.Size = New System.Drawing.Size(40, 22)
        Me.txtAreaComCR4.TabIndex = 54
        Me.txtAreaComCR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAreaComPay4
        '
        Me.lblAreaComPay4.AutoSize = True
        Me.lblAreaComPay4.Enabled = False
        Me.lblAreaComPay4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaComPay4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAreaComPay4.Location = New System.Drawing.Point(42, 160)
        Me.lblAreaComPay4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaComPay4.Name = "lblAreaComPay4"
        Me.lblAreaComPay4.Size = New System.Drawing.Size(120, 16)
        Me.lblAreaComPay4.TabIndex = 53
        Me.lblAreaComPay4.Text = "Payment Area  #4"
        Me.lblAreaComPay4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datePkrAreaComS4
        '
        Me.datePkrAreaComS4.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datePkrAreaComS4.Enabled = False
        Me.datePkrAreaComS4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrAreaComS4.Location = New System.Drawing.Point(6, 178)
        Me.datePkrAreaComS4.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrAreaComS4.MinDate = New Date(2008, 1, 1, 0, 0, 0, 0)
        Me.datePkrAreaComS4.Name = "datePkrAreaComS4"
        Me.datePkrAreaComS4.Size = New System.Drawing.Size(230, 22)
        Me.datePkrAreaComS4.TabIndex = 52
        '
        'txtAreaComCR5
        '
        Me.txtAreaComCR5.BackColor = System.Drawing.Color.Black
        Me.txtAreaComCR5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAreaComCR5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAreaComCR5.Enabled = False
        Me.txtAreaComCR5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComCR5.ForeColor = System.Drawing.Color.Lime
        Me.txtAreaComCR5.Location = New System.Drawing.Point(445, 15)
        Me.txtAreaComCR5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaComCR5.MaxLength = 3
        Me.txtAreaComCR5.Name = "txtAreaComCR5"
        Me.txtAreaComCR5.Size = New System.Drawing.Size(40, 22)
        Me.txtAreaComCR5.TabIndex = 51
        Me.txtAreaComCR5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAreaComPay5
        '
        Me.lblAreaComPay5.AutoSize = True
        Me.lblAreaComPay5.Enabled = False
        Me.lblAreaComPay5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaComPay5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAreaComPay5.Location = New System.Drawing.Point(291, 20)
        Me.lblAreaComPay5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaComPay5.Name = "lblAreaComPay5"
        Me.lblAreaComPay5.Size = New System.Drawing.Size(120, 16)
        Me.lblAreaComPay5.TabIndex = 50
        Me.lblAreaComPay5.Text = "Payment Area  #5"
        Me.lblAreaComPay5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datePkrAreaComS5
        '
        Me.datePkrAreaComS5.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datePkrAreaComS5.Enabled = False
        Me.datePkrAreaComS5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrAreaComS5.Location = New System.Drawing.Point(255, 38)
        Me.datePkrAreaComS5.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrAreaComS5.MinDate = New Date(2008, 1, 1, 0, 0, 0, 0)
        Me.datePkrAreaComS5.Name = "datePkrAreaComS5"
        Me.datePkrAreaComS5.Size = New System.Drawing.Size(230, 22)
        Me.datePkrAreaComS5.TabIndex = 49
        '
        'txtAreaComCR6
        '
        Me.txtAreaComCR6.BackColor = System.Drawing.Color.Black
        Me.txtAreaComCR6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAreaComCR6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAreaComCR6.Enabled = False
        Me.txtAreaComCR6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComCR6.ForeColor = System.Drawing.Color.Lime
        Me.txtAreaComCR6.Location = New System.Drawing.Point(445, 62)
        Me.txtAreaComCR6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaComCR6.MaxLength = 3
        Me.txtAreaComCR6.Name = "txtAreaComCR6"
        Me.txtAreaComCR6.Size = New System.Drawing.Size(40, 22)
        Me.txtAreaComCR6.TabIndex = 48
        Me.txtAreaComCR6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAreaComPay6
        '
        Me.lblAreaComPay6.AutoSize = True
        Me.lblAreaComPay6.Enabled = False
        Me.lblAreaComPay6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaComPay6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAreaComPay6.Location = New System.Drawing.Point(291, 67)
        Me.lblAreaComPay6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaComPay6.Name = "lblAreaComPay6"
        Me.lblAreaComPay6.Size = New System.Drawing.Size(120, 16)
        Me.lblAreaComPay6.TabIndex = 47
        Me.lblAreaComPay6.Text = "Payment Area  #6"
        Me.lblAreaComPay6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datePkrAreaComS6
        '
        Me.datePkrAreaComS6.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datePkrAreaComS6.Enabled = False
        Me.datePkrAreaComS6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrAreaComS6.Location = New System.Drawing.Point(255, 85)
        Me.datePkrAreaComS6.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrAreaComS6.MinDate = New Date(2008, 1, 1, 0, 0, 0, 0)
        Me.datePkrAreaComS6.Name = "datePkrAreaComS6"
        Me.datePkrAreaComS6.Size = New System.Drawing.Size(230, 22)
        Me.datePkrAreaComS6.TabIndex = 46
        '
        'txtAreaComCR7
        '
        Me.txtAreaComCR7.BackColor = System.Drawing.Color.Black
        Me.txtAreaComCR7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAreaComCR7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAreaComCR7.Enabled = False
        Me.txtAreaComCR7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComCR7.ForeColor = System.Drawing.Color.Lime
        Me.txtAreaComCR7.Location = New System.Drawing.Point(445, 109)
        Me.txtAreaComCR7.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaComCR7.MaxLength = 3
        Me.txtAreaComCR7.Name = "txtAreaComCR7"
        Me.txtAreaComCR7.Size = New System.Drawing.Size(40, 22)
        Me.txtAreaComCR7.TabIndex = 45
        Me.txtAreaComCR7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAreaComPay7
        '
        Me.lblAreaComPay7.AutoSize = True
        Me.lblAreaComPay7.Enabled = False
        Me.lblAreaComPay7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaComPay7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAreaComPay7.Location = New System.Drawing.Point(291, 114)
        Me.lblAreaComPay7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaComPay7.Name = "lblAreaComPay7"
        Me.lblAreaComPay7.Size = New System.Drawing.Size(120, 16)
        Me.lblAreaComPay7.TabIndex = 44
        Me.lblAreaComPay7.Text = "Payment Area  #7"
        Me.lblAreaComPay7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datePkrAreaComS7
        '
        Me.datePkrAreaComS7.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datePkrAreaComS7.Enabled = False
        Me.datePkrAreaComS7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrAreaComS7.Location = New System.Drawing.Point(255, 132)
        Me.datePkrAreaComS7.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrAreaComS7.MinDate = New Date(2008, 1, 1, 0, 0, 0, 0)
        Me.datePkrAreaComS7.Name = "datePkrAreaComS7"
        Me.datePkrAreaComS7.Size = New System.Drawing.Size(230, 22)
        Me.datePkrAreaComS7.TabIndex = 43
        '
        'txtAreaComCR8
        '
        Me.txtAreaComCR8.BackColor = System.Drawing.Color.Black
        Me.txtAreaComCR8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAreaComCR8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAreaComCR8.Enabled = False
        Me.txtAreaComCR8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComCR8.ForeColor = System.Drawing.Color.Lime
        Me.txtAreaComCR8.Location = New System.Drawing.Point(445, 156)
        Me.txtAreaComCR8.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAreaComCR8.MaxLength = 3
        Me.txtAreaComCR8.Name = "txtAreaComCR8"
        Me.txtAreaComCR8.Size = New System.Drawing.Size(40, 22)
        Me.txtAreaComCR8.TabIndex = 42
        Me.txtAreaComCR8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAreaComPay8
        '
        Me.lblAreaComPay8.AutoSize = True
        Me.lblAreaComPay8.Enabled = False
        Me.lblAreaComPay8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaComPay8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAreaComPay8.Location = New System.Drawing.Point(291, 157)
        Me.lblAreaComPay8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAreaComPay8.Name = "lblAreaComPay8"
        Me.lblAreaComPay8.Size = New System.Drawing.Size(120, 16)
        Me.lblAreaComPay8.TabIndex = 41
        Me.lblAreaComPay8.Text = "Payment Area  #8"
        Me.lblAreaComPay8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'datePkrAreaComS8
        '
        Me.datePkrAreaComS8.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.datePkrAreaComS8.Enabled = False
        Me.datePkrAreaComS8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datePkrAreaComS8.Location = New System.Drawing.Point(255, 179)
        Me.datePkrAreaComS8.Margin = New System.Windows.Forms.Padding(4)
        Me.datePkrAreaComS8.MinDate = New Date(2008, 1, 1, 0, 0, 0, 0)
        Me.datePkrAreaComS8.Name = "datePkrAreaComS8"
        Me.datePkrAreaComS8.Size = New System.Drawing.Size(230, 22)
        Me.datePkrAreaComS8.TabIndex = 8
        '
        'grpPersonale
        '
        Me.grpPersonale.BackColor = System.Drawing.Color.Transparent
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom08)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom07)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom05)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom06)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom02)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom03)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom04)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom16)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom15)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom13)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom14)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom10)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom11)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom12)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom01)
        Me.grpPersonale.Controls.Add(Me.chkServiceRoom09)
        Me.grpPersonale.Controls.Add(Me.serviceRoomsAllowed)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService08)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService07)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService05)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService06)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService02)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService03)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService04)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService16)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService15)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService13)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService14)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService10)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService11)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService12)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService01)
        Me.grpPersonale.Controls.Add(Me.chkAreeComService09)
        Me.grpPersonale.Controls.Add(Me.lblCommonAreasAllowed)
        Me.grpPersonale.Controls.Add(Me.chkZone08)
        Me.grpPersonale.Controls.Add(Me.chkZone05)
        Me.grpPersonale.Controls.Add(Me.chkZone02)
        Me.grpPersonale.Controls.Add(Me.chkZone04)
        Me.grpPersonale.Controls.Add(Me.chkZone01)
        Me.grpPersonale.Controls.Add(Me.chkZone03)
        Me.grpPersonale.Controls.Add(Me.chkZone06)
        Me.grpPersonale.Controls.Add(Me.chkZone07)
        Me.grpPersonale.Controls.Add(Me.chkZone16)
        Me.grpPersonale.Controls.Add(Me.chkZone13)
        Me.grpPersonale.Controls.Add(Me.chkZone10)
        Me.grpPersonale.Controls.Add(Me.chkZone12)
        Me.grpPersonale.Controls.Add(Me.chkZone09)
        Me.grpPersonale.Controls.Add(Me.chkZone11)
        Me.grpPersonale.Controls.Add(Me.chkZone14)
        Me.grpPersonale.Controls.Add(Me.chkZone15)
        Me.grpPersonale.Controls.Add(Me.chkSubPlant08)
        Me.grpPersonale.Controls.Add(Me.chkSubPlant05)
        Me.grpPersonale.Controls.Add(Me.chkSubPlant02)
        Me.grpPersonale.Controls.Add(Me.chkSubPlant04)
        Me.grpPersonale.Controls.Add(Me.chkSubPlant01)
        Me.grpPersonale.Controls.Add(Me.chkSubPlant03)
        Me.grpPersonale.Controls.Add(Me.chkSubPlant06)
        Me.grpPersonale.Controls.Add(Me.chkSubPlant07)
        Me.grpPersonale.Controls.Add(Me.lblFloorsAllowed)
        Me.grpPersonale.Controls.Add(Me.lblSubPlantsAllowed)
        Me.grpPersonale.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPersonale.ForeColor = System.Drawing.Color.Lime
        Me.grpPersonale.Location = New System.Drawing.Point(22, 143)
        Me.grpPersonale.Margin = New System.Windows.Forms.Padding(4)
        Me.grpPersonale.Name = "grpPersonale"
        Me.grpPersonale.Padding = New System.Windows.Forms.Padding(4)
        Me.grpPersonale.Size = New System.Drawing.Size(502, 205)
        Me.grpPersonale.TabIndex = 193
        Me.grpPersonale.TabStop = False
        Me.grpPersonale.Text = "Service Cards Datas"
        '
        'chkServiceRoom08
        '
        Me.chkServiceRoom08.AutoSize = True
        Me.chkServiceRoom08.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom08.Location = New System.Drawing.Point(458, 167)
        Me.chkServiceRoom08.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom08.Name = "chkServiceRoom08"
        Me.chkServiceRoom08.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom08.TabIndex = 219
        Me.chkServiceRoom08.Text = "24"
        Me.chkServiceRoom08.UseVisualStyleBackColor = False
        '
        'chkServiceRoom07
        '
        Me.chkServiceRoom07.AutoSize = True
        Me.chkServiceRoom07.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom07.Location = New System.Drawing.Point(394, 167)
        Me.chkServiceRoom07.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom07.Name = "chkServiceRoom07"
        Me.chkServiceRoom07.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom07.TabIndex = 218
        Me.chkServiceRoom07.Text = "23"
        Me.chkServiceRoom07.UseVisualStyleBackColor = False
        '
        'chkServiceRoom05
        '
        Me.chkServiceRoom05.AutoSize = True
        Me.chkServiceRoom05.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom05.Location = New System.Drawing.Point(266, 167)
        Me.chkServiceRoom05.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom05.Name = "chkServiceRoom05"
        Me.chkServiceRoom05.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom05.TabIndex = 216
        Me.chkServiceRoom05.Text = "21"
        Me.chkServiceRoom05.UseVisualStyleBackColor = False
        '
        'chkServiceRoom06
        '
        Me.chkServiceRoom06.AutoSize = True
        Me.chkServiceRoom06.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom06.Location = New System.Drawing.Point(330, 167)
        Me.chkServiceRoom06.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom06.Name = "chkServiceRoom06"
        Me.chkServiceRoom06.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom06.TabIndex = 217
        Me.chkServiceRoom06.Text = "22"
        Me.chkServiceRoom06.UseVisualStyleBackColor = False
        '
        'chkServiceRoom02
        '
        Me.chkServiceRoom02.AutoSize = True
        Me.chkServiceRoom02.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom02.Location = New System.Drawing.Point(74, 167)
        Me.chkServiceRoom02.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom02.Name = "chkServiceRoom02"
        Me.chkServiceRoom02.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom02.TabIndex = 213
        Me.chkServiceRoom02.Text = "18"
        Me.chkServiceRoom02.UseVisualStyleBackColor = False
        '
        'chkServiceRoom03
        '
        Me.chkServiceRoom03.AutoSize = True
        Me.chkServiceRoom03.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom03.Location = New System.Drawing.Point(138, 167)
        Me.chkServiceRoom03.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom03.Name = "chkServiceRoom03"
        Me.chkServiceRoom03.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom03.TabIndex = 214
        Me.chkServiceRoom03.Text = "19"
        Me.chkServiceRoom03.UseVisualStyleBackColor = False
        '
        'chkServiceRoom04
        '
        Me.chkServiceRoom04.AutoSize = True
        Me.chkServiceRoom04.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom04.Location = New System.Drawing.Point(202, 167)
        Me.chkServiceRoom04.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom04.Name = "chkServiceRoom04"
        Me.chkServiceRoom04.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom04.TabIndex = 215
        Me.chkServiceRoom04.Text = "20"
        Me.chkServiceRoom04.UseVisualStyleBackColor = False
        '
        'chkServiceRoom16
        '
        Me.chkServiceRoom16.AutoSize = True
        Me.chkServiceRoom16.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom16.Location = New System.Drawing.Point(458, 186)
        Me.chkServiceRoom16.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom16.Name = "chkServiceRoom16"
        Me.chkServiceRoom16.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom16.TabIndex = 212
        Me.chkServiceRoom16.Text = "32"
        Me.chkServiceRoom16.UseVisualStyleBackColor = False
        '
        'chkServiceRoom15
        '
        Me.chkServiceRoom15.AutoSize = True
        Me.chkServiceRoom15.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom15.Location = New System.Drawing.Point(394, 186)
        Me.chkServiceRoom15.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom15.Name = "chkServiceRoom15"
        Me.chkServiceRoom15.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom15.TabIndex = 211
        Me.chkServiceRoom15.Text = "31"
        Me.chkServiceRoom15.UseVisualStyleBackColor = False
        '
        'chkServiceRoom13
        '
        Me.chkServiceRoom13.AutoSize = True
        Me.chkServiceRoom13.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom13.Location = New System.Drawing.Point(266, 186)
        Me.chkServiceRoom13.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom13.Name = "chkServiceRoom13"
        Me.chkServiceRoom13.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom13.TabIndex = 209
        Me.chkServiceRoom13.Text = "29"
        Me.chkServiceRoom13.UseVisualStyleBackColor = False
        '
        'chkServiceRoom14
        '
        Me.chkServiceRoom14.AutoSize = True
        Me.chkServiceRoom14.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom14.Location = New System.Drawing.Point(330, 186)
        Me.chkServiceRoom14.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom14.Name = "chkServiceRoom14"
        Me.chkServiceRoom14.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom14.TabIndex = 210
        Me.chkServiceRoom14.Text = "30"
        Me.chkServiceRoom14.UseVisualStyleBackColor = False
        '
        'chkServiceRoom10
        '
        Me.chkServiceRoom10.AutoSize = True
        Me.chkServiceRoom10.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom10.Location = New System.Drawing.Point(74, 186)
        Me.chkServiceRoom10.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom10.Name = "chkServiceRoom10"
        Me.chkServiceRoom10.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom10.TabIndex = 206
        Me.chkServiceRoom10.Text = "26"
        Me.chkServiceRoom10.UseVisualStyleBackColor = False
        '
        'chkServiceRoom11
        '
        Me.chkServiceRoom11.AutoSize = True
        Me.chkServiceRoom11.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom11.Location = New System.Drawing.Point(138, 186)
        Me.chkServiceRoom11.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom11.Name = "chkServiceRoom11"
        Me.chkServiceRoom11.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom11.TabIndex = 207
        Me.chkServiceRoom11.Text = "27"
        Me.chkServiceRoom11.UseVisualStyleBackColor = False
        '
        'chkServiceRoom12
        '
        Me.chkServiceRoom12.AutoSize = True
        Me.chkServiceRoom12.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom12.Location = New System.Drawing.Point(202, 186)
        Me.chkServiceRoom12.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom12.Name = "chkServiceRoom12"
        Me.chkServiceRoom12.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom12.TabIndex = 208
        Me.chkServiceRoom12.Text = "28"
        Me.chkServiceRoom12.UseVisualStyleBackColor = False
        '
        'chkServiceRoom01
        '
        Me.chkServiceRoom01.AutoSize = True
        Me.chkServiceRoom01.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom01.Location = New System.Drawing.Point(10, 167)
        Me.chkServiceRoom01.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom01.Name = "chkServiceRoom01"
        Me.chkServiceRoom01.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom01.TabIndex = 205
        Me.chkServiceRoom01.Text = "17"
        Me.chkServiceRoom01.UseVisualStyleBackColor = False
        '
        'chkServiceRoom09
        '
        Me.chkServiceRoom09.AutoSize = True
        Me.chkServiceRoom09.BackColor = System.Drawing.Color.Transparent
        Me.chkServiceRoom09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkServiceRoom09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkServiceRoom09.Location = New System.Drawing.Point(10, 186)
        Me.chkServiceRoom09.Margin = New System.Windows.Forms.Padding(1)
        Me.chkServiceRoom09.Name = "chkServiceRoom09"
        Me.chkServiceRoom09.Size = New System.Drawing.Size(38, 17)
        Me.chkServiceRoom09.TabIndex = 204
        Me.chkServiceRoom09.Text = "25"
        Me.chkServiceRoom09.UseVisualStyleBackColor = False
        '
        'serviceRoomsAllowed
        '
        Me.serviceRoomsAllowed.BackColor = System.Drawing.Color.Transparent
        Me.serviceRoomsAllowed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.serviceRoomsAllowed.Location = New System.Drawing.Point(4, 150)
        Me.serviceRoomsAllowed.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.serviceRoomsAllowed.Name = "serviceRoomsAllowed"
        Me.serviceRoomsAllowed.Size = New System.Drawing.Size(492, 18)
        Me.serviceRoomsAllowed.TabIndex = 203
        Me.serviceRoomsAllowed.Text = "------------------------------------------ Service Rooms Access -------------------------------------------"
        Me.serviceRoomsAllowed.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkAreeComService08
        '
        Me.chkAreeComService08.AutoSize = True
        Me.chkAreeComService08.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService08.Location = New System.Drawing.Point(458, 114)
        Me.chkAreeComService08.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService08.Name = "chkAreeComService08"
        Me.chkAreeComService08.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComService08.TabIndex = 202
        Me.chkAreeComService08.Text = "8"
        Me.chkAreeComService08.UseVisualStyleBackColor = False
        '
        'chkAreeComService07
        '
        Me.chkAreeComService07.AutoSize = True
        Me.chkAreeComService07.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService07.Location = New System.Drawing.Point(394, 114)
        Me.chkAreeComService07.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService07.Name = "chkAreeComService07"
        Me.chkAreeComService07.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComService07.TabIndex = 201
        Me.chkAreeComService07.Text = "7"
        Me.chkAreeComService07.UseVisualStyleBackColor = False
        '
        'chkAreeComService05
        '
        Me.chkAreeComService05.AutoSize = True
        Me.chkAreeComService05.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService05.Location = New System.Drawing.Point(266, 114)
        Me.chkAreeComService05.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService05.Name = "chkAreeComService05"
        Me.chkAreeComService05.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComService05.TabIndex = 199
        Me.chkAreeComService05.Text = "5"
        Me.chkAreeComService05.UseVisualStyleBackColor = False
        '
        'chkAreeComService06
        '
        Me.chkAreeComService06.AutoSize = True
        Me.chkAreeComService06.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService06.Location = New System.Drawing.Point(330, 114)
        Me.chkAreeComService06.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService06.Name = "chkAreeComService06"
        Me.chkAreeComService06.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComService06.TabIndex = 200
        Me.chkAreeComService06.Text = "6"
        Me.chkAreeComService06.UseVisualStyleBackColor = False
        '
        'chkAreeComService02
        '
        Me.chkAreeComService02.AutoSize = True
        Me.chkAreeComService02.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService02.Location = New System.Drawing.Point(74, 114)
        Me.chkAreeComService02.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService02.Name = "chkAreeComService02"
        Me.chkAreeComService02.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComService02.TabIndex = 196
        Me.chkAreeComService02.Text = "2"
        Me.chkAreeComService02.UseVisualStyleBackColor = False
        '
        'chkAreeComService03
        '
        Me.chkAreeComService03.AutoSize = True
        Me.chkAreeComService03.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService03.Location = New System.Drawing.Point(138, 114)
        Me.chkAreeComService03.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService03.Name = "chkAreeComService03"
        Me.chkAreeComService03.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComService03.TabIndex = 197
        Me.chkAreeComService03.Text = "3"
        Me.chkAreeComService03.UseVisualStyleBackColor = False
        '
        'chkAreeComService04
        '
        Me.chkAreeComService04.AutoSize = True
        Me.chkAreeComService04.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService04.Location = New System.Drawing.Point(202, 114)
        Me.chkAreeComService04.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService04.Name = "chkAreeComService04"
        Me.chkAreeComService04.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComService04.TabIndex = 198
        Me.chkAreeComService04.Text = "4"
        Me.chkAreeComService04.UseVisualStyleBackColor = False
        '
        'chkAreeComService16
        '
        Me.chkAreeComService16.AutoSize = True
        Me.chkAreeComService16.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService16.Location = New System.Drawing.Point(458, 133)
        Me.chkAreeComService16.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService16.Name = "chkAreeComService16"
        Me.chkAreeComService16.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComService16.TabIndex = 195
        Me.chkAreeComService16.Text = "16"
        Me.chkAreeComService16.UseVisualStyleBackColor = False
        '
        'chkAreeComService15
        '
        Me.chkAreeComService15.AutoSize = True
        Me.chkAreeComService15.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService15.Location = New System.Drawing.Point(394, 133)
        Me.chkAreeComService15.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService15.Name = "chkAreeComService15"
        Me.chkAreeComService15.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComService15.TabIndex = 194
        Me.chkAreeComService15.Text = "15"
        Me.chkAreeComService15.UseVisualStyleBackColor = False
        '
        'chkAreeComService13
        '
        Me.chkAreeComService13.AutoSize = True
        Me.chkAreeComService13.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService13.Location = New System.Drawing.Point(266, 133)
        Me.chkAreeComService13.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService13.Name = "chkAreeComService13"
        Me.chkAreeComService13.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComService13.TabIndex = 192
        Me.chkAreeComService13.Text = "13"
        Me.chkAreeComService13.UseVisualStyleBackColor = False
        '
        'chkAreeComService14
        '
        Me.chkAreeComService14.AutoSize = True
        Me.chkAreeComService14.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService14.Location = New System.Drawing.Point(330, 133)
        Me.chkAreeComService14.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService14.Name = "chkAreeComService14"
        Me.chkAreeComService14.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComService14.TabIndex = 193
        Me.chkAreeComService14.Text = "14"
        Me.chkAreeComService14.UseVisualStyleBackColor = False
        '
        'chkAreeComService10
        '
        Me.chkAreeComService10.AutoSize = True
        Me.chkAreeComService10.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService10.Location = New System.Drawing.Point(74, 133)
        Me.chkAreeComService10.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService10.Name = "chkAreeComService10"
        Me.chkAreeComService10.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComService10.TabIndex = 189
        Me.chkAreeComService10.Text = "10"
        Me.chkAreeComService10.UseVisualStyleBackColor = False
        '
        'chkAreeComService11
        '
        Me.chkAreeComService11.AutoSize = True
        Me.chkAreeComService11.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService11.Location = New System.Drawing.Point(138, 133)
        Me.chkAreeComService11.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService11.Name = "chkAreeComService11"
        Me.chkAreeComService11.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComService11.TabIndex = 190
        Me.chkAreeComService11.Text = "11"
        Me.chkAreeComService11.UseVisualStyleBackColor = False
        '
        'chkAreeComService12
        '
        Me.chkAreeComService12.AutoSize = True
        Me.chkAreeComService12.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService12.Location = New System.Drawing.Point(202, 133)
        Me.chkAreeComService12.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService12.Name = "chkAreeComService12"
        Me.chkAreeComService12.Size = New System.Drawing.Size(38, 17)
        Me.chkAreeComService12.TabIndex = 191
        Me.chkAreeComService12.Text = "12"
        Me.chkAreeComService12.UseVisualStyleBackColor = False
        '
        'chkAreeComService01
        '
        Me.chkAreeComService01.AutoSize = True
        Me.chkAreeComService01.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService01.Location = New System.Drawing.Point(10, 114)
        Me.chkAreeComService01.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService01.Name = "chkAreeComService01"
        Me.chkAreeComService01.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComService01.TabIndex = 188
        Me.chkAreeComService01.Text = "1"
        Me.chkAreeComService01.UseVisualStyleBackColor = False
        '
        'chkAreeComService09
        '
        Me.chkAreeComService09.AutoSize = True
        Me.chkAreeComService09.BackColor = System.Drawing.Color.Transparent
        Me.chkAreeComService09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAreeComService09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkAreeComService09.Location = New System.Drawing.Point(10, 133)
        Me.chkAreeComService09.Margin = New System.Windows.Forms.Padding(1)
        Me.chkAreeComService09.Name = "chkAreeComService09"
        Me.chkAreeComService09.Size = New System.Drawing.Size(32, 17)
        Me.chkAreeComService09.TabIndex = 187
        Me.chkAreeComService09.Text = "9"
        Me.chkAreeComService09.UseVisualStyleBackColor = False
        '
        'lblCommonAreasAllowed
        '
        Me.lblCommonAreasAllowed.BackColor = System.Drawing.Color.Transparent
        Me.lblCommonAreasAllowed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblCommonAreasAllowed.Location = New System.Drawing.Point(4, 96)
        Me.lblCommonAreasAllowed.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCommonAreasAllowed.Name = "lblCommonAreasAllowed"
        Me.lblCommonAreasAllowed.Size = New System.Drawing.Size(492, 18)
        Me.lblCommonAreasAllowed.TabIndex = 42
        Me.lblCommonAreasAllowed.Text = "------------------------------------------ Common Areas Access -------------------------------------------"
        Me.lblCommonAreasAllowed.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkZone08
        '
        Me.chkZone08.AutoSize = True
        Me.chkZone08.BackColor = System.Drawing.Color.Transparent
        Me.chkZone08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone08.Location = New System.Drawing.Point(458, 59)
        Me.chkZone08.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone08.Name = "chkZone08"
        Me.chkZone08.Size = New System.Drawing.Size(32, 17)
        Me.chkZone08.TabIndex = 39
        Me.chkZone08.Text = "8"
        Me.chkZone08.UseVisualStyleBackColor = False
        '
        'chkZone05
        '
        Me.chkZone05.AutoSize = True
        Me.chkZone05.BackColor = System.Drawing.Color.Transparent
        Me.chkZone05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone05.Location = New System.Drawing.Point(266, 59)
        Me.chkZone05.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone05.Name = "chkZone05"
        Me.chkZone05.Size = New System.Drawing.Size(32, 17)
        Me.chkZone05.TabIndex = 36
        Me.chkZone05.Text = "5"
        Me.chkZone05.UseVisualStyleBackColor = False
        '
        'chkZone02
        '
        Me.chkZone02.AutoSize = True
        Me.chkZone02.BackColor = System.Drawing.Color.Transparent
        Me.chkZone02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone02.Location = New System.Drawing.Point(74, 59)
        Me.chkZone02.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone02.Name = "chkZone02"
        Me.chkZone02.Size = New System.Drawing.Size(32, 17)
        Me.chkZone02.TabIndex = 32
        Me.chkZone02.Text = "2"
        Me.chkZone02.UseVisualStyleBackColor = False
        '
        'chkZone04
        '
        Me.chkZone04.AutoSize = True
        Me.chkZone04.BackColor = System.Drawing.Color.Transparent
        Me.chkZone04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone04.Location = New System.Drawing.Point(202, 59)
        Me.chkZone04.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone04.Name = "chkZone04"
        Me.chkZone04.Size = New System.Drawing.Size(32, 17)
        Me.chkZone04.TabIndex = 35
        Me.chkZone04.Text = "4"
        Me.chkZone04.UseVisualStyleBackColor = False
        '
        'chkZone01
        '
        Me.chkZone01.AutoSize = True
        Me.chkZone01.BackColor = System.Drawing.Color.Transparent
        Me.chkZone01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone01.Location = New System.Drawing.Point(10, 59)
        Me.chkZone01.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone01.Name = "chkZone01"
        Me.chkZone01.Size = New System.Drawing.Size(32, 17)
        Me.chkZone01.TabIndex = 33
        Me.chkZone01.Text = "1"
        Me.chkZone01.UseVisualStyleBackColor = False
        '
        'chkZone03
        '
        Me.chkZone03.AutoSize = True
        Me.chkZone03.BackColor = System.Drawing.Color.Transparent
        Me.chkZone03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone03.Location = New System.Drawing.Point(138, 59)
        Me.chkZone03.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone03.Name = "chkZone03"
        Me.chkZone03.Size = New System.Drawing.Size(32, 17)
        Me.chkZone03.TabIndex = 34
        Me.chkZone03.Text = "3"
        Me.chkZone03.UseVisualStyleBackColor = False
        '
        'chkZone06
        '
        Me.chkZone06.AutoSize = True
        Me.chkZone06.BackColor = System.Drawing.Color.Transparent
        Me.chkZone06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone06.Location = New System.Drawing.Point(330, 59)
        Me.chkZone06.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone06.Name = "chkZone06"
        Me.chkZone06.Size = New System.Drawing.Size(32, 17)
        Me.chkZone06.TabIndex = 37
        Me.chkZone06.Text = "6"
        Me.chkZone06.UseVisualStyleBackColor = False
        '
        'chkZone07
        '
        Me.chkZone07.AutoSize = True
        Me.chkZone07.BackColor = System.Drawing.Color.Transparent
        Me.chkZone07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone07.Location = New System.Drawing.Point(394, 59)
        Me.chkZone07.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone07.Name = "chkZone07"
        Me.chkZone07.Size = New System.Drawing.Size(32, 17)
        Me.chkZone07.TabIndex = 38
        Me.chkZone07.Text = "7"
        Me.chkZone07.UseVisualStyleBackColor = False
        '
        'chkZone16
        '
        Me.chkZone16.AutoSize = True
        Me.chkZone16.BackColor = System.Drawing.Color.Transparent
        Me.chkZone16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone16.Location = New System.Drawing.Point(458, 78)
        Me.chkZone16.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone16.Name = "chkZone16"
        Me.chkZone16.Size = New System.Drawing.Size(38, 17)
        Me.chkZone16.TabIndex = 31
        Me.chkZone16.Text = "16"
        Me.chkZone16.UseVisualStyleBackColor = False
        '
        'chkZone13
        '
        Me.chkZone13.AutoSize = True
        Me.chkZone13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone13.Location = New System.Drawing.Point(266, 78)
        Me.chkZone13.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone13.Name = "chkZone13"
        Me.chkZone13.Size = New System.Drawing.Size(38, 17)
        Me.chkZone13.TabIndex = 28
        Me.chkZone13.Text = "13"
        Me.chkZone13.UseVisualStyleBackColor = True
        '
        'chkZone10
        '
        Me.chkZone10.AutoSize = True
        Me.chkZone10.BackColor = System.Drawing.Color.Transparent
        Me.chkZone10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone10.Location = New System.Drawing.Point(74, 78)
        Me.chkZone10.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone10.Name = "chkZone10"
        Me.chkZone10.Size = New System.Drawing.Size(38, 17)
        Me.chkZone10.TabIndex = 24
        Me.chkZone10.Text = "10"
        Me.chkZone10.UseVisualStyleBackColor = False
        '
        'chkZone12
        '
        Me.chkZone12.AutoSize = True
        Me.chkZone12.BackColor = System.Drawing.Color.Transparent
        Me.chkZone12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone12.Location = New System.Drawing.Point(202, 78)
        Me.chkZone12.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone12.Name = "chkZone12"
        Me.chkZone12.Size = New System.Drawing.Size(38, 17)
        Me.chkZone12.TabIndex = 27
        Me.chkZone12.Text = "12"
        Me.chkZone12.UseVisualStyleBackColor = False
        '
        'chkZone09
        '
        Me.chkZone09.AutoSize = True
        Me.chkZone09.BackColor = System.Drawing.Color.Transparent
        Me.chkZone09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone09.Location = New System.Drawing.Point(10, 78)
        Me.chkZone09.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone09.Name = "chkZone09"
        Me.chkZone09.Size = New System.Drawing.Size(32, 17)
        Me.chkZone09.TabIndex = 25
        Me.chkZone09.Text = "9"
        Me.chkZone09.UseVisualStyleBackColor = False
        '
        'chkZone11
        '
        Me.chkZone11.AutoSize = True
        Me.chkZone11.BackColor = System.Drawing.Color.Transparent
        Me.chkZone11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone11.Location = New System.Drawing.Point(138, 78)
        Me.chkZone11.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone11.Name = "chkZone11"
        Me.chkZone11.Size = New System.Drawing.Size(38, 17)
        Me.chkZone11.TabIndex = 26
        Me.chkZone11.Text = "11"
        Me.chkZone11.UseVisualStyleBackColor = False
        '
        'chkZone14
        '
        Me.chkZone14.AutoSize = True
        Me.chkZone14.BackColor = System.Drawing.Color.Transparent
        Me.chkZone14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone14.Location = New System.Drawing.Point(330, 78)
        Me.chkZone14.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone14.Name = "chkZone14"
        Me.chkZone14.Size = New System.Drawing.Size(38, 17)
        Me.chkZone14.TabIndex = 29
        Me.chkZone14.Text = "14"
        Me.chkZone14.UseVisualStyleBackColor = False
        '
        'chkZone15
        '
        Me.chkZone15.AutoSize = True
        Me.chkZone15.BackColor = System.Drawing.Color.Transparent
        Me.chkZone15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZone15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkZone15.Location = New System.Drawing.Point(394, 78)
        Me.chkZone15.Margin = New System.Windows.Forms.Padding(1)
        Me.chkZone15.Name = "chkZone15"
        Me.chkZone15.Size = New System.Drawing.Size(38, 17)
        Me.chkZone15.TabIndex = 30
        Me.chkZone15.Text = "15"
        Me.chkZone15.UseVisualStyleBackColor = False
        '
        'chkSubPlant08
        '
        Me.chkSubPlant08.AutoSize = True
        Me.chkSubPlant08.BackColor = System.Drawing.Color.Transparent
        Me.chkSubPlant08.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSubPlant08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSubPlant08.Location = New System.Drawing.Point(458, 22)
        Me.chkSubPlant08.Margin = New System.Windows.Forms.Padding(1)
        Me.chkSubPlant08.Name = "chkSubPlant08"
        Me.chkSubPlant08.Size = New System.Drawing.Size(32, 17)
        Me.chkSubPlant08.TabIndex = 23
        Me.chkSubPlant08.Text = "8"
        Me.chkSubPlant08.UseVisualStyleBackColor = False
        '
        'chkSubPlant05
        '
        Me.chkSubPlant05.AutoSize = True
        Me.chkSubPlant05.BackColor = System.Drawing.Color.Transparent
        Me.chkSubPlant05.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSubPlant05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSubPlant05.Location = New System.Drawing.Point(266, 22)
        Me.chkSubPlant05.Margin = New System.Windows.Forms.Padding(1)
        Me.chkSubPlant05.Name = "chkSubPlant05"
        Me.chkSubPlant05.Size = New System.Drawing.Size(32, 17)
        Me.chkSubPlant05.TabIndex = 20
        Me.chkSubPlant05.Text = "5"
        Me.chkSubPlant05.UseVisualStyleBackColor = False
        '
        'chkSubPlant02
        '
        Me.chkSubPlant02.AutoSize = True
        Me.chkSubPlant02.BackColor = System.Drawing.Color.Transparent
        Me.chkSubPlant02.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSubPlant02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSubPlant02.Location = New System.Drawing.Point(74, 22)
        Me.chkSubPlant02.Margin = New System.Windows.Forms.Padding(1)
        Me.chkSubPlant02.Name = "chkSubPlant02"
        Me.chkSubPlant02.Size = New System.Drawing.Size(32, 17)
        Me.chkSubPlant02.TabIndex = 16
        Me.chkSubPlant02.Text = "2"
        Me.chkSubPlant02.UseVisualStyleBackColor = False
        '
        'chkSubPlant04
        '
        Me.chkSubPlant04.AutoSize = True
        Me.chkSubPlant04.BackColor = System.Drawing.Color.Transparent
        Me.chkSubPlant04.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSubPlant04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSubPlant04.Location = New System.Drawing.Point(202, 22)
        Me.chkSubPlant04.Margin = New System.Windows.Forms.Padding(1)
        Me.chkSubPlant04.Name = "chkSubPlant04"
        Me.chkSubPlant04.Size = New System.Drawing.Size(32, 17)
        Me.chkSubPlant04.TabIndex = 19
        Me.chkSubPlant04.Text = "4"
        Me.chkSubPlant04.UseVisualStyleBackColor = False
        '
        'chkSubPlant01
        '
        Me.chkSubPlant01.AutoSize = True
        Me.chkSubPlant01.BackColor = System.Drawing.Color.Transparent
        Me.chkSubPlant01.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSubPlant01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSubPlant01.Location = New System.Drawing.Point(10, 22)
        Me.chkSubPlant01.Margin = New System.Windows.Forms.Padding(1)
        Me.chkSubPlant01.Name = "chkSubPlant01"
        Me.chkSubPlant01.Size = New System.Drawing.Size(32, 17)
        Me.chkSubPlant01.TabIndex = 17
        Me.chkSubPlant01.Text = "1"
        Me.chkSubPlant01.UseVisualStyleBackColor = False
        '
        'chkSubPlant03
        '
        Me.chkSubPlant03.AutoSize = True
        Me.chkSubPlant03.BackColor = System.Drawing.Color.Transparent
        Me.chkSubPlant03.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSubPlant03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSubPlant03.Location = New System.Drawing.Point(138, 22)
        Me.chkSubPlant03.Margin = New System.Windows.Forms.Padding(1)
        Me.chkSubPlant03.Name = "chkSubPlant03"
        Me.chkSubPlant03.Size = New System.Drawing.Size(32, 17)
        Me.chkSubPlant03.TabIndex = 18
        Me.chkSubPlant03.Text = "3"
        Me.chkSubPlant03.UseVisualStyleBackColor = False
        '
        'chkSubPlant06
        '
        Me.chkSubPlant06.AutoSize = True
        Me.chkSubPlant06.BackColor = System.Drawing.Color.Transparent
        Me.chkSubPlant06.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSubPlant06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSubPlant06.Location = New System.Drawing.Point(330, 22)
        Me.chkSubPlant06.Margin = New System.Windows.Forms.Padding(1)
        Me.chkSubPlant06.Name = "chkSubPlant06"
        Me.chkSubPlant06.Size = New System.Drawing.Size(32, 17)
        Me.chkSubPlant06.TabIndex = 21
        Me.chkSubPlant06.Text = "6"
        Me.chkSubPlant06.UseVisualStyleBackColor = False
        '
        'chkSubPlant07
        '
        Me.chkSubPlant07.AutoSize = True
        Me.chkSubPlant07.BackColor = System.Drawing.Color.Transparent
        Me.chkSubPlant07.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSubPlant07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.chkSubPlant07.Location = New System.Drawing.Point(394, 22)
        Me.chkSubPlant07.Margin = New System.Windows.Forms.Padding(1)
        Me.chkSubPlant07.Name = "chkSubPlant07"
        Me.chkSubPlant07.Size = New System.Drawing.Size(32, 17)
        Me.chkSubPlant07.TabIndex = 22
        Me.chkSubPlant07.Text = "7"
        Me.chkSubPlant07.UseVisualStyleBackColor = False
        '
        'lblFloorsAllowed
        '
        Me.lblFloorsAllowed.BackColor = System.Drawing.Color.Transparent
        Me.lblFloorsAllowed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblFloorsAllowed.Location = New System.Drawing.Point(4, 43)
        Me.lblFloorsAllowed.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFloorsAllowed.Name = "lblFloorsAllowed"
        Me.lblFloorsAllowed.Size = New System.Drawing.Size(492, 18)
        Me.lblFloorsAllowed.TabIndex = 41
        Me.lblFloorsAllowed.Text = "-------------------------------------- Floors Allowed (each Sub-Plant) --------------------------------------"
        Me.lblFloorsAllowed.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSubPlantsAllowed
        '
        Me.lblSubPlantsAllowed.BackColor = System.Drawing.Color.Transparent
        Me.lblSubPlantsAllowed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblSubPlantsAllowed.Location = New System.Drawing.Point(4, 8)
        Me.lblSubPlantsAllowed.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSubPlantsAllowed.Name = "lblSubPlantsAllowed"
        Me.lblSubPlantsAllowed.Size = New System.Drawing.Size(492, 18)
        Me.lblSubPlantsAllowed.TabIndex = 40
        Me.lblSubPlantsAllowed.Text = "--------------------------------------------- Sub-Plants Allowed ---------------------------------------------"
        Me.lblSubPlantsAllowed.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnCloseW
        '
        Me.btnCloseW.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseW.BackColor = System.Drawing.Color.Black
        Me.btnCloseW.BackgroundImage = CType(resources.GetObject("btnCloseW.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCloseW.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseW.FlatAppearance.BorderSize = 0
        Me.btnCloseW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCloseW.Location = New System.Drawing.Point(815, 495)
        Me.btnCloseW.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseW.Name = "btnCloseW"
        Me.btnCloseW.Size = New System.Drawing.Size(61, 64)
        Me.btnCloseW.TabIndex = 221
        Me.btnCloseW.UseVisualStyleBackColor = False
        '
        'btnReadCard
        '
        Me.btnReadCard.AutoSize = True
        Me.btnReadCard.BackColor = System.Drawing.Color.Transparent
        Me.btnReadCard.BackgroundImage = My.Resources.Resources.CheckInGrey1
        Me.btnReadCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReadCard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReadCard.Enabled = False
        Me.btnReadCard.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnReadCard.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReadCard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReadCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReadCard.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.btnReadCard.Location = New System.Drawing.Point(632, 495)
        Me.btnReadCard.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReadCard.Name = "btnReadCard"
        Me.btnReadCard.Size = New System.Drawing.Size(64, 64)
        Me.btnReadCard.TabIndex = 220
        Me.btnReadCard.UseVisualStyleBackColor = False
        '
        'btnInitCard
        '
        Me.btnInitCard.AutoSize = True
        Me.btnInitCard.BackColor = System.Drawing.Color.Transparent
        Me.btnInitCard.BackgroundImage = CType(resources.GetObject("btnInitCard.BackgroundImage"), System.Drawing.Image)
        Me.btnInitCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnInitCard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInitCard.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnInitCard.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnInitCard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnInitCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInitCard.Location = New System.Drawing.Point(532, 500)
        Me.btnInitCard.Margin = New System.Windows.Forms.Padding(4)
        Me.btnInitCard.Name = "btnInitCard"
        Me.btnInitCard.Size = New System.Drawing.Size(64, 64)
        Me.btnInitCard.TabIndex = 218
        Me.btnInitCard.UseVisualStyleBackColor = False
        Me.btnInitCard.Visible = False
        '
        'btnWriteCard
        '
        Me.btnWriteCard.AutoSize = True
        Me.btnWriteCard.BackColor = System.Drawing.Color.Transparent
        Me.btnWriteCard.BackgroundImage = My.Resources.Resources.CheckOutGray2
        Me.btnWriteCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWriteCard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWriteCard.Enabled = False
        Me.btnWriteCard.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnWriteCard.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnWriteCard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnWriteCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWriteCard.Location = New System.Drawing.Point(707, 495)
        Me.btnWriteCard.Margin = New System.Windows.Forms.Padding(4)
        Me.btnWriteCard.Name = "btnWriteCard"
        Me.btnWriteCard.Size = New System.Drawing.Size(64, 64)
        Me.btnWriteCard.TabIndex = 219
        Me.btnWriteCard.UseVisualStyleBackColor = False
        '
        'grpMasterCard
        '
        Me.grpMasterCard.BackColor = System.Drawing.Color.Transparent
        Me.grpMasterCard.Controls.Add(Me.pnlMaster)
        Me.grpMasterCard.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpMasterCard.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.grpMasterCard.Location = New System.Drawing.Point(21, 277)
        Me.grpMasterCard.Margin = New System.Windows.Forms.Padding(4)
        Me.grpMasterCard.Name = "grpMasterCard"
        Me.grpMasterCard.Padding = New System.Windows.Forms.Padding(4)
        Me.grpMasterCard.Size = New System.Drawing.Size(503, 56)
        Me.grpMasterCard.TabIndex = 192
        Me.grpMasterCard.TabStop = False
        Me.grpMasterCard.Text = "Master Settings"
        Me.grpMasterCard.Visible = False
        '
        'grpPayAreaCom
        '
        Me.grpPayAreaCom.BackColor = System.Drawing.Color.Transparent
        Me.grpPayAreaCom.Controls.Add(Me.aaa)
        Me.grpPayAreaCom.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.grpPayAreaCom.ForeColor = System.Drawing.Color.Lime
        Me.grpPayAreaCom.Location = New System.Drawing.Point(22, 346)
        Me.grpPayAreaCom.Margin = New System.Windows.Forms.Padding(4)
        Me.grpPayAreaCom.Name = "grpPayAreaCom"
        Me.grpPayAreaCom.Padding = New System.Windows.Forms.Padding(4)
        Me.grpPayAreaCom.Size = New System.Drawing.Size(502, 218)
        Me.grpPayAreaCom.TabIndex = 227
        Me.grpPayAreaCom.TabStop = False
        Me.grpPayAreaCom.Text = "Payment Area"
        '
        'lblCardProgrammingStatus
        '
        Me.lblCardProgrammingStatus.BackColor = System.Drawing.Color.Black
        Me.lblCardProgrammingStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCardProgrammingStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCardProgrammingStatus.ForeColor = System.Drawing.Color.DarkGray
        Me.lblCardProgrammingStatus.Location = New System.Drawing.Point(564, 413)
        Me.lblCardProgrammingStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCardProgrammingStatus.Name = "lblCardProgrammingStatus"
        Me.lblCardProgrammingStatus.Size = New System.Drawing.Size(289, 22)
        Me.lblCardProgrammingStatus.TabIndex = 228
        Me.lblCardProgrammingStatus.Text = "Card  Not present !"
        Me.lblCardProgrammingStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(532, 500)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 64)
        Me.Button1.TabIndex = 218
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'imgCardPresenceStatus
        '
        Me.imgCardPresenceStatus.Enabled = False
        Me.imgCardPresenceStatus.ErrorImage = Nothing
        Me.imgCardPresenceStatus.Image = My.Resources.Resources.CARD_trasp_disabled
        Me.imgCardPresenceStatus.InitialImage = CType(resources.GetObject("imgCardPresenceStatus.InitialImage"), System.Drawing.Image)
        Me.imgCardPresenceStatus.Location = New System.Drawing.Point(632, 175)
        Me.imgCardPresenceStatus.Name = "imgCardPresenceStatus"
        Me.imgCardPresenceStatus.Size = New System.Drawing.Size(139, 217)
        Me.imgCardPresenceStatus.TabIndex = 229
        Me.imgCardPresenceStatus.TabStop = False
        '
        'frmGestioneCard
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(888, 569)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlTypeChange)
        Me.Controls.Add(Me.imgCardPresenceStatus)
        Me.Controls.Add(Me.grpMasterCard)
        Me.Controls.Add(Me.lblCardProgrammingStatus)
        Me.Controls.Add(Me.GrpGuestCommonArea)
        Me.Controls.Add(Me.grpPayAreaCom)
        Me.Controls.Add(Me.grpGuestRoomData)
        Me.Controls.Add(Me.btnCloseW)
        Me.Controls.Add(Me.btnReadCard)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnInitCard)
        Me.Controls.Add(Me.btnWriteCard)
        Me.Controls.Add(Me.grpCardType)
        Me.Controls.Add(Me.grpGeneralData)
        Me.Controls.Add(Me.grpPersonale)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGestioneCard"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Gestione Card"
        Me.pnlTypeChange.ResumeLayout(False)
        CType(Me.pExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pEraser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pPassePartout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pSubMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pWaitress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pGuest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pSuperGuest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCardType.ResumeLayout(False)
        CType(Me.pBoxCardType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGuestRoom.ResumeLayout(False)
        Me.grpGuestRoom.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.pnlMaster.ResumeLayout(False)
        Me.pnlMaster.PerformLayout()
        Me.grpGeneralData.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpDateRestrictions.ResumeLayout(False)
        Me.grpDateRestrictions.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGuestRoomData.ResumeLayout(False)
        Me.grpGuest.ResumeLayout(False)
        Me.grpGuest.PerformLayout()
        Me.GrpGuestCommonArea.ResumeLayout(False)
        Me.GrpGuestCommonArea.PerformLayout()
        Me.aaa.ResumeLayout(False)
        Me.aaa.PerformLayout()
        Me.grpPersonale.ResumeLayout(False)
        Me.grpPersonale.PerformLayout()
        Me.grpMasterCard.ResumeLayout(False)
        Me.grpPayAreaCom.ResumeLayout(False)
        CType(Me.imgCardPresenceStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
