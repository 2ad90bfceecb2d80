<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestOut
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestOut))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.img = New System.Windows.Forms.ImageList(Me.components)
        Me.numL = New System.Windows.Forms.NumericUpDown()
        Me.pnlAddS = New System.Windows.Forms.Panel()
        Me.pnlAdd = New System.Windows.Forms.Panel()
        Me.rbEst = New System.Windows.Forms.RadioButton()
        Me.rbInv = New System.Windows.Forms.RadioButton()
        Me.pboxAttuatore = New System.Windows.Forms.PictureBox()
        Me.lblTest = New System.Windows.Forms.Label()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.cmbDevice = New System.Windows.Forms.ComboBox()
        Me.numH = New System.Windows.Forms.NumericUpDown()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.tmrTest = New System.Windows.Forms.Timer(Me.components)
        CType(Me.numL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAdd.SuspendLayout()
        CType(Me.pboxAttuatore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lime
        Me.Label1.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label1.Location = New System.Drawing.Point(4, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(273, 32)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Prueba de salidas"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'img
        '
        Me.img.ImageStream = CType(resources.GetObject("img.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img.TransparentColor = System.Drawing.Color.Transparent
        Me.img.Images.SetKeyName(0, "LuceOFF.png")
        Me.img.Images.SetKeyName(1, "LuceON.png")
        Me.img.Images.SetKeyName(2, "DimmerOFF.png")
        Me.img.Images.SetKeyName(3, "DimmerON.png")
        Me.img.Images.SetKeyName(4, "TapparellaUNKN.png")
        Me.img.Images.SetKeyName(5, "TapparellaOPEN.png")
        Me.img.Images.SetKeyName(6, "TapparellaUNKN.png")
        Me.img.Images.SetKeyName(7, "TapparellaCLOSE.png")
        Me.img.Images.SetKeyName(8, "PortaUNKN.png")
        Me.img.Images.SetKeyName(9, "PortaOPEN.png")
        Me.img.Images.SetKeyName(10, "PortaUNKN.png")
        Me.img.Images.SetKeyName(11, "PortaCLOSE.png")
        Me.img.Images.SetKeyName(12, "FinestraUNKN.png")
        Me.img.Images.SetKeyName(13, "FinestraOPEN.png")
        Me.img.Images.SetKeyName(14, "FinestraUNKN.png")
        Me.img.Images.SetKeyName(15, "FinestraCLOSE.png")
        Me.img.Images.SetKeyName(16, "FrangisoleUNKN.png")
        Me.img.Images.SetKeyName(17, "FrangisoleON.png")
        Me.img.Images.SetKeyName(18, "FrangisoleUNKN.png")
        Me.img.Images.SetKeyName(19, "FrangisoleOFF.png")
        Me.img.Images.SetKeyName(20, "VentilazioneOFF.png")
        Me.img.Images.SetKeyName(21, "VentilazioneON.png")
        Me.img.Images.SetKeyName(22, "TermoregolazioneOFF.png")
        Me.img.Images.SetKeyName(23, "TermoregolazioneON.png")
        Me.img.Images.SetKeyName(24, "FancoilOFF.png")
        Me.img.Images.SetKeyName(25, "FancoilON1.png")
        Me.img.Images.SetKeyName(26, "FancoilON2.png")
        Me.img.Images.SetKeyName(27, "FancoilON3.png")
        '
        'numL
        '
        Me.numL.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.numL.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numL.ForeColor = System.Drawing.Color.Lime
        Me.numL.Hexadecimal = True
        Me.numL.Location = New System.Drawing.Point(221, 6)
        Me.numL.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numL.Name = "numL"
        Me.numL.Size = New System.Drawing.Size(43, 35)
        Me.numL.TabIndex = 1
        Me.numL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'pnlAddS
        '
        Me.pnlAddS.BackColor = System.Drawing.Color.DimGray
        Me.pnlAddS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAddS.Location = New System.Drawing.Point(8, 19)
        Me.pnlAddS.Name = "pnlAddS"
        Me.pnlAddS.Size = New System.Drawing.Size(269, 102)
        Me.pnlAddS.TabIndex = 47
        '
        'pnlAdd
        '
        Me.pnlAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAdd.Controls.Add(Me.rbEst)
        Me.pnlAdd.Controls.Add(Me.rbInv)
        Me.pnlAdd.Controls.Add(Me.pboxAttuatore)
        Me.pnlAdd.Controls.Add(Me.lblTest)
        Me.pnlAdd.Controls.Add(Me.btnTest)
        Me.pnlAdd.Controls.Add(Me.cmbDevice)
        Me.pnlAdd.Controls.Add(Me.numL)
        Me.pnlAdd.Controls.Add(Me.numH)
        Me.pnlAdd.Location = New System.Drawing.Point(4, 17)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(269, 101)
        Me.pnlAdd.TabIndex = 48
        '
        'rbEst
        '
        Me.rbEst.AutoSize = True
        Me.rbEst.ForeColor = System.Drawing.Color.Aqua
        Me.rbEst.Location = New System.Drawing.Point(88, 45)
        Me.rbEst.Name = "rbEst"
        Me.rbEst.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rbEst.Size = New System.Drawing.Size(55, 17)
        Me.rbEst.TabIndex = 54
        Me.rbEst.Text = "Estate"
        Me.rbEst.UseVisualStyleBackColor = True
        Me.rbEst.Visible = False
        '
        'rbInv
        '
        Me.rbInv.AutoSize = True
        Me.rbInv.Checked = True
        Me.rbInv.ForeColor = System.Drawing.Color.Red
        Me.rbInv.Location = New System.Drawing.Point(7, 45)
        Me.rbInv.Name = "rbInv"
        Me.rbInv.Size = New System.Drawing.Size(61, 17)
        Me.rbInv.TabIndex = 53
        Me.rbInv.TabStop = True
        Me.rbInv.Text = "Inverno"
        Me.rbInv.UseVisualStyleBackColor = True
        Me.rbInv.Visible = False
        '
        'pboxAttuatore
        '
        Me.pboxAttuatore.Location = New System.Drawing.Point(161, 47)
        Me.pboxAttuatore.Name = "pboxAttuatore"
        Me.pboxAttuatore.Size = New System.Drawing.Size(48, 48)
        Me.pboxAttuatore.TabIndex = 52
        Me.pboxAttuatore.TabStop = False
        '
        'lblTest
        '
        Me.lblTest.BackColor = System.Drawing.Color.Yellow
        Me.lblTest.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTest.ForeColor = System.Drawing.Color.Black
        Me.lblTest.Location = New System.Drawing.Point(3, 65)
        Me.lblTest.Name = "lblTest"
        Me.lblTest.Size = New System.Drawing.Size(152, 30)
        Me.lblTest.TabIndex = 51
        Me.lblTest.Text = "Test attivo"
        Me.lblTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTest.Visible = False
        '
        'btnTest
        '
        Me.btnTest.BackColor = System.Drawing.Color.Black
        Me.btnTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTest.ForeColor = System.Drawing.Color.Lime
        Me.btnTest.Image = CType(resources.GetObject("btnTest.Image"), System.Drawing.Image)
        Me.btnTest.Location = New System.Drawing.Point(215, 47)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(48, 48)
        Me.btnTest.TabIndex = 2
        Me.btnTest.UseVisualStyleBackColor = False
        '
        'cmbDevice
        '
        Me.cmbDevice.BackColor = System.Drawing.Color.Black
        Me.cmbDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDevice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDevice.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cmbDevice.ForeColor = System.Drawing.Color.Lime
        Me.cmbDevice.FormattingEnabled = True
        Me.cmbDevice.Items.AddRange(New Object() {"Luce ON/OFF", "Dimmer", "Tapparelle", "Porte scorrevoli", "Finestre anta/ribalta", "Frangisole", "Ventilazione", "Attuatore PV", "Attuatore FC"})
        Me.cmbDevice.Location = New System.Drawing.Point(3, 17)
        Me.cmbDevice.Name = "cmbDevice"
        Me.cmbDevice.Size = New System.Drawing.Size(167, 24)
        Me.cmbDevice.TabIndex = 50
        '
        'numH
        '
        Me.numH.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.numH.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numH.ForeColor = System.Drawing.Color.Lime
        Me.numH.Hexadecimal = True
        Me.numH.Location = New System.Drawing.Point(176, 6)
        Me.numH.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numH.Name = "numH"
        Me.numH.Size = New System.Drawing.Size(43, 35)
        Me.numH.TabIndex = 0
        Me.numH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAdd
        '
        Me.lblAdd.BackColor = System.Drawing.Color.Lime
        Me.lblAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.Black
        Me.lblAdd.Location = New System.Drawing.Point(9, 8)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(166, 21)
        Me.lblAdd.TabIndex = 49
        Me.lblAdd.Text = "Actionneur en cours de test"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrTest
        '
        Me.tmrTest.Interval = 1500
        '
        'frmTestOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(280, 159)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnlAddS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(936, 74)
        Me.Name = "frmTestOut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "VALRITO-BRALANOR - Test OUT"
        CType(Me.numL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAdd.ResumeLayout(False)
        Me.pnlAdd.PerformLayout()
        CType(Me.pboxAttuatore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents img As System.Windows.Forms.ImageList
    Friend WithEvents numL As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlAddS As System.Windows.Forms.Panel
    Friend WithEvents pnlAdd As System.Windows.Forms.Panel
    Friend WithEvents numH As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents lblAdd As System.Windows.Forms.Label
    Friend WithEvents cmbDevice As System.Windows.Forms.ComboBox
    Friend WithEvents lblTest As System.Windows.Forms.Label
    Friend WithEvents pboxAttuatore As System.Windows.Forms.PictureBox
    Friend WithEvents tmrTest As System.Windows.Forms.Timer
    Friend WithEvents rbEst As System.Windows.Forms.RadioButton
    Friend WithEvents rbInv As System.Windows.Forms.RadioButton
End Class
