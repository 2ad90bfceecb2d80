Partial Class frmRemote
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRemote))
        Me.btnExit = New System.Windows.Forms.Button()
        Me.pBox1 = New System.Windows.Forms.PictureBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.btnUpload = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtP16 = New System.Windows.Forms.TextBox()
        Me.txtP15 = New System.Windows.Forms.TextBox()
        Me.txtP14 = New System.Windows.Forms.TextBox()
        Me.txtP13 = New System.Windows.Forms.TextBox()
        Me.txtP12 = New System.Windows.Forms.TextBox()
        Me.txtP11 = New System.Windows.Forms.TextBox()
        Me.txtP10 = New System.Windows.Forms.TextBox()
        Me.txtP9 = New System.Windows.Forms.TextBox()
        Me.txtP8 = New System.Windows.Forms.TextBox()
        Me.txtP7 = New System.Windows.Forms.TextBox()
        Me.txtP6 = New System.Windows.Forms.TextBox()
        Me.txtP5 = New System.Windows.Forms.TextBox()
        Me.txtP4 = New System.Windows.Forms.TextBox()
        Me.txtP3 = New System.Windows.Forms.TextBox()
        Me.txtP2 = New System.Windows.Forms.TextBox()
        Me.txtP1 = New System.Windows.Forms.TextBox()
        Me.lblP32 = New System.Windows.Forms.Label()
        Me.lblP31 = New System.Windows.Forms.Label()
        Me.lblP30 = New System.Windows.Forms.Label()
        Me.lblP29 = New System.Windows.Forms.Label()
        Me.lblP28 = New System.Windows.Forms.Label()
        Me.lblP27 = New System.Windows.Forms.Label()
        Me.lblP26 = New System.Windows.Forms.Label()
        Me.lblP25 = New System.Windows.Forms.Label()
        Me.lblP24 = New System.Windows.Forms.Label()
        Me.lblP23 = New System.Windows.Forms.Label()
        Me.lblP22 = New System.Windows.Forms.Label()
        Me.lblP21 = New System.Windows.Forms.Label()
        Me.lblP20 = New System.Windows.Forms.Label()
        Me.lblP19 = New System.Windows.Forms.Label()
        Me.lblP18 = New System.Windows.Forms.Label()
        Me.lblP17 = New System.Windows.Forms.Label()
        Me.txtP32 = New System.Windows.Forms.TextBox()
        Me.txtP31 = New System.Windows.Forms.TextBox()
        Me.txtP30 = New System.Windows.Forms.TextBox()
        Me.txtP29 = New System.Windows.Forms.TextBox()
        Me.txtP28 = New System.Windows.Forms.TextBox()
        Me.txtP27 = New System.Windows.Forms.TextBox()
        Me.txtP26 = New System.Windows.Forms.TextBox()
        Me.txtP25 = New System.Windows.Forms.TextBox()
        Me.txtP24 = New System.Windows.Forms.TextBox()
        Me.txtP23 = New System.Windows.Forms.TextBox()
        Me.txtP22 = New System.Windows.Forms.TextBox()
        Me.txtP21 = New System.Windows.Forms.TextBox()
        Me.txtP20 = New System.Windows.Forms.TextBox()
        Me.txtP19 = New System.Windows.Forms.TextBox()
        Me.txtP18 = New System.Windows.Forms.TextBox()
        Me.txtP17 = New System.Windows.Forms.TextBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.pMode32 = New System.Windows.Forms.PictureBox()
        Me.pMode31 = New System.Windows.Forms.PictureBox()
        Me.pMode30 = New System.Windows.Forms.PictureBox()
        Me.pMode29 = New System.Windows.Forms.PictureBox()
        Me.pMode28 = New System.Windows.Forms.PictureBox()
        Me.pMode27 = New System.Windows.Forms.PictureBox()
        Me.pMode26 = New System.Windows.Forms.PictureBox()
        Me.pMode25 = New System.Windows.Forms.PictureBox()
        Me.pMode24 = New System.Windows.Forms.PictureBox()
        Me.pMode23 = New System.Windows.Forms.PictureBox()
        Me.pMode22 = New System.Windows.Forms.PictureBox()
        Me.pMode21 = New System.Windows.Forms.PictureBox()
        Me.pMode20 = New System.Windows.Forms.PictureBox()
        Me.pMode19 = New System.Windows.Forms.PictureBox()
        Me.pMode18 = New System.Windows.Forms.PictureBox()
        Me.pMode17 = New System.Windows.Forms.PictureBox()
        Me.pMode16 = New System.Windows.Forms.PictureBox()
        Me.pMode15 = New System.Windows.Forms.PictureBox()
        Me.pMode14 = New System.Windows.Forms.PictureBox()
        Me.pMode13 = New System.Windows.Forms.PictureBox()
        Me.pMode12 = New System.Windows.Forms.PictureBox()
        Me.pMode11 = New System.Windows.Forms.PictureBox()
        Me.pMode10 = New System.Windows.Forms.PictureBox()
        Me.pMode9 = New System.Windows.Forms.PictureBox()
        Me.pMode8 = New System.Windows.Forms.PictureBox()
        Me.pMode7 = New System.Windows.Forms.PictureBox()
        Me.pMode6 = New System.Windows.Forms.PictureBox()
        Me.pMode5 = New System.Windows.Forms.PictureBox()
        Me.pMode4 = New System.Windows.Forms.PictureBox()
        Me.pMode3 = New System.Windows.Forms.PictureBox()
        Me.pMode2 = New System.Windows.Forms.PictureBox()
        Me.pMode1 = New System.Windows.Forms.PictureBox()
        Me.txtF32 = New System.Windows.Forms.TextBox()
        Me.txtF31 = New System.Windows.Forms.TextBox()
        Me.txtF30 = New System.Windows.Forms.TextBox()
        Me.txtF29 = New System.Windows.Forms.TextBox()
        Me.txtF28 = New System.Windows.Forms.TextBox()
        Me.txtF27 = New System.Windows.Forms.TextBox()
        Me.txtF26 = New System.Windows.Forms.TextBox()
        Me.txtF25 = New System.Windows.Forms.TextBox()
        Me.txtF24 = New System.Windows.Forms.TextBox()
        Me.txtF23 = New System.Windows.Forms.TextBox()
        Me.txtF22 = New System.Windows.Forms.TextBox()
        Me.txtF21 = New System.Windows.Forms.TextBox()
        Me.txtF20 = New System.Windows.Forms.TextBox()
        Me.txtF19 = New System.Windows.Forms.TextBox()
        Me.txtF18 = New System.Windows.Forms.TextBox()
        Me.txtF17 = New System.Windows.Forms.TextBox()
        Me.lblP16 = New System.Windows.Forms.Label()
        Me.lblP15 = New System.Windows.Forms.Label()
        Me.lblP14 = New System.Windows.Forms.Label()
        Me.lblP13 = New System.Windows.Forms.Label()
        Me.lblP12 = New System.Windows.Forms.Label()
        Me.lblP11 = New System.Windows.Forms.Label()
        Me.lblP10 = New System.Windows.Forms.Label()
        Me.lblP9 = New System.Windows.Forms.Label()
        Me.lblP8 = New System.Windows.Forms.Label()
        Me.lblP7 = New System.Windows.Forms.Label()
        Me.lblP6 = New System.Windows.Forms.Label()
        Me.lblP5 = New System.Windows.Forms.Label()
        Me.lblP4 = New System.Windows.Forms.Label()
        Me.lblP3 = New System.Windows.Forms.Label()
        Me.lblP2 = New System.Windows.Forms.Label()
        Me.lblP1 = New System.Windows.Forms.Label()
        Me.txtF16 = New System.Windows.Forms.TextBox()
        Me.txtF15 = New System.Windows.Forms.TextBox()
        Me.txtF14 = New System.Windows.Forms.TextBox()
        Me.txtF13 = New System.Windows.Forms.TextBox()
        Me.txtF12 = New System.Windows.Forms.TextBox()
        Me.txtF11 = New System.Windows.Forms.TextBox()
        Me.txtF10 = New System.Windows.Forms.TextBox()
        Me.txtF9 = New System.Windows.Forms.TextBox()
        Me.txtF8 = New System.Windows.Forms.TextBox()
        Me.txtF7 = New System.Windows.Forms.TextBox()
        Me.txtF6 = New System.Windows.Forms.TextBox()
        Me.txtF5 = New System.Windows.Forms.TextBox()
        Me.txtF4 = New System.Windows.Forms.TextBox()
        Me.txtF3 = New System.Windows.Forms.TextBox()
        Me.txtF2 = New System.Windows.Forms.TextBox()
        Me.txtF1 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.imgMode = New System.Windows.Forms.ImageList(Me.components)
        Me.pbarWait = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblIRadd = New System.Windows.Forms.Label()
        Me.lblIRbtn = New System.Windows.Forms.Label()
        Me.lblIRtgl = New System.Windows.Forms.Label()
        Me.pboxIR = New System.Windows.Forms.PictureBox()
        Me.tmrLed = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tooltip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.pBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.pMode32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMode1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxIR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(940, 420)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(60, 50)
        Me.btnExit.TabIndex = 0
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pBox1
        '
        Me.pBox1.BackgroundImage = CType(resources.GetObject("pBox1.BackgroundImage"), System.Drawing.Image)
        Me.pBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBox1.Location = New System.Drawing.Point(12, 10)
        Me.pBox1.Name = "pBox1"
        Me.pBox1.Size = New System.Drawing.Size(63, 123)
        Me.pBox1.TabIndex = 1
        Me.pBox1.TabStop = False
        '
        'btnSearch
        '
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(760, 420)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(60, 50)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(94, 101)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(129, 24)
        Me.lblStatus.TabIndex = 5
        Me.lblStatus.Text = "Unknown"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdd
        '
        Me.lblAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Yellow
        Me.lblAdd.Location = New System.Drawing.Point(122, 36)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAdd.Size = New System.Drawing.Size(73, 36)
        Me.lblAdd.TabIndex = 6
        Me.lblAdd.Text = "?"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnUpload
        '
        Me.btnUpload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnUpload.Enabled = False
        Me.btnUpload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpload.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpload.ForeColor = System.Drawing.Color.Black
        Me.btnUpload.Image = CType(resources.GetObject("btnUpload.Image"), System.Drawing.Image)
        Me.btnUpload.Location = New System.Drawing.Point(820, 420)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(60, 50)
        Me.btnUpload.TabIndex = 7
        Me.tooltip.SetToolTip(Me.btnUpload, "x")
        Me.btnUpload.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtP16)
        Me.Panel1.Controls.Add(Me.txtP15)
        Me.Panel1.Controls.Add(Me.txtP14)
        Me.Panel1.Controls.Add(Me.txtP13)
        Me.Panel1.Controls.Add(Me.txtP12)
        Me.Panel1.Controls.Add(Me.txtP11)
        Me.Panel1.Controls.Add(Me.txtP10)
        Me.Panel1.Controls.Add(Me.txtP9)
        Me.Panel1.Controls.Add(Me.txtP8)
        Me.Panel1.Controls.Add(Me.txtP7)
        Me.Panel1.Controls.Add(Me.txtP6)
        Me.Panel1.Controls.Add(Me.txtP5)
        Me.Panel1.Controls.Add(Me.txtP4)
        Me.Panel1.Controls.Add(Me.txtP3)
        Me.Panel1.Controls.Add(Me.txtP2)
        Me.Panel1.Controls.Add(Me.txtP1)
        Me.Panel1.Controls.Add(Me.lblP32)
        Me.Panel1.Controls.Add(Me.lblP31)
        Me.Panel1.Controls.Add(Me.lblP30)
        Me.Panel1.Controls.Add(Me.lblP29)
        Me.Panel1.Controls.Add(Me.lblP28)
        Me.Panel1.Controls.Add(Me.lblP27)
        Me.Panel1.Controls.Add(Me.lblP26)
        Me.Panel1.Controls.Add(Me.lblP25)
        Me.Panel1.Controls.Add(Me.lblP24)
        Me.Panel1.Controls.Add(Me.lblP23)
        Me.Panel1.Controls.Add(Me.lblP22)
        Me.Panel1.Controls.Add(Me.lblP21)
        Me.Panel1.Controls.Add(Me.lblP20)
        Me.Panel1.Controls.Add(Me.lblP19)
        Me.Panel1.Controls.Add(Me.lblP18)
        Me.Panel1.Controls.Add(Me.lblP17)
        Me.Panel1.Controls.Add(Me.txtP32)
        Me.Panel1.Controls.Add(Me.txtP31)
        Me.Panel1.Controls.Add(Me.txtP30)
        Me.Panel1.Controls.Add(Me.txtP29)
        Me.Panel1.Controls.Add(Me.txtP28)
        Me.Panel1.Controls.Add(Me.txtP27)
        Me.Panel1.Controls.Add(Me.txtP26)
        Me.Panel1.Controls.Add(Me.txtP25)
        Me.Panel1.Controls.Add(Me.txtP24)
        Me.Panel1.Controls.Add(Me.txtP23)
        Me.Panel1.Controls.Add(Me.txtP22)
        Me.Panel1.Controls.Add(Me.txtP21)
        Me.Panel1.Controls.Add(Me.txtP20)
        Me.Panel1.Controls.Add(Me.txtP19)
        Me.Panel1.Controls.Add(Me.txtP18)
        Me.Panel1.Controls.Add(Me.txtP17)
        Me.Panel1.Controls.Add(Me.CheckBox25)
        Me.Panel1.Controls.Add(Me.CheckBox26)
        Me.Panel1.Controls.Add(Me.CheckBox27)
        Me.Panel1.Controls.Add(Me.CheckBox28)
        Me.Panel1.Controls.Add(Me.CheckBox29)
        Me.Panel1.Controls.Add(Me.CheckBox30)
        Me.Panel1.Controls.Add(Me.CheckBox31)
        Me.Panel1.Controls.Add(Me.CheckBox32)
        Me.Panel1.Controls.Add(Me.CheckBox24)
        Me.Panel1.Controls.Add(Me.CheckBox23)
        Me.Panel1.Controls.Add(Me.CheckBox22)
        Me.Panel1.Controls.Add(Me.CheckBox21)
        Me.Panel1.Controls.Add(Me.CheckBox20)
        Me.Panel1.Controls.Add(Me.CheckBox19)
        Me.Panel1.Controls.Add(Me.CheckBox18)
        Me.Panel1.Controls.Add(Me.CheckBox17)
        Me.Panel1.Controls.Add(Me.CheckBox9)
        Me.Panel1.Controls.Add(Me.CheckBox10)
        Me.Panel1.Controls.Add(Me.CheckBox11)
        Me.Panel1.Controls.Add(Me.CheckBox12)
        Me.Panel1.Controls.Add(Me.CheckBox13)
        Me.Panel1.Controls.Add(Me.CheckBox14)
        Me.Panel1.Controls.Add(Me.CheckBox15)
        Me.Panel1.Controls.Add(Me.CheckBox16)
        Me.Panel1.Controls.Add(Me.CheckBox8)
        Me.Panel1.Controls.Add(Me.CheckBox7)
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.CheckBox5)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.pMode32)
        Me.Panel1.Controls.Add(Me.pMode31)
        Me.Panel1.Controls.Add(Me.pMode30)
        Me.Panel1.Controls.Add(Me.pMode29)
        Me.Panel1.Controls.Add(Me.pMode28)
        Me.Panel1.Controls.Add(Me.pMode27)
        Me.Panel1.Controls.Add(Me.pMode26)
        Me.Panel1.Controls.Add(Me.pMode25)
        Me.Panel1.Controls.Add(Me.pMode24)
        Me.Panel1.Controls.Add(Me.pMode23)
        Me.Panel1.Controls.Add(Me.pMode22)
        Me.Panel1.Controls.Add(Me.pMode21)
        Me.Panel1.Controls.Add(Me.pMode20)
        Me.Panel1.Controls.Add(Me.pMode19)
        Me.Panel1.Controls.Add(Me.pMode18)
        Me.Panel1.Controls.Add(Me.pMode17)
        Me.Panel1.Controls.Add(Me.pMode16)
        Me.Panel1.Controls.Add(Me.pMode15)
        Me.Panel1.Controls.Add(Me.pMode14)
        Me.Panel1.Controls.Add(Me.pMode13)
        Me.Panel1.Controls.Add(Me.pMode12)
        Me.Panel1.Controls.Add(Me.pMode11)
        Me.Panel1.Controls.Add(Me.pMode10)
        Me.Panel1.Controls.Add(Me.pMode9)
        Me.Panel1.Controls.Add(Me.pMode8)
        Me.Panel1.Controls.Add(Me.pMode7)
        Me.Panel1.Controls.Add(Me.pMode6)
        Me.Panel1.Controls.Add(Me.pMode5)
        Me.Panel1.Controls.Add(Me.pMode4)
        Me.Panel1.Controls.Add(Me.pMode3)
        Me.Panel1.Controls.Add(Me.pMode2)
        Me.Panel1.Controls.Add(Me.pMode1)
        Me.Panel1.Controls.Add(Me.txtF32)
        Me.Panel1.Controls.Add(Me.txtF31)
        Me.Panel1.Controls.Add(Me.txtF30)
        Me.Panel1.Controls.Add(Me.txtF29)
        Me.Panel1.Controls.Add(Me.txtF28)
        Me.Panel1.Controls.Add(Me.txtF27)
        Me.Panel1.Controls.Add(Me.txtF26)
        Me.Panel1.Controls.Add(Me.txtF25)
        Me.Panel1.Controls.Add(Me.txtF24)
        Me.Panel1.Controls.Add(Me.txtF23)
        Me.Panel1.Controls.Add(Me.txtF22)
        Me.Panel1.Controls.Add(Me.txtF21)
        Me.Panel1.Controls.Add(Me.txtF20)
        Me.Panel1.Controls.Add(Me.txtF19)
        Me.Panel1.Controls.Add(Me.txtF18)
        Me.Panel1.Controls.Add(Me.txtF17)
        Me.Panel1.Controls.Add(Me.lblP16)
        Me.Panel1.Controls.Add(Me.lblP15)
        Me.Panel1.Controls.Add(Me.lblP14)
        Me.Panel1.Controls.Add(Me.lblP13)
        Me.Panel1.Controls.Add(Me.lblP12)
        Me.Panel1.Controls.Add(Me.lblP11)
        Me.Panel1.Controls.Add(Me.lblP10)
        Me.Panel1.Controls.Add(Me.lblP9)
        Me.Panel1.Controls.Add(Me.lblP8)
        Me.Panel1.Controls.Add(Me.lblP7)
        Me.Panel1.Controls.Add(Me.lblP6)
        Me.Panel1.Controls.Add(Me.lblP5)
        Me.Panel1.Controls.Add(Me.lblP4)
        Me.Panel1.Controls.Add(Me.lblP3)
        Me.Panel1.Controls.Add(Me.lblP2)
        Me.Panel1.Controls.Add(Me.lblP1)
        Me.Panel1.Controls.Add(Me.txtF16)
        Me.Panel1.Controls.Add(Me.txtF15)
        Me.Panel1.Controls.Add(Me.txtF14)
        Me.Panel1.Controls.Add(Me.txtF13)
        Me.Panel1.Controls.Add(Me.txtF12)
        Me.Panel1.Controls.Add(Me.txtF11)
        Me.Panel1.Controls.Add(Me.txtF10)
        Me.Panel1.Controls.Add(Me.txtF9)
        Me.Panel1.Controls.Add(Me.txtF8)
        Me.Panel1.Controls.Add(Me.txtF7)
        Me.Panel1.Controls.Add(Me.txtF6)
        Me.Panel1.Controls.Add(Me.txtF5)
        Me.Panel1.Controls.Add(Me.txtF4)
        Me.Panel1.Controls.Add(Me.txtF3)
        Me.Panel1.Controls.Add(Me.txtF2)
        Me.Panel1.Controls.Add(Me.txtF1)
        Me.Panel1.Location = New System.Drawing.Point(5, 46)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(752, 426)
        Me.Panel1.TabIndex = 8
        '
        'txtP16
        '
        Me.txtP16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP16.Location = New System.Drawing.Point(56, 395)
        Me.txtP16.MaxLength = 2
        Me.txtP16.Name = "txtP16"
        Me.txtP16.Size = New System.Drawing.Size(36, 22)
        Me.txtP16.TabIndex = 159
        Me.txtP16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP15
        '
        Me.txtP15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP15.Location = New System.Drawing.Point(56, 369)
        Me.txtP15.MaxLength = 2
        Me.txtP15.Name = "txtP15"
        Me.txtP15.Size = New System.Drawing.Size(36, 22)
        Me.txtP15.TabIndex = 158
        Me.txtP15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP14
        '
        Me.txtP14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP14.Location = New System.Drawing.Point(56, 343)
        Me.txtP14.MaxLength = 2
        Me.txtP14.Name = "txtP14"
        Me.txtP14.Size = New System.Drawing.Size(36, 22)
        Me.txtP14.TabIndex = 157
        Me.txtP14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP13
        '
        Me.txtP13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP13.Location = New System.Drawing.Point(56, 317)
        Me.txtP13.MaxLength = 2
        Me.txtP13.Name = "txtP13"
        Me.txtP13.Size = New System.Drawing.Size(36, 22)
        Me.txtP13.TabIndex = 156
        Me.txtP13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP12
        '
        Me.txtP12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP12.Location = New System.Drawing.Point(56, 291)
        Me.txtP12.MaxLength = 2
        Me.txtP12.Name = "txtP12"
        Me.txtP12.Size = New System.Drawing.Size(36, 22)
        Me.txtP12.TabIndex = 155
        Me.txtP12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP11
        '
        Me.txtP11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP11.Location = New System.Drawing.Point(56, 265)
        Me.txtP11.MaxLength = 2
        Me.txtP11.Name = "txtP11"
        Me.txtP11.Size = New System.Drawing.Size(36, 22)
        Me.txtP11.TabIndex = 154
        Me.txtP11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP10
        '
        Me.txtP10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP10.Location = New System.Drawing.Point(56, 239)
        Me.txtP10.MaxLength = 2
        Me.txtP10.Name = "txtP10"
        Me.txtP10.Size = New System.Drawing.Size(36, 22)
        Me.txtP10.TabIndex = 153
        Me.txtP10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP9
        '
        Me.txtP9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP9.Location = New System.Drawing.Point(56, 213)
        Me.txtP9.MaxLength = 2
        Me.txtP9.Name = "txtP9"
        Me.txtP9.Size = New System.Drawing.Size(36, 22)
        Me.txtP9.TabIndex = 152
        Me.txtP9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP8
        '
        Me.txtP8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP8.Location = New System.Drawing.Point(56, 187)
        Me.txtP8.MaxLength = 2
        Me.txtP8.Name = "txtP8"
        Me.txtP8.Size = New System.Drawing.Size(36, 22)
        Me.txtP8.TabIndex = 151
        Me.txtP8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP7
        '
        Me.txtP7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP7.Location = New System.Drawing.Point(56, 161)
        Me.txtP7.MaxLength = 2
        Me.txtP7.Name = "txtP7"
        Me.txtP7.Size = New System.Drawing.Size(36, 22)
        Me.txtP7.TabIndex = 150
        Me.txtP7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP6
        '
        Me.txtP6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP6.Location = New System.Drawing.Point(56, 135)
        Me.txtP6.MaxLength = 2
        Me.txtP6.Name = "txtP6"
        Me.txtP6.Size = New System.Drawing.Size(36, 22)
        Me.txtP6.TabIndex = 149
        Me.txtP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5
        '
        Me.txtP5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP5.Location = New System.Drawing.Point(56, 109)
        Me.txtP5.MaxLength = 2
        Me.txtP5.Name = "txtP5"
        Me.txtP5.Size = New System.Drawing.Size(36, 22)
        Me.txtP5.TabIndex = 148
        Me.txtP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4
        '
        Me.txtP4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP4.Location = New System.Drawing.Point(56, 83)
        Me.txtP4.MaxLength = 2
        Me.txtP4.Name = "txtP4"
        Me.txtP4.Size = New System.Drawing.Size(36, 22)
        Me.txtP4.TabIndex = 147
        Me.txtP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3
        '
        Me.txtP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP3.Location = New System.Drawing.Point(56, 57)
        Me.txtP3.MaxLength = 2
        Me.txtP3.Name = "txtP3"
        Me.txtP3.Size = New System.Drawing.Size(36, 22)
        Me.txtP3.TabIndex = 146
        Me.txtP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2
        '
        Me.txtP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2.Location = New System.Drawing.Point(56, 31)
        Me.txtP2.MaxLength = 2
        Me.txtP2.Name = "txtP2"
        Me.txtP2.Size = New System.Drawing.Size(36, 22)
        Me.txtP2.TabIndex = 145
        Me.txtP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1
        '
        Me.txtP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1.Location = New System.Drawing.Point(56, 6)
        Me.txtP1.MaxLength = 2
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(36, 22)
        Me.txtP1.TabIndex = 144
        Me.txtP1.Text = "AA"
        Me.txtP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblP32
        '
        Me.lblP32.BackColor = System.Drawing.Color.Black
        Me.lblP32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP32.ForeColor = System.Drawing.Color.White
        Me.lblP32.Location = New System.Drawing.Point(378, 396)
        Me.lblP32.Name = "lblP32"
        Me.lblP32.Size = New System.Drawing.Size(34, 22)
        Me.lblP32.TabIndex = 95
        Me.lblP32.Text = "S32"
        Me.lblP32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP31
        '
        Me.lblP31.BackColor = System.Drawing.Color.Black
        Me.lblP31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP31.ForeColor = System.Drawing.Color.White
        Me.lblP31.Location = New System.Drawing.Point(378, 370)
        Me.lblP31.Name = "lblP31"
        Me.lblP31.Size = New System.Drawing.Size(34, 22)
        Me.lblP31.TabIndex = 94
        Me.lblP31.Text = "S31"
        Me.lblP31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP30
        '
        Me.lblP30.BackColor = System.Drawing.Color.Black
        Me.lblP30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP30.ForeColor = System.Drawing.Color.White
        Me.lblP30.Location = New System.Drawing.Point(378, 344)
        Me.lblP30.Name = "lblP30"
        Me.lblP30.Size = New System.Drawing.Size(34, 22)
        Me.lblP30.TabIndex = 93
        Me.lblP30.Text = "S30"
        Me.lblP30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP29
        '
        Me.lblP29.BackColor = System.Drawing.Color.Black
        Me.lblP29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP29.ForeColor = System.Drawing.Color.White
        Me.lblP29.Location = New System.Drawing.Point(378, 318)
        Me.lblP29.Name = "lblP29"
        Me.lblP29.Size = New System.Drawing.Size(34, 22)
        Me.lblP29.TabIndex = 92
        Me.lblP29.Text = "S29"
        Me.lblP29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP28
        '
        Me.lblP28.BackColor = System.Drawing.Color.Black
        Me.lblP28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP28.ForeColor = System.Drawing.Color.White
        Me.lblP28.Location = New System.Drawing.Point(378, 292)
        Me.lblP28.Name = "lblP28"
        Me.lblP28.Size = New System.Drawing.Size(34, 22)
        Me.lblP28.TabIndex = 91
        Me.lblP28.Text = "S28"
        Me.lblP28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP27
        '
        Me.lblP27.BackColor = System.Drawing.Color.Black
        Me.lblP27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP27.ForeColor = System.Drawing.Color.White
        Me.lblP27.Location = New System.Drawing.Point(378, 266)
        Me.lblP27.Name = "lblP27"
        Me.lblP27.Size = New System.Drawing.Size(34, 22)
        Me.lblP27.TabIndex = 90
        Me.lblP27.Text = "S27"
        Me.lblP27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP26
        '
        Me.lblP26.BackColor = System.Drawing.Color.Black
        Me.lblP26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP26.ForeColor = System.Drawing.Color.White
        Me.lblP26.Location = New System.Drawing.Point(378, 240)
        Me.lblP26.Name = "lblP26"
        Me.lblP26.Size = New System.Drawing.Size(34, 22)
        Me.lblP26.TabIndex = 89
        Me.lblP26.Text = "S26"
        Me.lblP26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP25
        '
        Me.lblP25.BackColor = System.Drawing.Color.Black
        Me.lblP25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP25.ForeColor = System.Drawing.Color.White
        Me.lblP25.Location = New System.Drawing.Point(378, 214)
        Me.lblP25.Name = "lblP25"
        Me.lblP25.Size = New System.Drawing.Size(34, 22)
        Me.lblP25.TabIndex = 88
        Me.lblP25.Text = "S25"
        Me.lblP25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP24
        '
        Me.lblP24.BackColor = System.Drawing.Color.Black
        Me.lblP24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP24.ForeColor = System.Drawing.Color.White
        Me.lblP24.Location = New System.Drawing.Point(378, 188)
        Me.lblP24.Name = "lblP24"
        Me.lblP24.Size = New System.Drawing.Size(34, 22)
        Me.lblP24.TabIndex = 87
        Me.lblP24.Text = "S24"
        Me.lblP24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP23
        '
        Me.lblP23.BackColor = System.Drawing.Color.Black
        Me.lblP23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP23.ForeColor = System.Drawing.Color.White
        Me.lblP23.Location = New System.Drawing.Point(378, 162)
        Me.lblP23.Name = "lblP23"
        Me.lblP23.Size = New System.Drawing.Size(34, 22)
        Me.lblP23.TabIndex = 86
        Me.lblP23.Text = "S23"
        Me.lblP23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP22
        '
        Me.lblP22.BackColor = System.Drawing.Color.Black
        Me.lblP22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP22.ForeColor = System.Drawing.Color.White
        Me.lblP22.Location = New System.Drawing.Point(378, 136)
        Me.lblP22.Name = "lblP22"
        Me.lblP22.Size = New System.Drawing.Size(34, 22)
        Me.lblP22.TabIndex = 85
        Me.lblP22.Text = "S22"
        Me.lblP22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP21
        '
        Me.lblP21.BackColor = System.Drawing.Color.Black
        Me.lblP21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP21.ForeColor = System.Drawing.Color.White
        Me.lblP21.Location = New System.Drawing.Point(378, 110)
        Me.lblP21.Name = "lblP21"
        Me.lblP21.Size = New System.Drawing.Size(34, 22)
        Me.lblP21.TabIndex = 84
        Me.lblP21.Text = "S21"
        Me.lblP21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP20
        '
        Me.lblP20.BackColor = System.Drawing.Color.Black
        Me.lblP20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP20.ForeColor = System.Drawing.Color.White
        Me.lblP20.Location = New System.Drawing.Point(378, 84)
        Me.lblP20.Name = "lblP20"
        Me.lblP20.Size = New System.Drawing.Size(34, 22)
        Me.lblP20.TabIndex = 83
        Me.lblP20.Text = "S20"
        Me.lblP20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP19
        '
        Me.lblP19.BackColor = System.Drawing.Color.Black
        Me.lblP19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP19.ForeColor = System.Drawing.Color.White
        Me.lblP19.Location = New System.Drawing.Point(378, 58)
        Me.lblP19.Name = "lblP19"
        Me.lblP19.Size = New System.Drawing.Size(34, 22)
        Me.lblP19.TabIndex = 82
        Me.lblP19.Text = "S19"
        Me.lblP19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP18
        '
        Me.lblP18.BackColor = System.Drawing.Color.Black
        Me.lblP18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP18.ForeColor = System.Drawing.Color.White
        Me.lblP18.Location = New System.Drawing.Point(378, 32)
        Me.lblP18.Name = "lblP18"
        Me.lblP18.Size = New System.Drawing.Size(34, 22)
        Me.lblP18.TabIndex = 81
        Me.lblP18.Text = "S18"
        Me.lblP18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP17
        '
        Me.lblP17.BackColor = System.Drawing.Color.Black
        Me.lblP17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP17.ForeColor = System.Drawing.Color.White
        Me.lblP17.Location = New System.Drawing.Point(378, 6)
        Me.lblP17.Name = "lblP17"
        Me.lblP17.Size = New System.Drawing.Size(34, 22)
        Me.lblP17.TabIndex = 80
        Me.lblP17.Text = "S17"
        Me.lblP17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtP32
        '
        Me.txtP32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP32.Location = New System.Drawing.Point(431, 395)
        Me.txtP32.MaxLength = 2
        Me.txtP32.Name = "txtP32"
        Me.txtP32.Size = New System.Drawing.Size(36, 22)
        Me.txtP32.TabIndex = 175
        Me.txtP32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP31
        '
        Me.txtP31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP31.Location = New System.Drawing.Point(431, 369)
        Me.txtP31.MaxLength = 2
        Me.txtP31.Name = "txtP31"
        Me.txtP31.Size = New System.Drawing.Size(36, 22)
        Me.txtP31.TabIndex = 174
        Me.txtP31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP30
        '
        Me.txtP30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP30.Location = New System.Drawing.Point(431, 343)
        Me.txtP30.MaxLength = 2
        Me.txtP30.Name = "txtP30"
        Me.txtP30.Size = New System.Drawing.Size(36, 22)
        Me.txtP30.TabIndex = 173
        Me.txtP30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP29
        '
        Me.txtP29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP29.Location = New System.Drawing.Point(431, 317)
        Me.txtP29.MaxLength = 2
        Me.txtP29.Name = "txtP29"
        Me.txtP29.Size = New System.Drawing.Size(36, 22)
        Me.txtP29.TabIndex = 172
        Me.txtP29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP28
        '
        Me.txtP28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP28.Location = New System.Drawing.Point(431, 291)
        Me.txtP28.MaxLength = 2
        Me.txtP28.Name = "txtP28"
        Me.txtP28.Size = New System.Drawing.Size(36, 22)
        Me.txtP28.TabIndex = 171
        Me.txtP28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP27
        '
        Me.txtP27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP27.Location = New System.Drawing.Point(431, 265)
        Me.txtP27.MaxLength = 2
        Me.txtP27.Name = "txtP27"
        Me.txtP27.Size = New System.Drawing.Size(36, 22)
        Me.txtP27.TabIndex = 170
        Me.txtP27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP26
        '
        Me.txtP26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP26.Location = New System.Drawing.Point(431, 239)
        Me.txtP26.MaxLength = 2
        Me.txtP26.Name = "txtP26"
        Me.txtP26.Size = New System.Drawing.Size(36, 22)
        Me.txtP26.TabIndex = 169
        Me.txtP26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP25
        '
        Me.txtP25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP25.Location = New System.Drawing.Point(431, 213)
        Me.txtP25.MaxLength = 2
        Me.txtP25.Name = "txtP25"
        Me.txtP25.Size = New System.Drawing.Size(36, 22)
        Me.txtP25.TabIndex = 168
        Me.txtP25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP24
        '
        Me.txtP24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP24.Location = New System.Drawing.Point(431, 187)
        Me.txtP24.MaxLength = 2
        Me.txtP24.Name = "txtP24"
        Me.txtP24.Size = New System.Drawing.Size(36, 22)
        Me.txtP24.TabIndex = 167
        Me.txtP24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP23
        '
        Me.txtP23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP23.Location = New System.Drawing.Point(431, 161)
        Me.txtP23.MaxLength = 2
        Me.txtP23.Name = "txtP23"
        Me.txtP23.Size = New System.Drawing.Size(36, 22)
        Me.txtP23.TabIndex = 166
        Me.txtP23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP22
        '
        Me.txtP22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP22.Location = New System.Drawing.Point(431, 135)
        Me.txtP22.MaxLength = 2
        Me.txtP22.Name = "txtP22"
        Me.txtP22.Size = New System.Drawing.Size(36, 22)
        Me.txtP22.TabIndex = 165
        Me.txtP22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP21
        '
        Me.txtP21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP21.Location = New System.Drawing.Point(431, 109)
        Me.txtP21.MaxLength = 2
        Me.txtP21.Name = "txtP21"
        Me.txtP21.Size = New System.Drawing.Size(36, 22)
        Me.txtP21.TabIndex = 164
        Me.txtP21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP20
        '
        Me.txtP20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP20.Location = New System.Drawing.Point(431, 83)
        Me.txtP20.MaxLength = 2
        Me.txtP20.Name = "txtP20"
        Me.txtP20.Size = New System.Drawing.Size(36, 22)
        Me.txtP20.TabIndex = 163
        Me.txtP20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP19
        '
        Me.txtP19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP19.Location = New System.Drawing.Point(431, 57)
        Me.txtP19.MaxLength = 2
        Me.txtP19.Name = "txtP19"
        Me.txtP19.Size = New System.Drawing.Size(36, 22)
        Me.txtP19.TabIndex = 162
        Me.txtP19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP18
        '
        Me.txtP18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP18.Location = New System.Drawing.Point(431, 31)
        Me.txtP18.MaxLength = 2
        Me.txtP18.Name = "txtP18"
        Me.txtP18.Size = New System.Drawing.Size(36, 22)
        Me.txtP18.TabIndex = 161
        Me.txtP18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP17
        '
        Me.txtP17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtP17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtP17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP17.Location = New System.Drawing.Point(431, 5)
        Me.txtP17.MaxLength = 2
        Me.txtP17.Name = "txtP17"
        Me.txtP17.Size = New System.Drawing.Size(36, 22)
        Me.txtP17.TabIndex = 160
        Me.txtP17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox25
        '
        Me.CheckBox25.AccessibleDescription = "25"
        Me.CheckBox25.Location = New System.Drawing.Point(415, 216)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox25.TabIndex = 239
        Me.CheckBox25.Text = "CheckBox17"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AccessibleDescription = "26"
        Me.CheckBox26.Location = New System.Drawing.Point(415, 242)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox26.TabIndex = 238
        Me.CheckBox26.Text = "CheckBox18"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AccessibleDescription = "27"
        Me.CheckBox27.Location = New System.Drawing.Point(415, 268)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox27.TabIndex = 237
        Me.CheckBox27.Text = "CheckBox19"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AccessibleDescription = "28"
        Me.CheckBox28.Location = New System.Drawing.Point(415, 294)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox28.TabIndex = 236
        Me.CheckBox28.Text = "CheckBox20"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AccessibleDescription = "29"
        Me.CheckBox29.Location = New System.Drawing.Point(415, 320)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox29.TabIndex = 235
        Me.CheckBox29.Text = "CheckBox21"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AccessibleDescription = "30"
        Me.CheckBox30.Location = New System.Drawing.Point(415, 346)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox30.TabIndex = 234
        Me.CheckBox30.Text = "CheckBox22"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AccessibleDescription = "31"
        Me.CheckBox31.Location = New System.Drawing.Point(415, 372)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox31.TabIndex = 233
        Me.CheckBox31.Text = "CheckBox23"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AccessibleDescription = "32"
        Me.CheckBox32.Location = New System.Drawing.Point(415, 398)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox32.TabIndex = 232
        Me.CheckBox32.Text = "CheckBox24"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AccessibleDescription = "24"
        Me.CheckBox24.Location = New System.Drawing.Point(415, 190)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox24.TabIndex = 231
        Me.CheckBox24.Text = "CheckBox25"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AccessibleDescription = "23"
        Me.CheckBox23.Location = New System.Drawing.Point(415, 164)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox23.TabIndex = 230
        Me.CheckBox23.Text = "CheckBox26"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AccessibleDescription = "22"
        Me.CheckBox22.Location = New System.Drawing.Point(415, 138)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox22.TabIndex = 229
        Me.CheckBox22.Text = "CheckBox27"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AccessibleDescription = "21"
        Me.CheckBox21.Location = New System.Drawing.Point(415, 112)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox21.TabIndex = 228
        Me.CheckBox21.Text = "CheckBox28"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AccessibleDescription = "20"
        Me.CheckBox20.Location = New System.Drawing.Point(415, 86)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox20.TabIndex = 227
        Me.CheckBox20.Text = "CheckBox29"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AccessibleDescription = "19"
        Me.CheckBox19.Location = New System.Drawing.Point(415, 60)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox19.TabIndex = 226
        Me.CheckBox19.Text = "CheckBox30"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AccessibleDescription = "18"
        Me.CheckBox18.Location = New System.Drawing.Point(415, 34)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox18.TabIndex = 225
        Me.CheckBox18.Text = "CheckBox31"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AccessibleDescription = "17"
        Me.CheckBox17.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox17.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.CheckBox17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Red
        Me.CheckBox17.Location = New System.Drawing.Point(415, 8)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox17.TabIndex = 224
        Me.CheckBox17.Text = "CheckBox32"
        Me.CheckBox17.UseVisualStyleBackColor = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AccessibleDescription = "9"
        Me.CheckBox9.Location = New System.Drawing.Point(40, 216)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox9.TabIndex = 223
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AccessibleDescription = "10"
        Me.CheckBox10.Location = New System.Drawing.Point(40, 242)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox10.TabIndex = 222
        Me.CheckBox10.Text = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AccessibleDescription = "11"
        Me.CheckBox11.Location = New System.Drawing.Point(40, 268)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox11.TabIndex = 221
        Me.CheckBox11.Text = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AccessibleDescription = "12"
        Me.CheckBox12.Location = New System.Drawing.Point(40, 294)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox12.TabIndex = 220
        Me.CheckBox12.Text = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AccessibleDescription = "13"
        Me.CheckBox13.Location = New System.Drawing.Point(40, 320)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox13.TabIndex = 219
        Me.CheckBox13.Text = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AccessibleDescription = "14"
        Me.CheckBox14.Location = New System.Drawing.Point(40, 346)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox14.TabIndex = 218
        Me.CheckBox14.Text = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AccessibleDescription = "15"
        Me.CheckBox15.Location = New System.Drawing.Point(40, 372)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox15.TabIndex = 217
        Me.CheckBox15.Text = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AccessibleDescription = "16"
        Me.CheckBox16.Location = New System.Drawing.Point(40, 398)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox16.TabIndex = 216
        Me.CheckBox16.Text = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AccessibleDescription = "8"
        Me.CheckBox8.Location = New System.Drawing.Point(40, 190)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox8.TabIndex = 215
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AccessibleDescription = "7"
        Me.CheckBox7.Location = New System.Drawing.Point(40, 164)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox7.TabIndex = 214
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AccessibleDescription = "6"
        Me.CheckBox6.Location = New System.Drawing.Point(40, 138)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox6.TabIndex = 213
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AccessibleDescription = "5"
        Me.CheckBox5.Location = New System.Drawing.Point(40, 112)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox5.TabIndex = 212
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AccessibleDescription = "4"
        Me.CheckBox4.Location = New System.Drawing.Point(40, 86)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox4.TabIndex = 211
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AccessibleDescription = "3"
        Me.CheckBox3.Location = New System.Drawing.Point(40, 60)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox3.TabIndex = 210
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AccessibleDescription = "2"
        Me.CheckBox2.Location = New System.Drawing.Point(40, 34)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox2.TabIndex = 209
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AccessibleDescription = "1"
        Me.CheckBox1.Location = New System.Drawing.Point(40, 9)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(17, 17)
        Me.CheckBox1.TabIndex = 208
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'pMode32
        '
        Me.pMode32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode32.Location = New System.Drawing.Point(723, 394)
        Me.pMode32.Name = "pMode32"
        Me.pMode32.Size = New System.Drawing.Size(24, 24)
        Me.pMode32.TabIndex = 207
        Me.pMode32.TabStop = False
        '
        'pMode31
        '
        Me.pMode31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode31.Location = New System.Drawing.Point(723, 368)
        Me.pMode31.Name = "pMode31"
        Me.pMode31.Size = New System.Drawing.Size(24, 24)
        Me.pMode31.TabIndex = 206
        Me.pMode31.TabStop = False
        '
        'pMode30
        '
        Me.pMode30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode30.Location = New System.Drawing.Point(723, 342)
        Me.pMode30.Name = "pMode30"
        Me.pMode30.Size = New System.Drawing.Size(24, 24)
        Me.pMode30.TabIndex = 205
        Me.pMode30.TabStop = False
        '
        'pMode29
        '
        Me.pMode29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode29.Location = New System.Drawing.Point(723, 316)
        Me.pMode29.Name = "pMode29"
        Me.pMode29.Size = New System.Drawing.Size(24, 24)
        Me.pMode29.TabIndex = 204
        Me.pMode29.TabStop = False
        '
        'pMode28
        '
        Me.pMode28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode28.Location = New System.Drawing.Point(723, 290)
        Me.pMode28.Name = "pMode28"
        Me.pMode28.Size = New System.Drawing.Size(24, 24)
        Me.pMode28.TabIndex = 203
        Me.pMode28.TabStop = False
        '
        'pMode27
        '
        Me.pMode27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode27.Location = New System.Drawing.Point(723, 264)
        Me.pMode27.Name = "pMode27"
        Me.pMode27.Size = New System.Drawing.Size(24, 24)
        Me.pMode27.TabIndex = 202
        Me.pMode27.TabStop = False
        '
        'pMode26
        '
        Me.pMode26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode26.Location = New System.Drawing.Point(723, 238)
        Me.pMode26.Name = "pMode26"
        Me.pMode26.Size = New System.Drawing.Size(24, 24)
        Me.pMode26.TabIndex = 201
        Me.pMode26.TabStop = False
        '
        'pMode25
        '
        Me.pMode25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode25.Location = New System.Drawing.Point(723, 212)
        Me.pMode25.Name = "pMode25"
        Me.pMode25.Size = New System.Drawing.Size(24, 24)
        Me.pMode25.TabIndex = 200
        Me.pMode25.TabStop = False
        '
        'pMode24
        '
        Me.pMode24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode24.Location = New System.Drawing.Point(723, 186)
        Me.pMode24.Name = "pMode24"
        Me.pMode24.Size = New System.Drawing.Size(24, 24)
        Me.pMode24.TabIndex = 199
        Me.pMode24.TabStop = False
        '
        'pMode23
        '
        Me.pMode23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode23.Location = New System.Drawing.Point(723, 160)
        Me.pMode23.Name = "pMode23"
        Me.pMode23.Size = New System.Drawing.Size(24, 24)
        Me.pMode23.TabIndex = 198
        Me.pMode23.TabStop = False
        '
        'pMode22
        '
        Me.pMode22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode22.Location = New System.Drawing.Point(723, 134)
        Me.pMode22.Name = "pMode22"
        Me.pMode22.Size = New System.Drawing.Size(24, 24)
        Me.pMode22.TabIndex = 197
        Me.pMode22.TabStop = False
        '
        'pMode21
        '
        Me.pMode21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode21.Location = New System.Drawing.Point(723, 108)
        Me.pMode21.Name = "pMode21"
        Me.pMode21.Size = New System.Drawing.Size(24, 24)
        Me.pMode21.TabIndex = 196
        Me.pMode21.TabStop = False
        '
        'pMode20
        '
        Me.pMode20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode20.Location = New System.Drawing.Point(723, 82)
        Me.pMode20.Name = "pMode20"
        Me.pMode20.Size = New System.Drawing.Size(24, 24)
        Me.pMode20.TabIndex = 195
        Me.pMode20.TabStop = False
        '
        'pMode19
        '
        Me.pMode19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode19.Location = New System.Drawing.Point(723, 56)
        Me.pMode19.Name = "pMode19"
        Me.pMode19.Size = New System.Drawing.Size(24, 24)
        Me.pMode19.TabIndex = 194
        Me.pMode19.TabStop = False
        '
        'pMode18
        '
        Me.pMode18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode18.Location = New System.Drawing.Point(723, 30)
        Me.pMode18.Name = "pMode18"
        Me.pMode18.Size = New System.Drawing.Size(24, 24)
        Me.pMode18.TabIndex = 193
        Me.pMode18.TabStop = False
        '
        'pMode17
        '
        Me.pMode17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode17.Location = New System.Drawing.Point(723, 4)
        Me.pMode17.Name = "pMode17"
        Me.pMode17.Size = New System.Drawing.Size(24, 24)
        Me.pMode17.TabIndex = 192
        Me.pMode17.TabStop = False
        '
        'pMode16
        '
        Me.pMode16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode16.Location = New System.Drawing.Point(348, 394)
        Me.pMode16.Name = "pMode16"
        Me.pMode16.Size = New System.Drawing.Size(24, 24)
        Me.pMode16.TabIndex = 191
        Me.pMode16.TabStop = False
        '
        'pMode15
        '
        Me.pMode15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode15.Location = New System.Drawing.Point(348, 368)
        Me.pMode15.Name = "pMode15"
        Me.pMode15.Size = New System.Drawing.Size(24, 24)
        Me.pMode15.TabIndex = 190
        Me.pMode15.TabStop = False
        '
        'pMode14
        '
        Me.pMode14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode14.Location = New System.Drawing.Point(348, 342)
        Me.pMode14.Name = "pMode14"
        Me.pMode14.Size = New System.Drawing.Size(24, 24)
        Me.pMode14.TabIndex = 189
        Me.pMode14.TabStop = False
        '
        'pMode13
        '
        Me.pMode13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode13.Location = New System.Drawing.Point(348, 316)
        Me.pMode13.Name = "pMode13"
        Me.pMode13.Size = New System.Drawing.Size(24, 24)
        Me.pMode13.TabIndex = 188
        Me.pMode13.TabStop = False
        '
        'pMode12
        '
        Me.pMode12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode12.Location = New System.Drawing.Point(348, 289)
        Me.pMode12.Name = "pMode12"
        Me.pMode12.Size = New System.Drawing.Size(24, 24)
        Me.pMode12.TabIndex = 187
        Me.pMode12.TabStop = False
        '
        'pMode11
        '
        Me.pMode11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode11.Location = New System.Drawing.Point(348, 264)
        Me.pMode11.Name = "pMode11"
        Me.pMode11.Size = New System.Drawing.Size(24, 24)
        Me.pMode11.TabIndex = 186
        Me.pMode11.TabStop = False
        '
        'pMode10
        '
        Me.pMode10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode10.Location = New System.Drawing.Point(348, 238)
        Me.pMode10.Name = "pMode10"
        Me.pMode10.Size = New System.Drawing.Size(24, 24)
        Me.pMode10.TabIndex = 185
        Me.pMode10.TabStop = False
        '
        'pMode9
        '
        Me.pMode9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode9.Location = New System.Drawing.Point(348, 212)
        Me.pMode9.Name = "pMode9"
        Me.pMode9.Size = New System.Drawing.Size(24, 24)
        Me.pMode9.TabIndex = 184
        Me.pMode9.TabStop = False
        '
        'pMode8
        '
        Me.pMode8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode8.Location = New System.Drawing.Point(348, 186)
        Me.pMode8.Name = "pMode8"
        Me.pMode8.Size = New System.Drawing.Size(24, 24)
        Me.pMode8.TabIndex = 183
        Me.pMode8.TabStop = False
        '
        'pMode7
        '
        Me.pMode7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode7.Location = New System.Drawing.Point(348, 160)
        Me.pMode7.Name = "pMode7"
        Me.pMode7.Size = New System.Drawing.Size(24, 24)
        Me.pMode7.TabIndex = 182
        Me.pMode7.TabStop = False
        '
        'pMode6
        '
        Me.pMode6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode6.Location = New System.Drawing.Point(348, 134)
        Me.pMode6.Name = "pMode6"
        Me.pMode6.Size = New System.Drawing.Size(24, 24)
        Me.pMode6.TabIndex = 181
        Me.pMode6.TabStop = False
        '
        'pMode5
        '
        Me.pMode5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode5.Location = New System.Drawing.Point(348, 108)
        Me.pMode5.Name = "pMode5"
        Me.pMode5.Size = New System.Drawing.Size(24, 24)
        Me.pMode5.TabIndex = 180
        Me.pMode5.TabStop = False
        '
        'pMode4
        '
        Me.pMode4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode4.Location = New System.Drawing.Point(348, 82)
        Me.pMode4.Name = "pMode4"
        Me.pMode4.Size = New System.Drawing.Size(24, 24)
        Me.pMode4.TabIndex = 179
        Me.pMode4.TabStop = False
        '
        'pMode3
        '
        Me.pMode3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode3.Location = New System.Drawing.Point(348, 56)
        Me.pMode3.Name = "pMode3"
        Me.pMode3.Size = New System.Drawing.Size(24, 24)
        Me.pMode3.TabIndex = 178
        Me.pMode3.TabStop = False
        '
        'pMode2
        '
        Me.pMode2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode2.Location = New System.Drawing.Point(348, 30)
        Me.pMode2.Name = "pMode2"
        Me.pMode2.Size = New System.Drawing.Size(24, 24)
        Me.pMode2.TabIndex = 177
        Me.pMode2.TabStop = False
        '
        'pMode1
        '
        Me.pMode1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pMode1.Location = New System.Drawing.Point(348, 5)
        Me.pMode1.Name = "pMode1"
        Me.pMode1.Size = New System.Drawing.Size(24, 24)
        Me.pMode1.TabIndex = 176
        Me.pMode1.TabStop = False
        '
        'txtF32
        '
        Me.txtF32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF32.Location = New System.Drawing.Point(470, 395)
        Me.txtF32.MaxLength = 50
        Me.txtF32.Name = "txtF32"
        Me.txtF32.Size = New System.Drawing.Size(250, 22)
        Me.txtF32.TabIndex = 79
        Me.txtF32.Text = "400701014E02"
        Me.txtF32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF31
        '
        Me.txtF31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF31.Location = New System.Drawing.Point(470, 369)
        Me.txtF31.MaxLength = 50
        Me.txtF31.Name = "txtF31"
        Me.txtF31.Size = New System.Drawing.Size(250, 22)
        Me.txtF31.TabIndex = 78
        Me.txtF31.Text = "400701014E02"
        Me.txtF31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF30
        '
        Me.txtF30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF30.Location = New System.Drawing.Point(470, 343)
        Me.txtF30.MaxLength = 50
        Me.txtF30.Name = "txtF30"
        Me.txtF30.Size = New System.Drawing.Size(250, 22)
        Me.txtF30.TabIndex = 77
        Me.txtF30.Text = "400701014E02"
        Me.txtF30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF29
        '
        Me.txtF29.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF29.Location = New System.Drawing.Point(470, 317)
        Me.txtF29.MaxLength = 50
        Me.txtF29.Name = "txtF29"
        Me.txtF29.Size = New System.Drawing.Size(250, 22)
        Me.txtF29.TabIndex = 76
        Me.txtF29.Text = "400701014E02"
        Me.txtF29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF28
        '
        Me.txtF28.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF28.Location = New System.Drawing.Point(470, 291)
        Me.txtF28.MaxLength = 50
        Me.txtF28.Name = "txtF28"
        Me.txtF28.Size = New System.Drawing.Size(250, 22)
        Me.txtF28.TabIndex = 75
        Me.txtF28.Text = "400701014E02"
        Me.txtF28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF27
        '
        Me.txtF27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF27.Location = New System.Drawing.Point(470, 265)
        Me.txtF27.MaxLength = 50
        Me.txtF27.Name = "txtF27"
        Me.txtF27.Size = New System.Drawing.Size(250, 22)
        Me.txtF27.TabIndex = 74
        Me.txtF27.Text = "400701014E02"
        Me.txtF27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF26
        '
        Me.txtF26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF26.Location = New System.Drawing.Point(470, 239)
        Me.txtF26.MaxLength = 50
        Me.txtF26.Name = "txtF26"
        Me.txtF26.Size = New System.Drawing.Size(250, 22)
        Me.txtF26.TabIndex = 73
        Me.txtF26.Text = "400701014E02"
        Me.txtF26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF25
        '
        Me.txtF25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF25.Location = New System.Drawing.Point(470, 213)
        Me.txtF25.MaxLength = 50
        Me.txtF25.Name = "txtF25"
        Me.txtF25.Size = New System.Drawing.Size(250, 22)
        Me.txtF25.TabIndex = 72
        Me.txtF25.Text = "400701014E02"
        Me.txtF25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF24
        '
        Me.txtF24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF24.Location = New System.Drawing.Point(470, 187)
        Me.txtF24.MaxLength = 50
        Me.txtF24.Name = "txtF24"
        Me.txtF24.Size = New System.Drawing.Size(250, 22)
        Me.txtF24.TabIndex = 71
        Me.txtF24.Text = "400701014E02"
        Me.txtF24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF23
        '
        Me.txtF23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF23.Location = New System.Drawing.Point(470, 161)
        Me.txtF23.MaxLength = 50
        Me.txtF23.Name = "txtF23"
        Me.txtF23.Size = New System.Drawing.Size(250, 22)
        Me.txtF23.TabIndex = 70
        Me.txtF23.Text = "400701014E02"
        Me.txtF23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF22
        '
        Me.txtF22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF22.Location = New System.Drawing.Point(470, 135)
        Me.txtF22.MaxLength = 50
        Me.txtF22.Name = "txtF22"
        Me.txtF22.Size = New System.Drawing.Size(250, 22)
        Me.txtF22.TabIndex = 69
        Me.txtF22.Text = "400701014E02"
        Me.txtF22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF21
        '
        Me.txtF21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF21.Location = New System.Drawing.Point(470, 109)
        Me.txtF21.MaxLength = 50
        Me.txtF21.Name = "txtF21"
        Me.txtF21.Size = New System.Drawing.Size(250, 22)
        Me.txtF21.TabIndex = 68
        Me.txtF21.Text = "400701014E02"
        Me.txtF21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF20
        '
        Me.txtF20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF20.Location = New System.Drawing.Point(470, 83)
        Me.txtF20.MaxLength = 50
        Me.txtF20.Name = "txtF20"
        Me.txtF20.Size = New System.Drawing.Size(250, 22)
        Me.txtF20.TabIndex = 67
        Me.txtF20.Text = "400701014E02"
        Me.txtF20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF19
        '
        Me.txtF19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF19.Location = New System.Drawing.Point(470, 57)
        Me.txtF19.MaxLength = 50
        Me.txtF19.Name = "txtF19"
        Me.txtF19.Size = New System.Drawing.Size(250, 22)
        Me.txtF19.TabIndex = 66
        Me.txtF19.Text = "400701014E02"
        Me.txtF19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF18
        '
        Me.txtF18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF18.Location = New System.Drawing.Point(470, 31)
        Me.txtF18.MaxLength = 50
        Me.txtF18.Name = "txtF18"
        Me.txtF18.Size = New System.Drawing.Size(250, 22)
        Me.txtF18.TabIndex = 65
        Me.txtF18.Text = "400701014E02"
        Me.txtF18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF17
        '
        Me.txtF17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF17.Location = New System.Drawing.Point(470, 5)
        Me.txtF17.MaxLength = 50
        Me.txtF17.Name = "txtF17"
        Me.txtF17.Size = New System.Drawing.Size(250, 22)
        Me.txtF17.TabIndex = 64
        Me.txtF17.Text = "400701014E02"
        Me.txtF17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblP16
        '
        Me.lblP16.BackColor = System.Drawing.Color.Black
        Me.lblP16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP16.ForeColor = System.Drawing.Color.White
        Me.lblP16.Location = New System.Drawing.Point(3, 395)
        Me.lblP16.Name = "lblP16"
        Me.lblP16.Size = New System.Drawing.Size(34, 22)
        Me.lblP16.TabIndex = 31
        Me.lblP16.Text = "S16"
        Me.lblP16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP15
        '
        Me.lblP15.BackColor = System.Drawing.Color.Black
        Me.lblP15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP15.ForeColor = System.Drawing.Color.White
        Me.lblP15.Location = New System.Drawing.Point(3, 370)
        Me.lblP15.Name = "lblP15"
        Me.lblP15.Size = New System.Drawing.Size(34, 22)
        Me.lblP15.TabIndex = 30
        Me.lblP15.Text = "S15"
        Me.lblP15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP14
        '
        Me.lblP14.BackColor = System.Drawing.Color.Black
        Me.lblP14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP14.ForeColor = System.Drawing.Color.White
        Me.lblP14.Location = New System.Drawing.Point(3, 344)
        Me.lblP14.Name = "lblP14"
        Me.lblP14.Size = New System.Drawing.Size(34, 22)
        Me.lblP14.TabIndex = 29
        Me.lblP14.Text = "S14"
        Me.lblP14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP13
        '
        Me.lblP13.BackColor = System.Drawing.Color.Black
        Me.lblP13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP13.ForeColor = System.Drawing.Color.White
        Me.lblP13.Location = New System.Drawing.Point(3, 318)
        Me.lblP13.Name = "lblP13"
        Me.lblP13.Size = New System.Drawing.Size(34, 22)
        Me.lblP13.TabIndex = 28
        Me.lblP13.Text = "S13"
        Me.lblP13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP12
        '
        Me.lblP12.BackColor = System.Drawing.Color.Black
        Me.lblP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP12.ForeColor = System.Drawing.Color.White
        Me.lblP12.Location = New System.Drawing.Point(3, 292)
        Me.lblP12.Name = "lblP12"
        Me.lblP12.Size = New System.Drawing.Size(34, 22)
        Me.lblP12.TabIndex = 27
        Me.lblP12.Text = "S12"
        Me.lblP12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP11
        '
        Me.lblP11.BackColor = System.Drawing.Color.Black
        Me.lblP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP11.ForeColor = System.Drawing.Color.White
        Me.lblP11.Location = New System.Drawing.Point(3, 266)
        Me.lblP11.Name = "lblP11"
        Me.lblP11.Size = New System.Drawing.Size(34, 22)
        Me.lblP11.TabIndex = 26
        Me.lblP11.Text = "S11"
        Me.lblP11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP10
        '
        Me.lblP10.BackColor = System.Drawing.Color.Black
        Me.lblP10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP10.ForeColor = System.Drawing.Color.White
        Me.lblP10.Location = New System.Drawing.Point(3, 240)
        Me.lblP10.Name = "lblP10"
        Me.lblP10.Size = New System.Drawing.Size(34, 22)
        Me.lblP10.TabIndex = 25
        Me.lblP10.Text = "S10"
        Me.lblP10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP9
        '
        Me.lblP9.BackColor = System.Drawing.Color.Black
        Me.lblP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP9.ForeColor = System.Drawing.Color.White
        Me.lblP9.Location = New System.Drawing.Point(3, 214)
        Me.lblP9.Name = "lblP9"
        Me.lblP9.Size = New System.Drawing.Size(34, 22)
        Me.lblP9.TabIndex = 24
        Me.lblP9.Text = "S9"
        Me.lblP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP8
        '
        Me.lblP8.BackColor = System.Drawing.Color.Black
        Me.lblP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP8.ForeColor = System.Drawing.Color.White
        Me.lblP8.Location = New System.Drawing.Point(3, 188)
        Me.lblP8.Name = "lblP8"
        Me.lblP8.Size = New System.Drawing.Size(34, 22)
        Me.lblP8.TabIndex = 23
        Me.lblP8.Text = "S8"
        Me.lblP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP7
        '
        Me.lblP7.BackColor = System.Drawing.Color.Black
        Me.lblP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP7.ForeColor = System.Drawing.Color.White
        Me.lblP7.Location = New System.Drawing.Point(3, 162)
        Me.lblP7.Name = "lblP7"
        Me.lblP7.Size = New System.Drawing.Size(34, 22)
        Me.lblP7.TabIndex = 22
        Me.lblP7.Text = "S7"
        Me.lblP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP6
        '
        Me.lblP6.BackColor = System.Drawing.Color.Black
        Me.lblP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP6.ForeColor = System.Drawing.Color.White
        Me.lblP6.Location = New System.Drawing.Point(3, 136)
        Me.lblP6.Name = "lblP6"
        Me.lblP6.Size = New System.Drawing.Size(34, 22)
        Me.lblP6.TabIndex = 21
        Me.lblP6.Text = "S6"
        Me.lblP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP5
        '
        Me.lblP5.BackColor = System.Drawing.Color.Black
        Me.lblP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP5.ForeColor = System.Drawing.Color.White
        Me.lblP5.Location = New System.Drawing.Point(3, 110)
        Me.lblP5.Name = "lblP5"
        Me.lblP5.Size = New System.Drawing.Size(34, 22)
        Me.lblP5.TabIndex = 20
        Me.lblP5.Text = "S5"
        Me.lblP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP4
        '
        Me.lblP4.BackColor = System.Drawing.Color.Black
        Me.lblP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP4.ForeColor = System.Drawing.Color.White
        Me.lblP4.Location = New System.Drawing.Point(3, 84)
        Me.lblP4.Name = "lblP4"
        Me.lblP4.Size = New System.Drawing.Size(34, 22)
        Me.lblP4.TabIndex = 19
        Me.lblP4.Text = "S4"
        Me.lblP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP3
        '
        Me.lblP3.BackColor = System.Drawing.Color.Black
        Me.lblP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP3.ForeColor = System.Drawing.Color.White
        Me.lblP3.Location = New System.Drawing.Point(3, 58)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.Size = New System.Drawing.Size(34, 22)
        Me.lblP3.TabIndex = 18
        Me.lblP3.Text = "S3"
        Me.lblP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP2
        '
        Me.lblP2.BackColor = System.Drawing.Color.Black
        Me.lblP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP2.ForeColor = System.Drawing.Color.White
        Me.lblP2.Location = New System.Drawing.Point(3, 31)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Size = New System.Drawing.Size(34, 22)
        Me.lblP2.TabIndex = 17
        Me.lblP2.Text = "S2"
        Me.lblP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP1
        '
        Me.lblP1.BackColor = System.Drawing.Color.Black
        Me.lblP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP1.ForeColor = System.Drawing.Color.White
        Me.lblP1.Location = New System.Drawing.Point(3, 6)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Size = New System.Drawing.Size(34, 22)
        Me.lblP1.TabIndex = 16
        Me.lblP1.Text = "S1"
        Me.lblP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtF16
        '
        Me.txtF16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF16.Location = New System.Drawing.Point(95, 395)
        Me.txtF16.MaxLength = 50
        Me.txtF16.Name = "txtF16"
        Me.txtF16.Size = New System.Drawing.Size(250, 22)
        Me.txtF16.TabIndex = 15
        Me.txtF16.Text = "400701014E02"
        Me.txtF16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF15
        '
        Me.txtF15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF15.Location = New System.Drawing.Point(95, 369)
        Me.txtF15.MaxLength = 50
        Me.txtF15.Name = "txtF15"
        Me.txtF15.Size = New System.Drawing.Size(250, 22)
        Me.txtF15.TabIndex = 14
        Me.txtF15.Text = "400701014E02"
        Me.txtF15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF14
        '
        Me.txtF14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF14.Location = New System.Drawing.Point(95, 343)
        Me.txtF14.MaxLength = 50
        Me.txtF14.Name = "txtF14"
        Me.txtF14.Size = New System.Drawing.Size(250, 22)
        Me.txtF14.TabIndex = 13
        Me.txtF14.Text = "400701014E02"
        Me.txtF14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF13
        '
        Me.txtF13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF13.Location = New System.Drawing.Point(95, 317)
        Me.txtF13.MaxLength = 50
        Me.txtF13.Name = "txtF13"
        Me.txtF13.Size = New System.Drawing.Size(250, 22)
        Me.txtF13.TabIndex = 12
        Me.txtF13.Text = "400701014E02"
        Me.txtF13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF12
        '
        Me.txtF12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF12.Location = New System.Drawing.Point(95, 291)
        Me.txtF12.MaxLength = 50
        Me.txtF12.Name = "txtF12"
        Me.txtF12.Size = New System.Drawing.Size(250, 22)
        Me.txtF12.TabIndex = 11
        Me.txtF12.Text = "400701014E02"
        Me.txtF12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF11
        '
        Me.txtF11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF11.Location = New System.Drawing.Point(95, 265)
        Me.txtF11.MaxLength = 50
        Me.txtF11.Name = "txtF11"
        Me.txtF11.Size = New System.Drawing.Size(250, 22)
        Me.txtF11.TabIndex = 10
        Me.txtF11.Text = "400701014E02"
        Me.txtF11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF10
        '
        Me.txtF10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF10.Location = New System.Drawing.Point(95, 239)
        Me.txtF10.MaxLength = 50
        Me.txtF10.Name = "txtF10"
        Me.txtF10.Size = New System.Drawing.Size(250, 22)
        Me.txtF10.TabIndex = 9
        Me.txtF10.Text = "400701014E02"
        Me.txtF10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF9
        '
        Me.txtF9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF9.Location = New System.Drawing.Point(95, 213)
        Me.txtF9.MaxLength = 50
        Me.txtF9.Name = "txtF9"
        Me.txtF9.Size = New System.Drawing.Size(250, 22)
        Me.txtF9.TabIndex = 8
        Me.txtF9.Text = "400701014E02"
        Me.txtF9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF8
        '
        Me.txtF8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF8.Location = New System.Drawing.Point(95, 187)
        Me.txtF8.MaxLength = 50
        Me.txtF8.Name = "txtF8"
        Me.txtF8.Size = New System.Drawing.Size(250, 22)
        Me.txtF8.TabIndex = 7
        Me.txtF8.Text = "400701014E02"
        Me.txtF8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF7
        '
        Me.txtF7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF7.Location = New System.Drawing.Point(95, 161)
        Me.txtF7.MaxLength = 50
        Me.txtF7.Name = "txtF7"
        Me.txtF7.Size = New System.Drawing.Size(250, 22)
        Me.txtF7.TabIndex = 6
        Me.txtF7.Text = "400701014E02"
        Me.txtF7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF6
        '
        Me.txtF6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF6.Location = New System.Drawing.Point(95, 135)
        Me.txtF6.MaxLength = 50
        Me.txtF6.Name = "txtF6"
        Me.txtF6.Size = New System.Drawing.Size(250, 22)
        Me.txtF6.TabIndex = 5
        Me.txtF6.Text = "400701014E02"
        Me.txtF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF5
        '
        Me.txtF5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF5.Location = New System.Drawing.Point(95, 109)
        Me.txtF5.MaxLength = 50
        Me.txtF5.Name = "txtF5"
        Me.txtF5.Size = New System.Drawing.Size(250, 22)
        Me.txtF5.TabIndex = 4
        Me.txtF5.Text = "400701014E02"
        Me.txtF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF4
        '
        Me.txtF4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF4.Location = New System.Drawing.Point(95, 83)
        Me.txtF4.MaxLength = 50
        Me.txtF4.Name = "txtF4"
        Me.txtF4.Size = New System.Drawing.Size(250, 22)
        Me.txtF4.TabIndex = 3
        Me.txtF4.Text = "400701014E02"
        Me.txtF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF3
        '
        Me.txtF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF3.Location = New System.Drawing.Point(95, 57)
        Me.txtF3.MaxLength = 50
        Me.txtF3.Name = "txtF3"
        Me.txtF3.Size = New System.Drawing.Size(250, 22)
        Me.txtF3.TabIndex = 2
        Me.txtF3.Text = "400701014E02"
        Me.txtF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF2
        '
        Me.txtF2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF2.Location = New System.Drawing.Point(95, 31)
        Me.txtF2.MaxLength = 50
        Me.txtF2.Name = "txtF2"
        Me.txtF2.Size = New System.Drawing.Size(250, 22)
        Me.txtF2.TabIndex = 1
        Me.txtF2.Text = "400701014E02"
        Me.txtF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF1
        '
        Me.txtF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF1.Location = New System.Drawing.Point(95, 6)
        Me.txtF1.MaxLength = 50
        Me.txtF1.Name = "txtF1"
        Me.txtF1.Size = New System.Drawing.Size(250, 22)
        Me.txtF1.TabIndex = 0
        Me.txtF1.Text = "123456789012345678901234567890"
        Me.txtF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label64.BackColor = System.Drawing.Color.Blue
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Yellow
        Me.Label64.Location = New System.Drawing.Point(5, 4)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(994, 38)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "Asociación entre IR pulsadores (infrarrojos) y mensajes AVEBus"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDownload
        '
        Me.btnDownload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnDownload.Enabled = False
        Me.btnDownload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDownload.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.ForeColor = System.Drawing.Color.Black
        Me.btnDownload.Image = CType(resources.GetObject("btnDownload.Image"), System.Drawing.Image)
        Me.btnDownload.Location = New System.Drawing.Point(880, 420)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(60, 50)
        Me.btnDownload.TabIndex = 10
        Me.btnDownload.UseVisualStyleBackColor = True
        '
        'imgMode
        '
        Me.imgMode.ImageStream = CType(resources.GetObject("imgMode.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgMode.TransparentColor = System.Drawing.Color.Transparent
        Me.imgMode.Images.SetKeyName(0, "Nothing.png")
        Me.imgMode.Images.SetKeyName(1, "OneShot.png")
        Me.imgMode.Images.SetKeyName(2, "Repeat.png")
        Me.imgMode.Images.SetKeyName(3, "Invalid.png")
        '
        'pbarWait
        '
        Me.pbarWait.Location = New System.Drawing.Point(760, 378)
        Me.pbarWait.MarqueeAnimationSpeed = 1000
        Me.pbarWait.Maximum = 33
        Me.pbarWait.Name = "pbarWait"
        Me.pbarWait.Size = New System.Drawing.Size(240, 31)
        Me.pbarWait.Step = 1
        Me.pbarWait.TabIndex = 11
        Me.pbarWait.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(92, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Dirección AVEBus"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(92, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(132, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Estado dispositivo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(116, 158)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'lblIRadd
        '
        Me.lblIRadd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIRadd.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIRadd.ForeColor = System.Drawing.Color.Lime
        Me.lblIRadd.Location = New System.Drawing.Point(149, 27)
        Me.lblIRadd.Name = "lblIRadd"
        Me.lblIRadd.Size = New System.Drawing.Size(58, 24)
        Me.lblIRadd.TabIndex = 15
        Me.lblIRadd.Text = "?"
        Me.lblIRadd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIRbtn
        '
        Me.lblIRbtn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIRbtn.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIRbtn.ForeColor = System.Drawing.Color.Lime
        Me.lblIRbtn.Location = New System.Drawing.Point(149, 77)
        Me.lblIRbtn.Name = "lblIRbtn"
        Me.lblIRbtn.Size = New System.Drawing.Size(58, 24)
        Me.lblIRbtn.TabIndex = 17
        Me.lblIRbtn.Text = "?"
        Me.lblIRbtn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIRtgl
        '
        Me.lblIRtgl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIRtgl.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIRtgl.ForeColor = System.Drawing.Color.Lime
        Me.lblIRtgl.Location = New System.Drawing.Point(149, 129)
        Me.lblIRtgl.Name = "lblIRtgl"
        Me.lblIRtgl.Size = New System.Drawing.Size(58, 24)
        Me.lblIRtgl.TabIndex = 19
        Me.lblIRtgl.Text = "?"
        Me.lblIRtgl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pboxIR
        '
        Me.pboxIR.BackgroundImage = CType(resources.GetObject("pboxIR.BackgroundImage"), System.Drawing.Image)
        Me.pboxIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pboxIR.Location = New System.Drawing.Point(93, 136)
        Me.pboxIR.Name = "pboxIR"
        Me.pboxIR.Size = New System.Drawing.Size(24, 24)
        Me.pboxIR.TabIndex = 21
        Me.pboxIR.TabStop = False
        Me.pboxIR.Visible = False
        '
        'tmrLed
        '
        Me.tmrLed.Enabled = True
        Me.tmrLed.Interval = 200
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.lblAdd)
        Me.Panel2.Controls.Add(Me.lblStatus)
        Me.Panel2.Controls.Add(Me.pBox1)
        Me.Panel2.Location = New System.Drawing.Point(760, 46)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(240, 145)
        Me.Panel2.TabIndex = 22
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.pboxIR)
        Me.Panel3.Controls.Add(Me.lblIRtgl)
        Me.Panel3.Controls.Add(Me.lblIRbtn)
        Me.Panel3.Controls.Add(Me.lblIRadd)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Location = New System.Drawing.Point(760, 202)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(240, 165)
        Me.Panel3.TabIndex = 23
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(126, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 19)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Bit di toggle"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(126, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 19)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Pushbutton"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(126, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 19)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Address"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tooltip
        '
        Me.tooltip.IsBalloon = True
        Me.tooltip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frmRemote
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1004, 476)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pbarWait)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(85, 110)
        Me.Name = "frmRemote"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "44xAB-IR Configuration Window"
        CType(Me.pBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pMode32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxIR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
