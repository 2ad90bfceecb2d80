<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDALIscenes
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDALIscenes))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnCloseW = New System.Windows.Forms.Button()
        Me.chkScene01 = New System.Windows.Forms.CheckBox()
        Me.txtScene01 = New System.Windows.Forms.TextBox()
        Me.txtScene05 = New System.Windows.Forms.TextBox()
        Me.chkScene05 = New System.Windows.Forms.CheckBox()
        Me.txtScene09 = New System.Windows.Forms.TextBox()
        Me.chkScene09 = New System.Windows.Forms.CheckBox()
        Me.txtScene13 = New System.Windows.Forms.TextBox()
        Me.chkScene13 = New System.Windows.Forms.CheckBox()
        Me.txtScene14 = New System.Windows.Forms.TextBox()
        Me.chkScene14 = New System.Windows.Forms.CheckBox()
        Me.txtScene10 = New System.Windows.Forms.TextBox()
        Me.chkScene10 = New System.Windows.Forms.CheckBox()
        Me.txtScene06 = New System.Windows.Forms.TextBox()
        Me.chkScene06 = New System.Windows.Forms.CheckBox()
        Me.txtScene02 = New System.Windows.Forms.TextBox()
        Me.chkScene02 = New System.Windows.Forms.CheckBox()
        Me.txtScene15 = New System.Windows.Forms.TextBox()
        Me.chkScene15 = New System.Windows.Forms.CheckBox()
        Me.txtScene11 = New System.Windows.Forms.TextBox()
        Me.chkScene11 = New System.Windows.Forms.CheckBox()
        Me.txtScene07 = New System.Windows.Forms.TextBox()
        Me.chkScene07 = New System.Windows.Forms.CheckBox()
        Me.txtScene03 = New System.Windows.Forms.TextBox()
        Me.chkScene03 = New System.Windows.Forms.CheckBox()
        Me.txtScene16 = New System.Windows.Forms.TextBox()
        Me.chkScene16 = New System.Windows.Forms.CheckBox()
        Me.txtScene12 = New System.Windows.Forms.TextBox()
        Me.chkScene12 = New System.Windows.Forms.CheckBox()
        Me.txtScene08 = New System.Windows.Forms.TextBox()
        Me.chkScene08 = New System.Windows.Forms.CheckBox()
        Me.txtScene04 = New System.Windows.Forms.TextBox()
        Me.chkScene04 = New System.Windows.Forms.CheckBox()
        Me.btnReload = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlScenes = New System.Windows.Forms.Panel()
        Me.chkEn16 = New System.Windows.Forms.CheckBox()
        Me.chkEn15 = New System.Windows.Forms.CheckBox()
        Me.chkEn14 = New System.Windows.Forms.CheckBox()
        Me.chkEn13 = New System.Windows.Forms.CheckBox()
        Me.chkEn12 = New System.Windows.Forms.CheckBox()
        Me.chkEn11 = New System.Windows.Forms.CheckBox()
        Me.chkEn10 = New System.Windows.Forms.CheckBox()
        Me.chkEn09 = New System.Windows.Forms.CheckBox()
        Me.chkEn08 = New System.Windows.Forms.CheckBox()
        Me.chkEn07 = New System.Windows.Forms.CheckBox()
        Me.chkEn06 = New System.Windows.Forms.CheckBox()
        Me.chkEn05 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkEn01 = New System.Windows.Forms.CheckBox()
        Me.chkEn04 = New System.Windows.Forms.CheckBox()
        Me.chkEn03 = New System.Windows.Forms.CheckBox()
        Me.chkEn02 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAddScene15 = New System.Windows.Forms.Label()
        Me.lblAddScene14 = New System.Windows.Forms.Label()
        Me.lblAddScene13 = New System.Windows.Forms.Label()
        Me.lblAddScene12 = New System.Windows.Forms.Label()
        Me.lblAddScene11 = New System.Windows.Forms.Label()
        Me.lblAddScene10 = New System.Windows.Forms.Label()
        Me.lblAddScene09 = New System.Windows.Forms.Label()
        Me.lblAddScene08 = New System.Windows.Forms.Label()
        Me.lblAddScene07 = New System.Windows.Forms.Label()
        Me.lblAddScene06 = New System.Windows.Forms.Label()
        Me.lblAddScene05 = New System.Windows.Forms.Label()
        Me.lblAddScene04 = New System.Windows.Forms.Label()
        Me.lblAddScene03 = New System.Windows.Forms.Label()
        Me.lblAddScene02 = New System.Windows.Forms.Label()
        Me.lblAddScene01 = New System.Windows.Forms.Label()
        Me.tmrWait = New System.Windows.Forms.Timer(Me.components)
        Me.pnlMsg = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnNoUpdate = New System.Windows.Forms.Button()
        Me.btnBroadcast = New System.Windows.Forms.Button()
        Me.btnSingleAdd = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.btnUpdateSel = New System.Windows.Forms.Button()
        Me.lblAddScene16 = New System.Windows.Forms.Label()
        Me.pnlScenes.SuspendLayout()
        Me.pnlMsg.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Blue
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblTitle.Location = New System.Drawing.Point(10, 270)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(728, 35)
        Me.lblTitle.TabIndex = 32
        Me.lblTitle.Text = "Address 01 - Scenes management"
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
        Me.btnCloseW.Location = New System.Drawing.Point(745, 263)
        Me.btnCloseW.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseW.Name = "btnCloseW"
        Me.btnCloseW.Size = New System.Drawing.Size(48, 48)
        Me.btnCloseW.TabIndex = 31
        Me.btnCloseW.UseVisualStyleBackColor = False
        '
        'chkScene01
        '
        Me.chkScene01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene01.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene01.Location = New System.Drawing.Point(87, 10)
        Me.chkScene01.Name = "chkScene01"
        Me.chkScene01.Size = New System.Drawing.Size(90, 20)
        Me.chkScene01.TabIndex = 33
        Me.chkScene01.Text = "Escena 01"
        Me.chkScene01.UseVisualStyleBackColor = True
        '
        'txtScene01
        '
        Me.txtScene01.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene01.ForeColor = System.Drawing.Color.White
        Me.txtScene01.Location = New System.Drawing.Point(26, 10)
        Me.txtScene01.MaxLength = 5
        Me.txtScene01.Name = "txtScene01"
        Me.txtScene01.Size = New System.Drawing.Size(55, 26)
        Me.txtScene01.TabIndex = 34
        Me.txtScene01.Text = "255"
        Me.txtScene01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtScene05
        '
        Me.txtScene05.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene05.ForeColor = System.Drawing.Color.White
        Me.txtScene05.Location = New System.Drawing.Point(226, 10)
        Me.txtScene05.MaxLength = 5
        Me.txtScene05.Name = "txtScene05"
        Me.txtScene05.Size = New System.Drawing.Size(55, 26)
        Me.txtScene05.TabIndex = 36
        Me.txtScene05.Text = "255"
        Me.txtScene05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene05
        '
        Me.chkScene05.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene05.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene05.Location = New System.Drawing.Point(287, 10)
        Me.chkScene05.Name = "chkScene05"
        Me.chkScene05.Size = New System.Drawing.Size(90, 20)
        Me.chkScene05.TabIndex = 35
        Me.chkScene05.Text = "Scene 01"
        Me.chkScene05.UseVisualStyleBackColor = True
        '
        'txtScene09
        '
        Me.txtScene09.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene09.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene09.ForeColor = System.Drawing.Color.White
        Me.txtScene09.Location = New System.Drawing.Point(426, 10)
        Me.txtScene09.MaxLength = 5
        Me.txtScene09.Name = "txtScene09"
        Me.txtScene09.Size = New System.Drawing.Size(55, 26)
        Me.txtScene09.TabIndex = 38
        Me.txtScene09.Text = "255"
        Me.txtScene09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene09
        '
        Me.chkScene09.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene09.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene09.Location = New System.Drawing.Point(487, 10)
        Me.chkScene09.Name = "chkScene09"
        Me.chkScene09.Size = New System.Drawing.Size(90, 20)
        Me.chkScene09.TabIndex = 37
        Me.chkScene09.Text = "Scene 01"
        Me.chkScene09.UseVisualStyleBackColor = True
        '
        'txtScene13
        '
        Me.txtScene13.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene13.ForeColor = System.Drawing.Color.White
        Me.txtScene13.Location = New System.Drawing.Point(626, 10)
        Me.txtScene13.MaxLength = 5
        Me.txtScene13.Name = "txtScene13"
        Me.txtScene13.Size = New System.Drawing.Size(55, 26)
        Me.txtScene13.TabIndex = 40
        Me.txtScene13.Text = "255"
        Me.txtScene13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene13
        '
        Me.chkScene13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene13.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene13.Location = New System.Drawing.Point(687, 10)
        Me.chkScene13.Name = "chkScene13"
        Me.chkScene13.Size = New System.Drawing.Size(90, 20)
        Me.chkScene13.TabIndex = 39
        Me.chkScene13.Text = "Escena 01"
        Me.chkScene13.UseVisualStyleBackColor = True
        '
        'txtScene14
        '
        Me.txtScene14.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene14.ForeColor = System.Drawing.Color.White
        Me.txtScene14.Location = New System.Drawing.Point(626, 47)
        Me.txtScene14.MaxLength = 5
        Me.txtScene14.Name = "txtScene14"
        Me.txtScene14.Size = New System.Drawing.Size(55, 26)
        Me.txtScene14.TabIndex = 48
        Me.txtScene14.Text = "255"
        Me.txtScene14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene14
        '
        Me.chkScene14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene14.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene14.Location = New System.Drawing.Point(687, 47)
        Me.chkScene14.Name = "chkScene14"
        Me.chkScene14.Size = New System.Drawing.Size(90, 20)
        Me.chkScene14.TabIndex = 47
        Me.chkScene14.Text = "Scene 01"
        Me.chkScene14.UseVisualStyleBackColor = True
        '
        'txtScene10
        '
        Me.txtScene10.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene10.ForeColor = System.Drawing.Color.White
        Me.txtScene10.Location = New System.Drawing.Point(426, 47)
        Me.txtScene10.MaxLength = 5
        Me.txtScene10.Name = "txtScene10"
        Me.txtScene10.Size = New System.Drawing.Size(55, 26)
        Me.txtScene10.TabIndex = 46
        Me.txtScene10.Text = "255"
        Me.txtScene10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene10
        '
        Me.chkScene10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene10.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene10.Location = New System.Drawing.Point(487, 47)
        Me.chkScene10.Name = "chkScene10"
        Me.chkScene10.Size = New System.Drawing.Size(90, 20)
        Me.chkScene10.TabIndex = 45
        Me.chkScene10.Text = "Scene 01"
        Me.chkScene10.UseVisualStyleBackColor = True
        '
        'txtScene06
        '
        Me.txtScene06.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene06.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene06.ForeColor = System.Drawing.Color.White
        Me.txtScene06.Location = New System.Drawing.Point(226, 47)
        Me.txtScene06.MaxLength = 5
        Me.txtScene06.Name = "txtScene06"
        Me.txtScene06.Size = New System.Drawing.Size(55, 26)
        Me.txtScene06.TabIndex = 44
        Me.txtScene06.Text = "255"
        Me.txtScene06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene06
        '
        Me.chkScene06.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene06.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene06.Location = New System.Drawing.Point(287, 47)
        Me.chkScene06.Name = "chkScene06"
        Me.chkScene06.Size = New System.Drawing.Size(90, 20)
        Me.chkScene06.TabIndex = 43
        Me.chkScene06.Text = "Scene 01"
        Me.chkScene06.UseVisualStyleBackColor = True
        '
        'txtScene02
        '
        Me.txtScene02.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene02.ForeColor = System.Drawing.Color.White
        Me.txtScene02.Location = New System.Drawing.Point(26, 47)
        Me.txtScene02.MaxLength = 5
        Me.txtScene02.Name = "txtScene02"
        Me.txtScene02.Size = New System.Drawing.Size(55, 26)
        Me.txtScene02.TabIndex = 42
        Me.txtScene02.Text = "255"
        Me.txtScene02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene02
        '
        Me.chkScene02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene02.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene02.Location = New System.Drawing.Point(87, 47)
        Me.chkScene02.Name = "chkScene02"
        Me.chkScene02.Size = New System.Drawing.Size(90, 20)
        Me.chkScene02.TabIndex = 41
        Me.chkScene02.Text = "Scene 01"
        Me.chkScene02.UseVisualStyleBackColor = True
        '
        'txtScene15
        '
        Me.txtScene15.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene15.ForeColor = System.Drawing.Color.White
        Me.txtScene15.Location = New System.Drawing.Point(626, 84)
        Me.txtScene15.MaxLength = 5
        Me.txtScene15.Name = "txtScene15"
        Me.txtScene15.Size = New System.Drawing.Size(55, 26)
        Me.txtScene15.TabIndex = 56
        Me.txtScene15.Text = "255"
        Me.txtScene15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene15
        '
        Me.chkScene15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene15.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene15.Location = New System.Drawing.Point(687, 84)
        Me.chkScene15.Name = "chkScene15"
        Me.chkScene15.Size = New System.Drawing.Size(90, 20)
        Me.chkScene15.TabIndex = 55
        Me.chkScene15.Text = "Scene 01"
        Me.chkScene15.UseVisualStyleBackColor = True
        '
        'txtScene11
        '
        Me.txtScene11.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene11.ForeColor = System.Drawing.Color.White
        Me.txtScene11.Location = New System.Drawing.Point(426, 84)
        Me.txtScene11.MaxLength = 5
        Me.txtScene11.Name = "txtScene11"
        Me.txtScene11.Size = New System.Drawing.Size(55, 26)
        Me.txtScene11.TabIndex = 54
        Me.txtScene11.Text = "255"
        Me.txtScene11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene11
        '
        Me.chkScene11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene11.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene11.Location = New System.Drawing.Point(487, 84)
        Me.chkScene11.Name = "chkScene11"
        Me.chkScene11.Size = New System.Drawing.Size(90, 20)
        Me.chkScene11.TabIndex = 53
        Me.chkScene11.Text = "Scene 01"
        Me.chkScene11.UseVisualStyleBackColor = True
        '
        'txtScene07
        '
        Me.txtScene07.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene07.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene07.ForeColor = System.Drawing.Color.White
        Me.txtScene07.Location = New System.Drawing.Point(226, 84)
        Me.txtScene07.MaxLength = 5
        Me.txtScene07.Name = "txtScene07"
        Me.txtScene07.Size = New System.Drawing.Size(55, 26)
        Me.txtScene07.TabIndex = 52
        Me.txtScene07.Text = "255"
        Me.txtScene07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene07
        '
        Me.chkScene07.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene07.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene07.Location = New System.Drawing.Point(287, 84)
        Me.chkScene07.Name = "chkScene07"
        Me.chkScene07.Size = New System.Drawing.Size(90, 20)
        Me.chkScene07.TabIndex = 51
        Me.chkScene07.Text = "Scene 01"
        Me.chkScene07.UseVisualStyleBackColor = True
        '
        'txtScene03
        '
        Me.txtScene03.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene03.ForeColor = System.Drawing.Color.White
        Me.txtScene03.Location = New System.Drawing.Point(26, 84)
        Me.txtScene03.MaxLength = 5
        Me.txtScene03.Name = "txtScene03"
        Me.txtScene03.Size = New System.Drawing.Size(55, 26)
        Me.txtScene03.TabIndex = 50
        Me.txtScene03.Text = "255"
        Me.txtScene03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene03
        '
        Me.chkScene03.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene03.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene03.Location = New System.Drawing.Point(87, 84)
        Me.chkScene03.Name = "chkScene03"
        Me.chkScene03.Size = New System.Drawing.Size(90, 20)
        Me.chkScene03.TabIndex = 49
        Me.chkScene03.Text = "Scene 01"
        Me.chkScene03.UseVisualStyleBackColor = True
        '
        'txtScene16
        '
        Me.txtScene16.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene16.ForeColor = System.Drawing.Color.White
        Me.txtScene16.Location = New System.Drawing.Point(626, 121)
        Me.txtScene16.MaxLength = 5
        Me.txtScene16.Name = "txtScene16"
        Me.txtScene16.Size = New System.Drawing.Size(55, 26)
        Me.txtScene16.TabIndex = 64
        Me.txtScene16.Text = "255"
        Me.txtScene16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene16
        '
        Me.chkScene16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene16.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene16.Location = New System.Drawing.Point(687, 121)
        Me.chkScene16.Name = "chkScene16"
        Me.chkScene16.Size = New System.Drawing.Size(90, 20)
        Me.chkScene16.TabIndex = 63
        Me.chkScene16.Text = "Scene 01"
        Me.chkScene16.UseVisualStyleBackColor = True
        '
        'txtScene12
        '
        Me.txtScene12.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene12.ForeColor = System.Drawing.Color.White
        Me.txtScene12.Location = New System.Drawing.Point(426, 121)
        Me.txtScene12.MaxLength = 5
        Me.txtScene12.Name = "txtScene12"
        Me.txtScene12.Size = New System.Drawing.Size(55, 26)
        Me.txtScene12.TabIndex = 62
        Me.txtScene12.Text = "255"
        Me.txtScene12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene12
        '
        Me.chkScene12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene12.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene12.Location = New System.Drawing.Point(487, 121)
        Me.chkScene12.Name = "chkScene12"
        Me.chkScene12.Size = New System.Drawing.Size(90, 20)
        Me.chkScene12.TabIndex = 61
        Me.chkScene12.Text = "Scene 01"
        Me.chkScene12.UseVisualStyleBackColor = True
        '
        'txtScene08
        '
        Me.txtScene08.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene08.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene08.ForeColor = System.Drawing.Color.White
        Me.txtScene08.Location = New System.Drawing.Point(226, 121)
        Me.txtScene08.MaxLength = 5
        Me.txtScene08.Name = "txtScene08"
        Me.txtScene08.Size = New System.Drawing.Size(55, 26)
        Me.txtScene08.TabIndex = 60
        Me.txtScene08.Text = "255"
        Me.txtScene08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene08
        '
        Me.chkScene08.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene08.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene08.Location = New System.Drawing.Point(287, 121)
        Me.chkScene08.Name = "chkScene08"
        Me.chkScene08.Size = New System.Drawing.Size(90, 20)
        Me.chkScene08.TabIndex = 59
        Me.chkScene08.Text = "Scene 01"
        Me.chkScene08.UseVisualStyleBackColor = True
        '
        'txtScene04
        '
        Me.txtScene04.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtScene04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScene04.ForeColor = System.Drawing.Color.White
        Me.txtScene04.Location = New System.Drawing.Point(26, 121)
        Me.txtScene04.MaxLength = 5
        Me.txtScene04.Name = "txtScene04"
        Me.txtScene04.Size = New System.Drawing.Size(55, 26)
        Me.txtScene04.TabIndex = 58
        Me.txtScene04.Text = "255"
        Me.txtScene04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkScene04
        '
        Me.chkScene04.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScene04.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkScene04.Location = New System.Drawing.Point(87, 121)
        Me.chkScene04.Name = "chkScene04"
        Me.chkScene04.Size = New System.Drawing.Size(90, 20)
        Me.chkScene04.TabIndex = 57
        Me.chkScene04.Text = "Scene 01"
        Me.chkScene04.UseVisualStyleBackColor = True
        '
        'btnReload
        '
        Me.btnReload.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnReload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReload.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReload.ForeColor = System.Drawing.Color.Lime
        Me.btnReload.Image = CType(resources.GetObject("btnReload.Image"), System.Drawing.Image)
        Me.btnReload.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReload.Location = New System.Drawing.Point(10, 174)
        Me.btnReload.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(164, 91)
        Me.btnReload.TabIndex = 66
        Me.btnReload.Text = "Ricarica scene" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dal dispositivo"
        Me.btnReload.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReload.UseVisualStyleBackColor = False
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.Red
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdate.Location = New System.Drawing.Point(374, 174)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(170, 91)
        Me.btnUpdate.TabIndex = 65
        Me.btnUpdate.Text = "Mettre à jour scènes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(tutte)"
        Me.btnUpdate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'lblAdd
        '
        Me.lblAdd.BackColor = System.Drawing.Color.Black
        Me.lblAdd.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Yellow
        Me.lblAdd.Location = New System.Drawing.Point(553, 227)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(240, 35)
        Me.lblAdd.TabIndex = 67
        Me.lblAdd.Text = "Address 01"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(550, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(246, 41)
        Me.Label2.TabIndex = 68
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlScenes
        '
        Me.pnlScenes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlScenes.Controls.Add(Me.lblAddScene16)
        Me.pnlScenes.Controls.Add(Me.chkEn16)
        Me.pnlScenes.Controls.Add(Me.chkEn15)
        Me.pnlScenes.Controls.Add(Me.chkEn14)
        Me.pnlScenes.Controls.Add(Me.chkEn13)
        Me.pnlScenes.Controls.Add(Me.chkEn12)
        Me.pnlScenes.Controls.Add(Me.chkEn11)
        Me.pnlScenes.Controls.Add(Me.chkEn10)
        Me.pnlScenes.Controls.Add(Me.chkEn09)
        Me.pnlScenes.Controls.Add(Me.chkEn08)
        Me.pnlScenes.Controls.Add(Me.chkEn07)
        Me.pnlScenes.Controls.Add(Me.chkEn06)
        Me.pnlScenes.Controls.Add(Me.chkEn05)
        Me.pnlScenes.Controls.Add(Me.txtScene16)
        Me.pnlScenes.Controls.Add(Me.txtScene12)
        Me.pnlScenes.Controls.Add(Me.txtScene08)
        Me.pnlScenes.Controls.Add(Me.txtScene15)
        Me.pnlScenes.Controls.Add(Me.txtScene11)
        Me.pnlScenes.Controls.Add(Me.txtScene07)
        Me.pnlScenes.Controls.Add(Me.txtScene14)
        Me.pnlScenes.Controls.Add(Me.txtScene10)
        Me.pnlScenes.Controls.Add(Me.txtScene06)
        Me.pnlScenes.Controls.Add(Me.txtScene13)
        Me.pnlScenes.Controls.Add(Me.txtScene09)
        Me.pnlScenes.Controls.Add(Me.txtScene05)
        Me.pnlScenes.Controls.Add(Me.Label17)
        Me.pnlScenes.Controls.Add(Me.Label18)
        Me.pnlScenes.Controls.Add(Me.Label19)
        Me.pnlScenes.Controls.Add(Me.Label20)
        Me.pnlScenes.Controls.Add(Me.Label13)
        Me.pnlScenes.Controls.Add(Me.Label14)
        Me.pnlScenes.Controls.Add(Me.Label15)
        Me.pnlScenes.Controls.Add(Me.Label16)
        Me.pnlScenes.Controls.Add(Me.Label9)
        Me.pnlScenes.Controls.Add(Me.Label10)
        Me.pnlScenes.Controls.Add(Me.Label11)
        Me.pnlScenes.Controls.Add(Me.Label12)
        Me.pnlScenes.Controls.Add(Me.chkEn01)
        Me.pnlScenes.Controls.Add(Me.txtScene01)
        Me.pnlScenes.Controls.Add(Me.chkEn04)
        Me.pnlScenes.Controls.Add(Me.chkEn03)
        Me.pnlScenes.Controls.Add(Me.chkEn02)
        Me.pnlScenes.Controls.Add(Me.txtScene04)
        Me.pnlScenes.Controls.Add(Me.txtScene03)
        Me.pnlScenes.Controls.Add(Me.txtScene02)
        Me.pnlScenes.Controls.Add(Me.Label8)
        Me.pnlScenes.Controls.Add(Me.Label7)
        Me.pnlScenes.Controls.Add(Me.Label6)
        Me.pnlScenes.Controls.Add(Me.Label5)
        Me.pnlScenes.Controls.Add(Me.Label4)
        Me.pnlScenes.Controls.Add(Me.Label3)
        Me.pnlScenes.Controls.Add(Me.Label1)
        Me.pnlScenes.Controls.Add(Me.lblAddScene15)
        Me.pnlScenes.Controls.Add(Me.lblAddScene14)
        Me.pnlScenes.Controls.Add(Me.lblAddScene13)
        Me.pnlScenes.Controls.Add(Me.lblAddScene12)
        Me.pnlScenes.Controls.Add(Me.lblAddScene11)
        Me.pnlScenes.Controls.Add(Me.lblAddScene10)
        Me.pnlScenes.Controls.Add(Me.lblAddScene09)
        Me.pnlScenes.Controls.Add(Me.lblAddScene08)
        Me.pnlScenes.Controls.Add(Me.lblAddScene07)
        Me.pnlScenes.Controls.Add(Me.lblAddScene06)
        Me.pnlScenes.Controls.Add(Me.lblAddScene05)
        Me.pnlScenes.Controls.Add(Me.lblAddScene04)
        Me.pnlScenes.Controls.Add(Me.lblAddScene03)
        Me.pnlScenes.Controls.Add(Me.lblAddScene02)
        Me.pnlScenes.Controls.Add(Me.lblAddScene01)
        Me.pnlScenes.Controls.Add(Me.chkScene16)
        Me.pnlScenes.Controls.Add(Me.chkScene12)
        Me.pnlScenes.Controls.Add(Me.chkScene08)
        Me.pnlScenes.Controls.Add(Me.chkScene04)
        Me.pnlScenes.Controls.Add(Me.chkScene15)
        Me.pnlScenes.Controls.Add(Me.chkScene11)
        Me.pnlScenes.Controls.Add(Me.chkScene07)
        Me.pnlScenes.Controls.Add(Me.chkScene03)
        Me.pnlScenes.Controls.Add(Me.chkScene14)
        Me.pnlScenes.Controls.Add(Me.chkScene10)
        Me.pnlScenes.Controls.Add(Me.chkScene06)
        Me.pnlScenes.Controls.Add(Me.chkScene02)
        Me.pnlScenes.Controls.Add(Me.chkScene13)
        Me.pnlScenes.Controls.Add(Me.chkScene09)
        Me.pnlScenes.Controls.Add(Me.chkScene05)
        Me.pnlScenes.Controls.Add(Me.chkScene01)
        Me.pnlScenes.Location = New System.Drawing.Point(11, 10)
        Me.pnlScenes.Name = "pnlScenes"
        Me.pnlScenes.Size = New System.Drawing.Size(785, 157)
        Me.pnlScenes.TabIndex = 69
        '
        'chkEn16
        '
        Me.chkEn16.AutoSize = True
        Me.chkEn16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn16.Location = New System.Drawing.Point(609, 133)
        Me.chkEn16.Name = "chkEn16"
        Me.chkEn16.Size = New System.Drawing.Size(15, 14)
        Me.chkEn16.TabIndex = 99
        Me.chkEn16.UseVisualStyleBackColor = True
        '
        'chkEn15
        '
        Me.chkEn15.AutoSize = True
        Me.chkEn15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn15.Location = New System.Drawing.Point(609, 96)
        Me.chkEn15.Name = "chkEn15"
        Me.chkEn15.Size = New System.Drawing.Size(15, 14)
        Me.chkEn15.TabIndex = 98
        Me.chkEn15.UseVisualStyleBackColor = True
        '
        'chkEn14
        '
        Me.chkEn14.AutoSize = True
        Me.chkEn14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn14.Location = New System.Drawing.Point(609, 59)
        Me.chkEn14.Name = "chkEn14"
        Me.chkEn14.Size = New System.Drawing.Size(15, 14)
        Me.chkEn14.TabIndex = 97
        Me.chkEn14.UseVisualStyleBackColor = True
        '
        'chkEn13
        '
        Me.chkEn13.AutoSize = True
        Me.chkEn13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn13.Location = New System.Drawing.Point(609, 21)
        Me.chkEn13.Name = "chkEn13"
        Me.chkEn13.Size = New System.Drawing.Size(15, 14)
        Me.chkEn13.TabIndex = 96
        Me.chkEn13.UseVisualStyleBackColor = True
        '
        'chkEn12
        '
        Me.chkEn12.AutoSize = True
        Me.chkEn12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn12.Location = New System.Drawing.Point(409, 133)
        Me.chkEn12.Name = "chkEn12"
        Me.chkEn12.Size = New System.Drawing.Size(15, 14)
        Me.chkEn12.TabIndex = 95
        Me.chkEn12.UseVisualStyleBackColor = True
        '
        'chkEn11
        '
        Me.chkEn11.AutoSize = True
        Me.chkEn11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn11.Location = New System.Drawing.Point(409, 96)
        Me.chkEn11.Name = "chkEn11"
        Me.chkEn11.Size = New System.Drawing.Size(15, 14)
        Me.chkEn11.TabIndex = 94
        Me.chkEn11.UseVisualStyleBackColor = True
        '
        'chkEn10
        '
        Me.chkEn10.AutoSize = True
        Me.chkEn10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn10.Location = New System.Drawing.Point(409, 59)
        Me.chkEn10.Name = "chkEn10"
        Me.chkEn10.Size = New System.Drawing.Size(15, 14)
        Me.chkEn10.TabIndex = 93
        Me.chkEn10.UseVisualStyleBackColor = True
        '
        'chkEn09
        '
        Me.chkEn09.AutoSize = True
        Me.chkEn09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn09.Location = New System.Drawing.Point(409, 21)
        Me.chkEn09.Name = "chkEn09"
        Me.chkEn09.Size = New System.Drawing.Size(15, 14)
        Me.chkEn09.TabIndex = 92
        Me.chkEn09.UseVisualStyleBackColor = True
        '
        'chkEn08
        '
        Me.chkEn08.AutoSize = True
        Me.chkEn08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn08.Location = New System.Drawing.Point(209, 133)
        Me.chkEn08.Name = "chkEn08"
        Me.chkEn08.Size = New System.Drawing.Size(15, 14)
        Me.chkEn08.TabIndex = 91
        Me.chkEn08.UseVisualStyleBackColor = True
        '
        'chkEn07
        '
        Me.chkEn07.AutoSize = True
        Me.chkEn07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn07.Location = New System.Drawing.Point(209, 96)
        Me.chkEn07.Name = "chkEn07"
        Me.chkEn07.Size = New System.Drawing.Size(15, 14)
        Me.chkEn07.TabIndex = 90
        Me.chkEn07.UseVisualStyleBackColor = True
        '
        'chkEn06
        '
        Me.chkEn06.AutoSize = True
        Me.chkEn06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn06.Location = New System.Drawing.Point(209, 59)
        Me.chkEn06.Name = "chkEn06"
        Me.chkEn06.Size = New System.Drawing.Size(15, 14)
        Me.chkEn06.TabIndex = 89
        Me.chkEn06.UseVisualStyleBackColor = True
        '
        'chkEn05
        '
        Me.chkEn05.AutoSize = True
        Me.chkEn05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn05.Location = New System.Drawing.Point(209, 21)
        Me.chkEn05.Name = "chkEn05"
        Me.chkEn05.Size = New System.Drawing.Size(15, 14)
        Me.chkEn05.TabIndex = 88
        Me.chkEn05.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Lime
        Me.Label17.Location = New System.Drawing.Point(602, 117)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 15)
        Me.Label17.TabIndex = 114
        Me.Label17.Text = "Sel"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Black
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Lime
        Me.Label18.Location = New System.Drawing.Point(602, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 15)
        Me.Label18.TabIndex = 113
        Me.Label18.Text = "Sel"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Lime
        Me.Label19.Location = New System.Drawing.Point(602, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 15)
        Me.Label19.TabIndex = 112
        Me.Label19.Text = "Sel"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Lime
        Me.Label20.Location = New System.Drawing.Point(602, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 15)
        Me.Label20.TabIndex = 111
        Me.Label20.Text = "Sel"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Black
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Lime
        Me.Label13.Location = New System.Drawing.Point(203, 117)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 15)
        Me.Label13.TabIndex = 110
        Me.Label13.Text = "Sel"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Lime
        Me.Label14.Location = New System.Drawing.Point(203, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 15)
        Me.Label14.TabIndex = 109
        Me.Label14.Text = "Sel"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Lime
        Me.Label15.Location = New System.Drawing.Point(203, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 15)
        Me.Label15.TabIndex = 108
        Me.Label15.Text = "Sel"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Lime
        Me.Label16.Location = New System.Drawing.Point(203, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 15)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "Sel"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Lime
        Me.Label9.Location = New System.Drawing.Point(402, 116)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 15)
        Me.Label9.TabIndex = 106
        Me.Label9.Text = "Sel"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Lime
        Me.Label10.Location = New System.Drawing.Point(402, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 15)
        Me.Label10.TabIndex = 105
        Me.Label10.Text = "Sel"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Lime
        Me.Label11.Location = New System.Drawing.Point(402, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 15)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "Sel"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Black
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Lime
        Me.Label12.Location = New System.Drawing.Point(402, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 15)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "Sel"
        '
        'chkEn01
        '
        Me.chkEn01.AutoSize = True
        Me.chkEn01.BackColor = System.Drawing.Color.Maroon
        Me.chkEn01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn01.Location = New System.Drawing.Point(9, 21)
        Me.chkEn01.Name = "chkEn01"
        Me.chkEn01.Size = New System.Drawing.Size(15, 14)
        Me.chkEn01.TabIndex = 84
        Me.chkEn01.UseVisualStyleBackColor = False
        '
        'chkEn04
        '
        Me.chkEn04.AutoSize = True
        Me.chkEn04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn04.Location = New System.Drawing.Point(9, 133)
        Me.chkEn04.Name = "chkEn04"
        Me.chkEn04.Size = New System.Drawing.Size(15, 14)
        Me.chkEn04.TabIndex = 87
        Me.chkEn04.UseVisualStyleBackColor = True
        '
        'chkEn03
        '
        Me.chkEn03.AutoSize = True
        Me.chkEn03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn03.Location = New System.Drawing.Point(9, 96)
        Me.chkEn03.Name = "chkEn03"
        Me.chkEn03.Size = New System.Drawing.Size(15, 14)
        Me.chkEn03.TabIndex = 86
        Me.chkEn03.UseVisualStyleBackColor = True
        '
        'chkEn02
        '
        Me.chkEn02.AutoSize = True
        Me.chkEn02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chkEn02.Location = New System.Drawing.Point(9, 59)
        Me.chkEn02.Name = "chkEn02"
        Me.chkEn02.Size = New System.Drawing.Size(15, 14)
        Me.chkEn02.TabIndex = 85
        Me.chkEn02.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Lime
        Me.Label8.Location = New System.Drawing.Point(2, 117)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 15)
        Me.Label8.TabIndex = 102
        Me.Label8.Text = "Sel"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Lime
        Me.Label7.Location = New System.Drawing.Point(2, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 15)
        Me.Label7.TabIndex = 101
        Me.Label7.Text = "Sel"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Lime
        Me.Label6.Location = New System.Drawing.Point(2, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 15)
        Me.Label6.TabIndex = 100
        Me.Label6.Text = "Sel"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Lime
        Me.Label5.Location = New System.Drawing.Point(2, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 15)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Sel"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(588, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1, 138)
        Me.Label4.TabIndex = 83
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkGray
        Me.Label3.Location = New System.Drawing.Point(387, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1, 138)
        Me.Label3.TabIndex = 82
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(189, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 138)
        Me.Label1.TabIndex = 81
        '
        'lblAddScene15
        '
        Me.lblAddScene15.Enabled = False
        Me.lblAddScene15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene15.Location = New System.Drawing.Point(702, 100)
        Me.lblAddScene15.Name = "lblAddScene15"
        Me.lblAddScene15.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene15.TabIndex = 79
        Me.lblAddScene15.Text = "(0x׶E)"
        '
        'lblAddScene14
        '
        Me.lblAddScene14.Enabled = False
        Me.lblAddScene14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene14.Location = New System.Drawing.Point(702, 64)
        Me.lblAddScene14.Name = "lblAddScene14"
        Me.lblAddScene14.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene14.TabIndex = 78
        Me.lblAddScene14.Text = "(0x׶D)"
        '
        'lblAddScene13
        '
        Me.lblAddScene13.Enabled = False
        Me.lblAddScene13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene13.Location = New System.Drawing.Point(702, 28)
        Me.lblAddScene13.Name = "lblAddScene13"
        Me.lblAddScene13.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene13.TabIndex = 77
        Me.lblAddScene13.Text = "(0x׶C)"
        '
        'lblAddScene12
        '
        Me.lblAddScene12.Enabled = False
        Me.lblAddScene12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene12.Location = New System.Drawing.Point(502, 138)
        Me.lblAddScene12.Name = "lblAddScene12"
        Me.lblAddScene12.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene12.TabIndex = 76
        Me.lblAddScene12.Text = "(0x׶B)"
        '
        'lblAddScene11
        '
        Me.lblAddScene11.Enabled = False
        Me.lblAddScene11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene11.Location = New System.Drawing.Point(502, 100)
        Me.lblAddScene11.Name = "lblAddScene11"
        Me.lblAddScene11.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene11.TabIndex = 75
        Me.lblAddScene11.Text = "(0x׶A)"
        '
        'lblAddScene10
        '
        Me.lblAddScene10.Enabled = False
        Me.lblAddScene10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene10.Location = New System.Drawing.Point(502, 64)
        Me.lblAddScene10.Name = "lblAddScene10"
        Me.lblAddScene10.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene10.TabIndex = 74
        Me.lblAddScene10.Text = "(0x׶9)"
        '
        'lblAddScene09
        '
        Me.lblAddScene09.Enabled = False
        Me.lblAddScene09.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene09.Location = New System.Drawing.Point(502, 28)
        Me.lblAddScene09.Name = "lblAddScene09"
        Me.lblAddScene09.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene09.TabIndex = 73
        Me.lblAddScene09.Text = "(0x׶8)"
        '
        'lblAddScene08
        '
        Me.lblAddScene08.Enabled = False
        Me.lblAddScene08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene08.Location = New System.Drawing.Point(302, 138)
        Me.lblAddScene08.Name = "lblAddScene08"
        Me.lblAddScene08.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene08.TabIndex = 72
        Me.lblAddScene08.Text = "(0x׶7)"
        '
        'lblAddScene07
        '
        Me.lblAddScene07.Enabled = False
        Me.lblAddScene07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene07.Location = New System.Drawing.Point(302, 100)
        Me.lblAddScene07.Name = "lblAddScene07"
        Me.lblAddScene07.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene07.TabIndex = 71
        Me.lblAddScene07.Text = "(0x׶6)"
        '
        'lblAddScene06
        '
        Me.lblAddScene06.Enabled = False
        Me.lblAddScene06.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene06.Location = New System.Drawing.Point(302, 64)
        Me.lblAddScene06.Name = "lblAddScene06"
        Me.lblAddScene06.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene06.TabIndex = 70
        Me.lblAddScene06.Text = "(0x׶5)"
        '
        'lblAddScene05
        '
        Me.lblAddScene05.Enabled = False
        Me.lblAddScene05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene05.Location = New System.Drawing.Point(302, 28)
        Me.lblAddScene05.Name = "lblAddScene05"
        Me.lblAddScene05.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene05.TabIndex = 69
        Me.lblAddScene05.Text = "(0x׶4)"
        '
        'lblAddScene04
        '
        Me.lblAddScene04.Enabled = False
        Me.lblAddScene04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene04.Location = New System.Drawing.Point(102, 138)
        Me.lblAddScene04.Name = "lblAddScene04"
        Me.lblAddScene04.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene04.TabIndex = 68
        Me.lblAddScene04.Text = "(0x׶3)"
        '
        'lblAddScene03
        '
        Me.lblAddScene03.Enabled = False
        Me.lblAddScene03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene03.Location = New System.Drawing.Point(102, 100)
        Me.lblAddScene03.Name = "lblAddScene03"
        Me.lblAddScene03.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene03.TabIndex = 67
        Me.lblAddScene03.Text = "(0x׶2)"
        '
        'lblAddScene02
        '
        Me.lblAddScene02.Enabled = False
        Me.lblAddScene02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene02.Location = New System.Drawing.Point(102, 64)
        Me.lblAddScene02.Name = "lblAddScene02"
        Me.lblAddScene02.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene02.TabIndex = 66
        Me.lblAddScene02.Text = "(0x׶1)"
        '
        'lblAddScene01
        '
        Me.lblAddScene01.Enabled = False
        Me.lblAddScene01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene01.Location = New System.Drawing.Point(102, 28)
        Me.lblAddScene01.Name = "lblAddScene01"
        Me.lblAddScene01.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene01.TabIndex = 65
        Me.lblAddScene01.Text = "(0x׶0)"
        '
        'tmrWait
        '
        '
        'pnlMsg
        '
        Me.pnlMsg.BackColor = System.Drawing.Color.Yellow
        Me.pnlMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMsg.Controls.Add(Me.Panel2)
        Me.pnlMsg.Location = New System.Drawing.Point(167, 7)
        Me.pnlMsg.Name = "pnlMsg"
        Me.pnlMsg.Size = New System.Drawing.Size(482, 186)
        Me.pnlMsg.TabIndex = 70
        Me.pnlMsg.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.btnNoUpdate)
        Me.Panel2.Controls.Add(Me.btnBroadcast)
        Me.Panel2.Controls.Add(Me.btnSingleAdd)
        Me.Panel2.Controls.Add(Me.lblMsg)
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(470, 174)
        Me.Panel2.TabIndex = 0
        '
        'btnNoUpdate
        '
        Me.btnNoUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnNoUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNoUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoUpdate.ForeColor = System.Drawing.Color.Lime
        Me.btnNoUpdate.Image = CType(resources.GetObject("btnNoUpdate.Image"), System.Drawing.Image)
        Me.btnNoUpdate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNoUpdate.Location = New System.Drawing.Point(316, 99)
        Me.btnNoUpdate.Margin = New System.Windows.Forms.Padding(4)
        Me.btnNoUpdate.Name = "btnNoUpdate"
        Me.btnNoUpdate.Size = New System.Drawing.Size(151, 72)
        Me.btnNoUpdate.TabIndex = 69
        Me.btnNoUpdate.Text = "Annulla"
        Me.btnNoUpdate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNoUpdate.UseVisualStyleBackColor = False
        '
        'btnBroadcast
        '
        Me.btnBroadcast.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnBroadcast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBroadcast.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBroadcast.ForeColor = System.Drawing.Color.Red
        Me.btnBroadcast.Image = CType(resources.GetObject("btnBroadcast.Image"), System.Drawing.Image)
        Me.btnBroadcast.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBroadcast.Location = New System.Drawing.Point(4, 99)
        Me.btnBroadcast.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBroadcast.Name = "btnBroadcast"
        Me.btnBroadcast.Size = New System.Drawing.Size(151, 72)
        Me.btnBroadcast.TabIndex = 68
        Me.btnBroadcast.Text = "Broadcast"
        Me.btnBroadcast.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnBroadcast.UseVisualStyleBackColor = False
        '
        'btnSingleAdd
        '
        Me.btnSingleAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnSingleAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSingleAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSingleAdd.ForeColor = System.Drawing.Color.Orange
        Me.btnSingleAdd.Image = CType(resources.GetObject("btnSingleAdd.Image"), System.Drawing.Image)
        Me.btnSingleAdd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSingleAdd.Location = New System.Drawing.Point(160, 99)
        Me.btnSingleAdd.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSingleAdd.Name = "btnSingleAdd"
        Me.btnSingleAdd.Size = New System.Drawing.Size(151, 72)
        Me.btnSingleAdd.TabIndex = 67
        Me.btnSingleAdd.Text = "Singolo"
        Me.btnSingleAdd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSingleAdd.UseVisualStyleBackColor = False
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.Cyan
        Me.lblMsg.Location = New System.Drawing.Point(3, 3)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(464, 96)
        Me.lblMsg.TabIndex = 70
        Me.lblMsg.Text = "Do you want to store scenes into the specified DALI actuator (single address) or i" & _
    "nto all DALI actuators (broadcast)? popew "
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnUpdateSel
        '
        Me.btnUpdateSel.BackColor = System.Drawing.Color.FromArgb(CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer), CType(CType(8, Byte), Integer))
        Me.btnUpdateSel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateSel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUpdateSel.Image = CType(resources.GetObject("btnUpdateSel.Image"), System.Drawing.Image)
        Me.btnUpdateSel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdateSel.Location = New System.Drawing.Point(180, 174)
        Me.btnUpdateSel.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdateSel.Name = "btnUpdateSel"
        Me.btnUpdateSel.Size = New System.Drawing.Size(188, 91)
        Me.btnUpdateSel.TabIndex = 71
        Me.btnUpdateSel.Text = "Mettre à jour scènes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(seulement sélectionné)"
        Me.btnUpdateSel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUpdateSel.UseVisualStyleBackColor = False
        '
        'lblAddScene16
        '
        Me.lblAddScene16.Enabled = False
        Me.lblAddScene16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddScene16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAddScene16.Location = New System.Drawing.Point(702, 140)
        Me.lblAddScene16.Name = "lblAddScene16"
        Me.lblAddScene16.Size = New System.Drawing.Size(60, 15)
        Me.lblAddScene16.TabIndex = 115
        Me.lblAddScene16.Text = "(0x׶F)"
        '
        'frmDALIscenes
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(811, 340)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlMsg)
        Me.Controls.Add(Me.btnReload)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnUpdateSel)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnCloseW)
        Me.Controls.Add(Me.pnlScenes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(813, 342)
        Me.Name = "frmDALIscenes"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pkluti Insquintale Scufurnuax"
        Me.TopMost = True
        Me.pnlScenes.ResumeLayout(False)
        Me.pnlScenes.PerformLayout()
        Me.pnlMsg.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnCloseW As System.Windows.Forms.Button
    Friend WithEvents chkScene01 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene01 As System.Windows.Forms.TextBox
    Friend WithEvents txtScene05 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene05 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene09 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene09 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene13 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene13 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene14 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene14 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene10 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene10 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene06 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene06 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene02 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene02 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene15 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene15 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene11 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene11 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene07 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene07 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene03 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene03 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene16 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene16 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene12 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene12 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene08 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene08 As System.Windows.Forms.CheckBox
    Friend WithEvents txtScene04 As System.Windows.Forms.TextBox
    Friend WithEvents chkScene04 As System.Windows.Forms.CheckBox
    Friend WithEvents btnReload As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents lblAdd As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlScenes As System.Windows.Forms.Panel
    Friend WithEvents tmrWait As System.Windows.Forms.Timer
    Friend WithEvents pnlMsg As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnNoUpdate As System.Windows.Forms.Button
    Friend WithEvents btnBroadcast As System.Windows.Forms.Button
    Friend WithEvents btnSingleAdd As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents lblAddScene01 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene15 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene14 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene13 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene12 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene11 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene10 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene09 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene08 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene07 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene06 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene05 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene04 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene03 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene02 As System.Windows.Forms.Label
    Friend WithEvents chkEn16 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn15 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn14 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn13 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn09 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn08 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn07 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn06 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn05 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn04 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn03 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEn01 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnUpdateSel As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblAddScene16 As System.Windows.Forms.Label

End Class
