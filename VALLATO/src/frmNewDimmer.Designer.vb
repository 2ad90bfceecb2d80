<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewDimmer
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
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewDimmer))
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.addL = New System.Windows.Forms.NumericUpDown()
        Me.addH = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox01 = New System.Windows.Forms.CheckBox()
        Me.CheckBox02 = New System.Windows.Forms.CheckBox()
        Me.CheckBox03 = New System.Windows.Forms.CheckBox()
        Me.CheckBox04 = New System.Windows.Forms.CheckBox()
        Me.CheckBox05 = New System.Windows.Forms.CheckBox()
        Me.CheckBox06 = New System.Windows.Forms.CheckBox()
        Me.CheckBox07 = New System.Windows.Forms.CheckBox()
        Me.CheckBox08 = New System.Windows.Forms.CheckBox()
        Me.CheckBox09 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.btnWrite = New System.Windows.Forms.Button()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnCloseW = New System.Windows.Forms.Button()
        Me.tmrWait = New System.Windows.Forms.Timer(Me.components)
        Me.lblSent = New System.Windows.Forms.Label()
        Me.cmbMasterSlave = New System.Windows.Forms.ComboBox()
        Me.lblMstSlv = New System.Windows.Forms.Label()
        Me.lblNoAnswer = New System.Windows.Forms.Label()
        Me.lblGrp01 = New System.Windows.Forms.Label()
        Me.lblGrp02 = New System.Windows.Forms.Label()
        Me.lblGrp03 = New System.Windows.Forms.Label()
        Me.lblGrp04 = New System.Windows.Forms.Label()
        Me.lblGrp05 = New System.Windows.Forms.Label()
        Me.lblGrp06 = New System.Windows.Forms.Label()
        Me.lblGrp07 = New System.Windows.Forms.Label()
        Me.lblGrp08 = New System.Windows.Forms.Label()
        Me.lblGrp09 = New System.Windows.Forms.Label()
        Me.lblGrp10 = New System.Windows.Forms.Label()
        Me.lblGrp11 = New System.Windows.Forms.Label()
        Me.lblGrp12 = New System.Windows.Forms.Label()
        Me.lblGrp13 = New System.Windows.Forms.Label()
        Me.lblGrp14 = New System.Windows.Forms.Label()
        Me.lblGrp15 = New System.Windows.Forms.Label()
        Me.lblGrp16 = New System.Windows.Forms.Label()
        CType(Me.addL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAdd
        '
        Me.lblAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAdd.BackColor = System.Drawing.Color.Black
        Me.lblAdd.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAdd.Location = New System.Drawing.Point(16, 13)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(196, 26)
        Me.lblAdd.TabIndex = 48
        Me.lblAdd.Text = "Dirección  AVEBus"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'addL
        '
        Me.addL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addL.BackColor = System.Drawing.Color.Black
        Me.addL.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addL.ForeColor = System.Drawing.Color.Yellow
        Me.addL.Hexadecimal = True
        Me.addL.Location = New System.Drawing.Point(264, 12)
        Me.addL.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addL.Name = "addL"
        Me.addL.Size = New System.Drawing.Size(41, 29)
        Me.addL.TabIndex = 47
        Me.addL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.addL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'addH
        '
        Me.addH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addH.BackColor = System.Drawing.Color.Black
        Me.addH.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addH.ForeColor = System.Drawing.Color.Yellow
        Me.addH.Hexadecimal = True
        Me.addH.Location = New System.Drawing.Point(217, 12)
        Me.addH.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addH.Name = "addH"
        Me.addH.Size = New System.Drawing.Size(41, 29)
        Me.addH.TabIndex = 46
        Me.addH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(52, 50)
        Me.PictureBox1.TabIndex = 49
        Me.PictureBox1.TabStop = False
        '
        'CheckBox01
        '
        Me.CheckBox01.AccessibleName = "1"
        Me.CheckBox01.AutoSize = True
        Me.CheckBox01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox01.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox01.Location = New System.Drawing.Point(3, 62)
        Me.CheckBox01.Name = "CheckBox01"
        Me.CheckBox01.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox01.TabIndex = 50
        Me.CheckBox01.Text = "Gruppo 01"
        Me.CheckBox01.UseVisualStyleBackColor = True
        '
        'CheckBox02
        '
        Me.CheckBox02.AutoSize = True
        Me.CheckBox02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox02.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox02.Location = New System.Drawing.Point(88, 62)
        Me.CheckBox02.Name = "CheckBox02"
        Me.CheckBox02.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox02.TabIndex = 51
        Me.CheckBox02.Text = "Gruppo 02"
        Me.CheckBox02.UseVisualStyleBackColor = True
        '
        'CheckBox03
        '
        Me.CheckBox03.AutoSize = True
        Me.CheckBox03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox03.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox03.Location = New System.Drawing.Point(173, 62)
        Me.CheckBox03.Name = "CheckBox03"
        Me.CheckBox03.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox03.TabIndex = 52
        Me.CheckBox03.Text = "Gruppo 03"
        Me.CheckBox03.UseVisualStyleBackColor = True
        '
        'CheckBox04
        '
        Me.CheckBox04.AutoSize = True
        Me.CheckBox04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox04.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox04.Location = New System.Drawing.Point(258, 62)
        Me.CheckBox04.Name = "CheckBox04"
        Me.CheckBox04.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox04.TabIndex = 53
        Me.CheckBox04.Text = "Gruppo 04"
        Me.CheckBox04.UseVisualStyleBackColor = True
        '
        'CheckBox05
        '
        Me.CheckBox05.AutoSize = True
        Me.CheckBox05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox05.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox05.Location = New System.Drawing.Point(343, 62)
        Me.CheckBox05.Name = "CheckBox05"
        Me.CheckBox05.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox05.TabIndex = 57
        Me.CheckBox05.Text = "Gruppo 05"
        Me.CheckBox05.UseVisualStyleBackColor = True
        '
        'CheckBox06
        '
        Me.CheckBox06.AutoSize = True
        Me.CheckBox06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox06.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox06.Location = New System.Drawing.Point(428, 62)
        Me.CheckBox06.Name = "CheckBox06"
        Me.CheckBox06.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox06.TabIndex = 56
        Me.CheckBox06.Text = "Gruppo 06"
        Me.CheckBox06.UseVisualStyleBackColor = True
        '
        'CheckBox07
        '
        Me.CheckBox07.AutoSize = True
        Me.CheckBox07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox07.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox07.Location = New System.Drawing.Point(513, 62)
        Me.CheckBox07.Name = "CheckBox07"
        Me.CheckBox07.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox07.TabIndex = 55
        Me.CheckBox07.Text = "Gruppo 07"
        Me.CheckBox07.UseVisualStyleBackColor = True
        '
        'CheckBox08
        '
        Me.CheckBox08.AutoSize = True
        Me.CheckBox08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox08.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox08.Location = New System.Drawing.Point(598, 62)
        Me.CheckBox08.Name = "CheckBox08"
        Me.CheckBox08.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox08.TabIndex = 54
        Me.CheckBox08.Text = "Gruppo 08"
        Me.CheckBox08.UseVisualStyleBackColor = True
        '
        'CheckBox09
        '
        Me.CheckBox09.AutoSize = True
        Me.CheckBox09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox09.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox09.Location = New System.Drawing.Point(3, 107)
        Me.CheckBox09.Name = "CheckBox09"
        Me.CheckBox09.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox09.TabIndex = 61
        Me.CheckBox09.Text = "Gruppo 09"
        Me.CheckBox09.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox10.Location = New System.Drawing.Point(88, 107)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox10.TabIndex = 60
        Me.CheckBox10.Text = "Gruppo 10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox11.Location = New System.Drawing.Point(173, 107)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(83, 19)
        Me.CheckBox11.TabIndex = 59
        Me.CheckBox11.Text = "Gruppo 11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox12.Location = New System.Drawing.Point(258, 107)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox12.TabIndex = 58
        Me.CheckBox12.Text = "Gruppo 12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox16.Location = New System.Drawing.Point(598, 107)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox16.TabIndex = 65
        Me.CheckBox16.Text = "Gruppo 16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox15.Location = New System.Drawing.Point(513, 107)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox15.TabIndex = 64
        Me.CheckBox15.Text = "Gruppo 15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox14.Location = New System.Drawing.Point(428, 107)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox14.TabIndex = 63
        Me.CheckBox14.Text = "Gruppo 14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox13.Location = New System.Drawing.Point(343, 107)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox13.TabIndex = 62
        Me.CheckBox13.Text = "Gruppo 13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'btnRead
        '
        Me.btnRead.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnRead.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRead.ForeColor = System.Drawing.Color.Lime
        Me.btnRead.Image = CType(resources.GetObject("btnRead.Image"), System.Drawing.Image)
        Me.btnRead.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRead.Location = New System.Drawing.Point(2, 161)
        Me.btnRead.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(156, 70)
        Me.btnRead.TabIndex = 69
        Me.btnRead.Text = "Recharger groupes"
        Me.btnRead.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRead.UseVisualStyleBackColor = False
        '
        'btnWrite
        '
        Me.btnWrite.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnWrite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWrite.ForeColor = System.Drawing.Color.Red
        Me.btnWrite.Image = CType(resources.GetObject("btnWrite.Image"), System.Drawing.Image)
        Me.btnWrite.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWrite.Location = New System.Drawing.Point(534, 161)
        Me.btnWrite.Margin = New System.Windows.Forms.Padding(4)
        Me.btnWrite.Name = "btnWrite"
        Me.btnWrite.Size = New System.Drawing.Size(148, 70)
        Me.btnWrite.TabIndex = 68
        Me.btnWrite.Text = "Scrivi gruppi"
        Me.btnWrite.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnWrite.UseVisualStyleBackColor = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Blue
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblTitle.Location = New System.Drawing.Point(2, 242)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(625, 35)
        Me.lblTitle.TabIndex = 67
        Me.lblTitle.Text = "53AB-DIM - Gestione gruppi"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCloseW
        '
        Me.btnCloseW.BackColor = System.Drawing.Color.Black
        Me.btnCloseW.BackgroundImage = CType(resources.GetObject("btnCloseW.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCloseW.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseW.FlatAppearance.BorderSize = 0
        Me.btnCloseW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCloseW.Location = New System.Drawing.Point(631, 233)
        Me.btnCloseW.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseW.Name = "btnCloseW"
        Me.btnCloseW.Size = New System.Drawing.Size(48, 48)
        Me.btnCloseW.TabIndex = 66
        Me.btnCloseW.UseVisualStyleBackColor = False
        '
        'tmrWait
        '
        '
        'lblSent
        '
        Me.lblSent.BackColor = System.Drawing.Color.Yellow
        Me.lblSent.Font = New System.Drawing.Font("Neuropol X Free", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSent.ForeColor = System.Drawing.Color.Blue
        Me.lblSent.Location = New System.Drawing.Point(160, 202)
        Me.lblSent.Name = "lblSent"
        Me.lblSent.Size = New System.Drawing.Size(372, 29)
        Me.lblSent.TabIndex = 70
        Me.lblSent.Text = "Configurazione dei gruppi inviata"
        Me.lblSent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSent.Visible = False
        '
        'cmbMasterSlave
        '
        Me.cmbMasterSlave.BackColor = System.Drawing.Color.Black
        Me.cmbMasterSlave.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.cmbMasterSlave.ForeColor = System.Drawing.Color.Yellow
        Me.cmbMasterSlave.FormattingEnabled = True
        Me.cmbMasterSlave.Items.AddRange(New Object() {"   Master   ", "   Slave 1   ", "   Slave 2   ", "   Slave 3   ", "   Slave 4   ", "   Slave 5   ", "   Slave 6   ", "   Slave 7   "})
        Me.cmbMasterSlave.Location = New System.Drawing.Point(563, 11)
        Me.cmbMasterSlave.Name = "cmbMasterSlave"
        Me.cmbMasterSlave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbMasterSlave.Size = New System.Drawing.Size(119, 30)
        Me.cmbMasterSlave.TabIndex = 71
        '
        'lblMstSlv
        '
        Me.lblMstSlv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMstSlv.BackColor = System.Drawing.Color.Black
        Me.lblMstSlv.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMstSlv.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMstSlv.Location = New System.Drawing.Point(353, 13)
        Me.lblMstSlv.Name = "lblMstSlv"
        Me.lblMstSlv.Size = New System.Drawing.Size(152, 26)
        Me.lblMstSlv.TabIndex = 72
        Me.lblMstSlv.Text = "Master/Slave"
        Me.lblMstSlv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNoAnswer
        '
        Me.lblNoAnswer.BackColor = System.Drawing.Color.Red
        Me.lblNoAnswer.Font = New System.Drawing.Font("Neuropol X Free", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoAnswer.ForeColor = System.Drawing.Color.White
        Me.lblNoAnswer.Location = New System.Drawing.Point(160, 202)
        Me.lblNoAnswer.Name = "lblNoAnswer"
        Me.lblNoAnswer.Size = New System.Drawing.Size(372, 29)
        Me.lblNoAnswer.TabIndex = 73
        Me.lblNoAnswer.Text = "Nessuna risposta ricevuta"
        Me.lblNoAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNoAnswer.Visible = False
        '
        'lblGrp01
        '
        Me.lblGrp01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp01.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp01.Location = New System.Drawing.Point(17, 79)
        Me.lblGrp01.Name = "lblGrp01"
        Me.lblGrp01.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp01.TabIndex = 74
        Me.lblGrp01.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "0)"
        Me.lblGrp01.Visible = False
        '
        'lblGrp02
        '
        Me.lblGrp02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp02.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp02.Location = New System.Drawing.Point(102, 79)
        Me.lblGrp02.Name = "lblGrp02"
        Me.lblGrp02.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp02.TabIndex = 75
        Me.lblGrp02.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "1)"
        Me.lblGrp02.Visible = False
        '
        'lblGrp03
        '
        Me.lblGrp03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp03.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp03.Location = New System.Drawing.Point(186, 79)
        Me.lblGrp03.Name = "lblGrp03"
        Me.lblGrp03.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp03.TabIndex = 76
        Me.lblGrp03.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "2)"
        Me.lblGrp03.Visible = False
        '
        'lblGrp04
        '
        Me.lblGrp04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp04.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp04.Location = New System.Drawing.Point(272, 79)
        Me.lblGrp04.Name = "lblGrp04"
        Me.lblGrp04.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp04.TabIndex = 77
        Me.lblGrp04.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "3)"
        Me.lblGrp04.Visible = False
        '
        'lblGrp05
        '
        Me.lblGrp05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp05.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp05.Location = New System.Drawing.Point(357, 79)
        Me.lblGrp05.Name = "lblGrp05"
        Me.lblGrp05.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp05.TabIndex = 78
        Me.lblGrp05.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "4)"
        Me.lblGrp05.Visible = False
        '
        'lblGrp06
        '
        Me.lblGrp06.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp06.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp06.Location = New System.Drawing.Point(442, 79)
        Me.lblGrp06.Name = "lblGrp06"
        Me.lblGrp06.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp06.TabIndex = 79
        Me.lblGrp06.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "5)"
        Me.lblGrp06.Visible = False
        '
        'lblGrp07
        '
        Me.lblGrp07.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp07.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp07.Location = New System.Drawing.Point(527, 79)
        Me.lblGrp07.Name = "lblGrp07"
        Me.lblGrp07.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp07.TabIndex = 80
        Me.lblGrp07.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "6)"
        Me.lblGrp07.Visible = False
        '
        'lblGrp08
        '
        Me.lblGrp08.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp08.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp08.Location = New System.Drawing.Point(612, 79)
        Me.lblGrp08.Name = "lblGrp08"
        Me.lblGrp08.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp08.TabIndex = 81
        Me.lblGrp08.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "7)"
        Me.lblGrp08.Visible = False
        '
        'lblGrp09
        '
        Me.lblGrp09.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp09.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp09.Location = New System.Drawing.Point(17, 124)
        Me.lblGrp09.Name = "lblGrp09"
        Me.lblGrp09.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp09.TabIndex = 82
        Me.lblGrp09.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "8)"
        Me.lblGrp09.Visible = False
        '
        'lblGrp10
        '
        Me.lblGrp10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp10.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp10.Location = New System.Drawing.Point(102, 124)
        Me.lblGrp10.Name = "lblGrp10"
        Me.lblGrp10.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp10.TabIndex = 83
        Me.lblGrp10.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "9)"
        Me.lblGrp10.Visible = False
        '
        'lblGrp11
        '
        Me.lblGrp11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp11.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp11.Location = New System.Drawing.Point(186, 124)
        Me.lblGrp11.Name = "lblGrp11"
        Me.lblGrp11.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp11.TabIndex = 84
        Me.lblGrp11.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "A)"
        Me.lblGrp11.Visible = False
        '
        'lblGrp12
        '
        Me.lblGrp12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp12.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp12.Location = New System.Drawing.Point(272, 124)
        Me.lblGrp12.Name = "lblGrp12"
        Me.lblGrp12.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp12.TabIndex = 85
        Me.lblGrp12.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "B)"
        Me.lblGrp12.Visible = False
        '
        'lblGrp13
        '
        Me.lblGrp13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp13.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp13.Location = New System.Drawing.Point(357, 124)
        Me.lblGrp13.Name = "lblGrp13"
        Me.lblGrp13.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp13.TabIndex = 86
        Me.lblGrp13.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "C)"
        Me.lblGrp13.Visible = False
        '
        'lblGrp14
        '
        Me.lblGrp14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp14.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp14.Location = New System.Drawing.Point(442, 124)
        Me.lblGrp14.Name = "lblGrp14"
        Me.lblGrp14.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp14.TabIndex = 87
        Me.lblGrp14.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "D)"
        Me.lblGrp14.Visible = False
        '
        'lblGrp15
        '
        Me.lblGrp15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp15.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp15.Location = New System.Drawing.Point(527, 124)
        Me.lblGrp15.Name = "lblGrp15"
        Me.lblGrp15.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp15.TabIndex = 88
        Me.lblGrp15.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "E)"
        Me.lblGrp15.Visible = False
        '
        'lblGrp16
        '
        Me.lblGrp16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrp16.ForeColor = System.Drawing.Color.Silver
        Me.lblGrp16.Location = New System.Drawing.Point(612, 124)
        Me.lblGrp16.Name = "lblGrp16"
        Me.lblGrp16.Size = New System.Drawing.Size(66, 18)
        Me.lblGrp16.TabIndex = 89
        Me.lblGrp16.Text = "(0x" & Global.Microsoft.VisualBasic.ChrW(1526) & "F)"
        Me.lblGrp16.Visible = False
        '
        'frmNewDimmer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(684, 281)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblGrp16)
        Me.Controls.Add(Me.lblGrp15)
        Me.Controls.Add(Me.lblGrp14)
        Me.Controls.Add(Me.lblGrp13)
        Me.Controls.Add(Me.lblGrp12)
        Me.Controls.Add(Me.lblGrp11)
        Me.Controls.Add(Me.lblGrp10)
        Me.Controls.Add(Me.lblGrp09)
        Me.Controls.Add(Me.lblGrp08)
        Me.Controls.Add(Me.lblGrp07)
        Me.Controls.Add(Me.lblGrp06)
        Me.Controls.Add(Me.lblGrp05)
        Me.Controls.Add(Me.lblGrp04)
        Me.Controls.Add(Me.lblGrp03)
        Me.Controls.Add(Me.lblGrp02)
        Me.Controls.Add(Me.lblGrp01)
        Me.Controls.Add(Me.lblNoAnswer)
        Me.Controls.Add(Me.lblMstSlv)
        Me.Controls.Add(Me.cmbMasterSlave)
        Me.Controls.Add(Me.lblSent)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnWrite)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnCloseW)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox09)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox05)
        Me.Controls.Add(Me.CheckBox06)
        Me.Controls.Add(Me.CheckBox07)
        Me.Controls.Add(Me.CheckBox08)
        Me.Controls.Add(Me.CheckBox04)
        Me.Controls.Add(Me.CheckBox03)
        Me.Controls.Add(Me.CheckBox02)
        Me.Controls.Add(Me.CheckBox01)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.addL)
        Me.Controls.Add(Me.addH)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(690, 310)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(690, 290)
        Me.Name = "frmNewDimmer"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "53AB-DIM - Groups management"
        CType(Me.addL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAdd As System.Windows.Forms.Label
    Friend WithEvents addL As System.Windows.Forms.NumericUpDown
    Friend WithEvents addH As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox05 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox06 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox07 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox08 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox09 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents btnWrite As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnCloseW As System.Windows.Forms.Button
    Friend WithEvents tmrWait As System.Windows.Forms.Timer
    Friend WithEvents lblSent As System.Windows.Forms.Label
    Friend WithEvents cmbMasterSlave As System.Windows.Forms.ComboBox
    Friend WithEvents lblMstSlv As System.Windows.Forms.Label
    Friend WithEvents lblNoAnswer As System.Windows.Forms.Label
    Friend WithEvents lblGrp01 As System.Windows.Forms.Label
    Friend WithEvents lblGrp02 As System.Windows.Forms.Label
    Friend WithEvents lblGrp03 As System.Windows.Forms.Label
    Friend WithEvents lblGrp04 As System.Windows.Forms.Label
    Friend WithEvents lblGrp05 As System.Windows.Forms.Label
    Friend WithEvents lblGrp06 As System.Windows.Forms.Label
    Friend WithEvents lblGrp07 As System.Windows.Forms.Label
    Friend WithEvents lblGrp08 As System.Windows.Forms.Label
    Friend WithEvents lblGrp09 As System.Windows.Forms.Label
    Friend WithEvents lblGrp10 As System.Windows.Forms.Label
    Friend WithEvents lblGrp11 As System.Windows.Forms.Label
    Friend WithEvents lblGrp12 As System.Windows.Forms.Label
    Friend WithEvents lblGrp13 As System.Windows.Forms.Label
    Friend WithEvents lblGrp14 As System.Windows.Forms.Label
    Friend WithEvents lblGrp15 As System.Windows.Forms.Label
    Friend WithEvents lblGrp16 As System.Windows.Forms.Label
End Class
