<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmABAN02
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmABAN02))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtOffsetC1 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.lblAdd1 = New System.Windows.Forms.Label
        Me.addL1 = New System.Windows.Forms.NumericUpDown
        Me.txtOffsetG1 = New System.Windows.Forms.TextBox
        Me.addH1 = New System.Windows.Forms.NumericUpDown
        Me.txtStep1 = New System.Windows.Forms.TextBox
        Me.lblUser1 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblrInput1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblfInput1 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblpInput1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lbldInput1 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblpercentIn1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lbltInput1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbliInput1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblvInput1 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblaInput1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblrawIn1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblfunc1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.gaugeCh1 = New AquaControls.AquaGauge
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkCH1 = New System.Windows.Forms.CheckBox
        Me.chkCH2 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtOffsetC2 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblAdd2 = New System.Windows.Forms.Label
        Me.addL2 = New System.Windows.Forms.NumericUpDown
        Me.addH2 = New System.Windows.Forms.NumericUpDown
        Me.txtOffsetG2 = New System.Windows.Forms.TextBox
        Me.txtStep2 = New System.Windows.Forms.TextBox
        Me.lblUser2 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblrInput2 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblfInput2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblpInput2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lbldInput2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblpercentIn2 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lbltInput2 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lbliInput2 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblvInput2 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblaInput2 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.lblrawIn2 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lblfunc2 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.gaugeCh2 = New AquaControls.AquaGauge
        Me.btnCloseW = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.tmrPoll = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLed = New System.Windows.Forms.Timer(Me.components)
        Me.pboxCH1 = New System.Windows.Forms.PictureBox
        Me.pBoxCH2 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.addL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addH1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.addL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pboxCH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pBoxCH2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtOffsetC1)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.lblAdd1)
        Me.Panel1.Controls.Add(Me.addL1)
        Me.Panel1.Controls.Add(Me.txtOffsetG1)
        Me.Panel1.Controls.Add(Me.addH1)
        Me.Panel1.Controls.Add(Me.txtStep1)
        Me.Panel1.Controls.Add(Me.lblUser1)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.lblrInput1)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.lblfInput1)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.lblpInput1)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.lbldInput1)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.lblpercentIn1)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.lbltInput1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lbliInput1)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.lblvInput1)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.lblaInput1)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblrawIn1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblfunc1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.gaugeCh1)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(3, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(566, 460)
        Me.Panel1.TabIndex = 0
        '
        'txtOffsetC1
        '
        Me.txtOffsetC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtOffsetC1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOffsetC1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtOffsetC1.Location = New System.Drawing.Point(172, 426)
        Me.txtOffsetC1.Name = "txtOffsetC1"
        Me.txtOffsetC1.Size = New System.Drawing.Size(81, 26)
        Me.txtOffsetC1.TabIndex = 56
        Me.txtOffsetC1.Text = "0"
        Me.txtOffsetC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(148, 357)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 24)
        Me.Label29.TabIndex = 54
        Me.Label29.Text = "%"
        '
        'lblAdd1
        '
        Me.lblAdd1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAdd1.BackColor = System.Drawing.Color.Black
        Me.lblAdd1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd1.ForeColor = System.Drawing.Color.Lime
        Me.lblAdd1.Location = New System.Drawing.Point(368, 7)
        Me.lblAdd1.Name = "lblAdd1"
        Me.lblAdd1.Size = New System.Drawing.Size(97, 26)
        Me.lblAdd1.TabIndex = 48
        Me.lblAdd1.Text = "Address"
        Me.lblAdd1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'addL1
        '
        Me.addL1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addL1.BackColor = System.Drawing.Color.Black
        Me.addL1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addL1.ForeColor = System.Drawing.Color.Lime
        Me.addL1.Hexadecimal = True
        Me.addL1.Location = New System.Drawing.Point(518, 6)
        Me.addL1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addL1.Name = "addL1"
        Me.addL1.Size = New System.Drawing.Size(41, 29)
        Me.addL1.TabIndex = 47
        Me.addL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.addL1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtOffsetG1
        '
        Me.txtOffsetG1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtOffsetG1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOffsetG1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtOffsetG1.Location = New System.Drawing.Point(89, 426)
        Me.txtOffsetG1.Name = "txtOffsetG1"
        Me.txtOffsetG1.Size = New System.Drawing.Size(81, 26)
        Me.txtOffsetG1.TabIndex = 32
        Me.txtOffsetG1.Text = "0"
        Me.txtOffsetG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'addH1
        '
        Me.addH1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addH1.BackColor = System.Drawing.Color.Black
        Me.addH1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addH1.ForeColor = System.Drawing.Color.Lime
        Me.addH1.Hexadecimal = True
        Me.addH1.Location = New System.Drawing.Point(471, 6)
        Me.addH1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addH1.Name = "addH1"
        Me.addH1.Size = New System.Drawing.Size(41, 29)
        Me.addH1.TabIndex = 46
        Me.addH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStep1
        '
        Me.txtStep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtStep1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStep1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtStep1.Location = New System.Drawing.Point(6, 426)
        Me.txtStep1.Name = "txtStep1"
        Me.txtStep1.Size = New System.Drawing.Size(81, 26)
        Me.txtStep1.TabIndex = 31
        Me.txtStep1.Text = "1"
        Me.txtStep1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUser1
        '
        Me.lblUser1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUser1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblUser1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser1.ForeColor = System.Drawing.Color.Red
        Me.lblUser1.Location = New System.Drawing.Point(255, 427)
        Me.lblUser1.Name = "lblUser1"
        Me.lblUser1.Size = New System.Drawing.Size(302, 24)
        Me.lblUser1.TabIndex = 30
        Me.lblUser1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BackColor = System.Drawing.Color.Lime
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(247, 408)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(310, 17)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = "Converted Value"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrInput1
        '
        Me.lblrInput1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblrInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblrInput1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrInput1.ForeColor = System.Drawing.Color.Lime
        Me.lblrInput1.Location = New System.Drawing.Point(470, 255)
        Me.lblrInput1.Name = "lblrInput1"
        Me.lblrInput1.Size = New System.Drawing.Size(89, 24)
        Me.lblrInput1.TabIndex = 21
        Me.lblrInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(330, 255)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(135, 24)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Resistor (Ohm)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblfInput1
        '
        Me.lblfInput1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblfInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblfInput1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfInput1.ForeColor = System.Drawing.Color.Lime
        Me.lblfInput1.Location = New System.Drawing.Point(470, 371)
        Me.lblfInput1.Name = "lblfInput1"
        Me.lblfInput1.Size = New System.Drawing.Size(89, 24)
        Me.lblfInput1.TabIndex = 19
        Me.lblfInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(330, 371)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(135, 24)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "Frequency (Hz)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblpInput1
        '
        Me.lblpInput1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblpInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblpInput1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpInput1.ForeColor = System.Drawing.Color.Lime
        Me.lblpInput1.Location = New System.Drawing.Point(470, 342)
        Me.lblpInput1.Name = "lblpInput1"
        Me.lblpInput1.Size = New System.Drawing.Size(89, 24)
        Me.lblpInput1.TabIndex = 17
        Me.lblpInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(330, 342)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(135, 24)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Total pulses (Nr)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbldInput1
        '
        Me.lbldInput1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbldInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbldInput1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldInput1.ForeColor = System.Drawing.Color.Lime
        Me.lbldInput1.Location = New System.Drawing.Point(470, 313)
        Me.lbldInput1.Name = "lbldInput1"
        Me.lbldInput1.Size = New System.Drawing.Size(89, 24)
        Me.lbldInput1.TabIndex = 15
        Me.lbldInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(330, 313)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(135, 24)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Estado de la entrada digital"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblpercentIn1
        '
        Me.lblpercentIn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblpercentIn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblpercentIn1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpercentIn1.ForeColor = System.Drawing.Color.Lime
        Me.lblpercentIn1.Location = New System.Drawing.Point(470, 284)
        Me.lblpercentIn1.Name = "lblpercentIn1"
        Me.lblpercentIn1.Size = New System.Drawing.Size(89, 24)
        Me.lblpercentIn1.TabIndex = 13
        Me.lblpercentIn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(330, 284)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(135, 24)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "full scale %"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltInput1
        '
        Me.lbltInput1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbltInput1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltInput1.ForeColor = System.Drawing.Color.Lime
        Me.lbltInput1.Location = New System.Drawing.Point(470, 226)
        Me.lbltInput1.Name = "lbltInput1"
        Me.lbltInput1.Size = New System.Drawing.Size(89, 24)
        Me.lbltInput1.TabIndex = 11
        Me.lbltInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(330, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(135, 24)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Temperatura rilevata (°C)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbliInput1
        '
        Me.lbliInput1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbliInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbliInput1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbliInput1.ForeColor = System.Drawing.Color.Lime
        Me.lbliInput1.Location = New System.Drawing.Point(470, 197)
        Me.lbliInput1.Name = "lbliInput1"
        Me.lbliInput1.Size = New System.Drawing.Size(89, 24)
        Me.lbliInput1.TabIndex = 9
        Me.lbliInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(330, 197)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(135, 24)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Current mode (µA)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblvInput1
        '
        Me.lblvInput1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblvInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblvInput1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvInput1.ForeColor = System.Drawing.Color.Lime
        Me.lblvInput1.Location = New System.Drawing.Point(470, 168)
        Me.lblvInput1.Name = "lblvInput1"
        Me.lblvInput1.Size = New System.Drawing.Size(89, 24)
        Me.lblvInput1.TabIndex = 7
        Me.lblvInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(330, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(135, 24)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Voltage Mode (mV)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblaInput1
        '
        Me.lblaInput1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblaInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblaInput1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaInput1.ForeColor = System.Drawing.Color.Lime
        Me.lblaInput1.Location = New System.Drawing.Point(470, 139)
        Me.lblaInput1.Name = "lblaInput1"
        Me.lblaInput1.Size = New System.Drawing.Size(89, 24)
        Me.lblaInput1.TabIndex = 5
        Me.lblaInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(330, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(135, 24)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "A/D channel input (mV)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblrawIn1
        '
        Me.lblrawIn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblrawIn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblrawIn1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrawIn1.ForeColor = System.Drawing.Color.Lime
        Me.lblrawIn1.Location = New System.Drawing.Point(470, 110)
        Me.lblrawIn1.Name = "lblrawIn1"
        Me.lblrawIn1.Size = New System.Drawing.Size(89, 24)
        Me.lblrawIn1.TabIndex = 3
        Me.lblrawIn1.Text = "39284"
        Me.lblrawIn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(330, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 24)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "AD Converter (HEX)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblfunc1
        '
        Me.lblfunc1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblfunc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblfunc1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfunc1.ForeColor = System.Drawing.Color.Black
        Me.lblfunc1.Location = New System.Drawing.Point(8, 41)
        Me.lblfunc1.Name = "lblfunc1"
        Me.lblfunc1.Size = New System.Drawing.Size(551, 27)
        Me.lblfunc1.TabIndex = 1
        Me.lblfunc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Lime
        Me.Label2.Location = New System.Drawing.Point(4, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(358, 18)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Function"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Lime
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(8, 408)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(245, 17)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "   MUL                  O/S(g)                O/S(c)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.BackColor = System.Drawing.Color.Lime
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(3, 405)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(557, 49)
        Me.Label31.TabIndex = 55
        '
        'gaugeCh1
        '
        Me.gaugeCh1.BackColor = System.Drawing.Color.Transparent
        Me.gaugeCh1.DecimalPlaces = 1
        Me.gaugeCh1.DialAlpha = 255
        Me.gaugeCh1.DialBorderColor = System.Drawing.Color.SlateGray
        Me.gaugeCh1.DialColor = System.Drawing.Color.Black
        Me.gaugeCh1.DialText = "---"
        Me.gaugeCh1.DialTextColor = System.Drawing.Color.Lime
        Me.gaugeCh1.DialTextFont = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugeCh1.DialTextVOffset = 16
        Me.gaugeCh1.DigitalValue = 0.0!
        Me.gaugeCh1.DigitalValueBackAlpha = 1
        Me.gaugeCh1.DigitalValueBackColor = System.Drawing.Color.Transparent
        Me.gaugeCh1.DigitalValueColor = System.Drawing.Color.Lime
        Me.gaugeCh1.DigitalValueDecimalPlaces = 0
        Me.gaugeCh1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugeCh1.Glossiness = 0.0!
        Me.gaugeCh1.Location = New System.Drawing.Point(3, 79)
        Me.gaugeCh1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gaugeCh1.MaxValue = 100.0!
        Me.gaugeCh1.MinValue = 0.0!
        Me.gaugeCh1.Name = "gaugeCh1"
        Me.gaugeCh1.NoOfSubDivisions = 9
        Me.gaugeCh1.PointerColor = System.Drawing.Color.Lime
        Me.gaugeCh1.RimAlpha = 255
        Me.gaugeCh1.RimColor = System.Drawing.Color.Lime
        Me.gaugeCh1.ScaleColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gaugeCh1.ScaleFontSizeDivider = 25
        Me.gaugeCh1.Size = New System.Drawing.Size(316, 316)
        Me.gaugeCh1.TabIndex = 49
        Me.gaugeCh1.Threshold1Color = System.Drawing.Color.Blue
        Me.gaugeCh1.Threshold1Start = 0.0!
        Me.gaugeCh1.Threshold1Stop = 25.0!
        Me.gaugeCh1.Threshold2Color = System.Drawing.Color.Red
        Me.gaugeCh1.Threshold2Start = 75.0!
        Me.gaugeCh1.Threshold2Stop = 100.0!
        Me.gaugeCh1.Value = 28.6!
        Me.gaugeCh1.ValueToDigital = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(15, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Channel 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkCH1
        '
        Me.chkCH1.AutoSize = True
        Me.chkCH1.Location = New System.Drawing.Point(139, 7)
        Me.chkCH1.Name = "chkCH1"
        Me.chkCH1.Size = New System.Drawing.Size(15, 14)
        Me.chkCH1.TabIndex = 4
        Me.chkCH1.UseVisualStyleBackColor = True
        '
        'chkCH2
        '
        Me.chkCH2.AutoSize = True
        Me.chkCH2.Location = New System.Drawing.Point(710, 8)
        Me.chkCH2.Name = "chkCH2"
        Me.chkCH2.Size = New System.Drawing.Size(15, 14)
        Me.chkCH2.TabIndex = 7
        Me.chkCH2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(585, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Channel 2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtOffsetC2)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.lblAdd2)
        Me.Panel2.Controls.Add(Me.addL2)
        Me.Panel2.Controls.Add(Me.addH2)
        Me.Panel2.Controls.Add(Me.txtOffsetG2)
        Me.Panel2.Controls.Add(Me.txtStep2)
        Me.Panel2.Controls.Add(Me.lblUser2)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.lblrInput2)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.lblfInput2)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.lblpInput2)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.lbldInput2)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.lblpercentIn2)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.lbltInput2)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.lbliInput2)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.lblvInput2)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.lblaInput2)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.lblrawIn2)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.lblfunc2)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.gaugeCh2)
        Me.Panel2.Location = New System.Drawing.Point(573, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(566, 460)
        Me.Panel2.TabIndex = 5
        '
        'txtOffsetC2
        '
        Me.txtOffsetC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtOffsetC2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOffsetC2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtOffsetC2.Location = New System.Drawing.Point(172, 426)
        Me.txtOffsetC2.Name = "txtOffsetC2"
        Me.txtOffsetC2.Size = New System.Drawing.Size(81, 26)
        Me.txtOffsetC2.TabIndex = 59
        Me.txtOffsetC2.Text = "0"
        Me.txtOffsetC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Yellow
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(8, 408)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(245, 17)
        Me.Label34.TabIndex = 57
        Me.Label34.Text = "   MUL                  O/S(g)                O/S(c)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(153, 356)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 24)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "%"
        '
        'lblAdd2
        '
        Me.lblAdd2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAdd2.BackColor = System.Drawing.Color.Black
        Me.lblAdd2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd2.ForeColor = System.Drawing.Color.Yellow
        Me.lblAdd2.Location = New System.Drawing.Point(328, 7)
        Me.lblAdd2.Name = "lblAdd2"
        Me.lblAdd2.Size = New System.Drawing.Size(137, 26)
        Me.lblAdd2.TabIndex = 51
        Me.lblAdd2.Text = "Address"
        Me.lblAdd2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'addL2
        '
        Me.addL2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addL2.BackColor = System.Drawing.Color.Black
        Me.addL2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addL2.ForeColor = System.Drawing.Color.Yellow
        Me.addL2.Hexadecimal = True
        Me.addL2.Location = New System.Drawing.Point(518, 6)
        Me.addL2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addL2.Name = "addL2"
        Me.addL2.Size = New System.Drawing.Size(41, 29)
        Me.addL2.TabIndex = 50
        Me.addL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.addL2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'addH2
        '
        Me.addH2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addH2.BackColor = System.Drawing.Color.Black
        Me.addH2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addH2.ForeColor = System.Drawing.Color.Yellow
        Me.addH2.Hexadecimal = True
        Me.addH2.Location = New System.Drawing.Point(471, 6)
        Me.addH2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.addH2.Name = "addH2"
        Me.addH2.Size = New System.Drawing.Size(41, 29)
        Me.addH2.TabIndex = 49
        Me.addH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOffsetG2
        '
        Me.txtOffsetG2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtOffsetG2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOffsetG2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtOffsetG2.Location = New System.Drawing.Point(89, 426)
        Me.txtOffsetG2.Name = "txtOffsetG2"
        Me.txtOffsetG2.Size = New System.Drawing.Size(81, 26)
        Me.txtOffsetG2.TabIndex = 33
        Me.txtOffsetG2.Text = "0"
        Me.txtOffsetG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStep2
        '
        Me.txtStep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtStep2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStep2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtStep2.Location = New System.Drawing.Point(6, 426)
        Me.txtStep2.Name = "txtStep2"
        Me.txtStep2.Size = New System.Drawing.Size(81, 26)
        Me.txtStep2.TabIndex = 28
        Me.txtStep2.Text = "1"
        Me.txtStep2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUser2
        '
        Me.lblUser2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUser2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblUser2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser2.ForeColor = System.Drawing.Color.Red
        Me.lblUser2.Location = New System.Drawing.Point(255, 427)
        Me.lblUser2.Name = "lblUser2"
        Me.lblUser2.Size = New System.Drawing.Size(302, 24)
        Me.lblUser2.TabIndex = 27
        Me.lblUser2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.Color.Yellow
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(241, 408)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(316, 17)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "Converted Value"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblrInput2
        '
        Me.lblrInput2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblrInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblrInput2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrInput2.ForeColor = System.Drawing.Color.Yellow
        Me.lblrInput2.Location = New System.Drawing.Point(470, 256)
        Me.lblrInput2.Name = "lblrInput2"
        Me.lblrInput2.Size = New System.Drawing.Size(89, 24)
        Me.lblrInput2.TabIndex = 23
        Me.lblrInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(328, 256)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(135, 24)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "Resistor (Ohm)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblfInput2
        '
        Me.lblfInput2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblfInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblfInput2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfInput2.ForeColor = System.Drawing.Color.Yellow
        Me.lblfInput2.Location = New System.Drawing.Point(470, 372)
        Me.lblfInput2.Name = "lblfInput2"
        Me.lblfInput2.Size = New System.Drawing.Size(89, 24)
        Me.lblfInput2.TabIndex = 19
        Me.lblfInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(328, 372)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 24)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Frequency (Hz)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblpInput2
        '
        Me.lblpInput2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblpInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblpInput2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpInput2.ForeColor = System.Drawing.Color.Yellow
        Me.lblpInput2.Location = New System.Drawing.Point(470, 343)
        Me.lblpInput2.Name = "lblpInput2"
        Me.lblpInput2.Size = New System.Drawing.Size(89, 24)
        Me.lblpInput2.TabIndex = 17
        Me.lblpInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(328, 343)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 24)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Total pulses (Nr)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbldInput2
        '
        Me.lbldInput2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbldInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbldInput2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldInput2.ForeColor = System.Drawing.Color.Yellow
        Me.lbldInput2.Location = New System.Drawing.Point(470, 314)
        Me.lbldInput2.Name = "lbldInput2"
        Me.lbldInput2.Size = New System.Drawing.Size(89, 24)
        Me.lbldInput2.TabIndex = 15
        Me.lbldInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(328, 314)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(135, 24)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Digital mode"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblpercentIn2
        '
        Me.lblpercentIn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblpercentIn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblpercentIn2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpercentIn2.ForeColor = System.Drawing.Color.Yellow
        Me.lblpercentIn2.Location = New System.Drawing.Point(470, 285)
        Me.lblpercentIn2.Name = "lblpercentIn2"
        Me.lblpercentIn2.Size = New System.Drawing.Size(89, 24)
        Me.lblpercentIn2.TabIndex = 13
        Me.lblpercentIn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(328, 285)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(135, 24)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "full scale %"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbltInput2
        '
        Me.lbltInput2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbltInput2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltInput2.ForeColor = System.Drawing.Color.Yellow
        Me.lbltInput2.Location = New System.Drawing.Point(470, 227)
        Me.lbltInput2.Name = "lbltInput2"
        Me.lbltInput2.Size = New System.Drawing.Size(89, 24)
        Me.lbltInput2.TabIndex = 11
        Me.lbltInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(328, 227)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(135, 24)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Temperat. mode (°C)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbliInput2
        '
        Me.lbliInput2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbliInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbliInput2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbliInput2.ForeColor = System.Drawing.Color.Yellow
        Me.lbliInput2.Location = New System.Drawing.Point(470, 198)
        Me.lbliInput2.Name = "lbliInput2"
        Me.lbliInput2.Size = New System.Drawing.Size(89, 24)
        Me.lbliInput2.TabIndex = 9
        Me.lbliInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(328, 198)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(135, 24)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Current mode (µA)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblvInput2
        '
        Me.lblvInput2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblvInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblvInput2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvInput2.ForeColor = System.Drawing.Color.Yellow
        Me.lblvInput2.Location = New System.Drawing.Point(470, 169)
        Me.lblvInput2.Name = "lblvInput2"
        Me.lblvInput2.Size = New System.Drawing.Size(89, 24)
        Me.lblvInput2.TabIndex = 7
        Me.lblvInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(328, 169)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(135, 24)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Voltage mode (mV)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblaInput2
        '
        Me.lblaInput2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblaInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblaInput2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaInput2.ForeColor = System.Drawing.Color.Yellow
        Me.lblaInput2.Location = New System.Drawing.Point(470, 140)
        Me.lblaInput2.Name = "lblaInput2"
        Me.lblaInput2.Size = New System.Drawing.Size(89, 24)
        Me.lblaInput2.TabIndex = 5
        Me.lblaInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(328, 140)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(135, 24)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Analog IN (mV)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblrawIn2
        '
        Me.lblrawIn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblrawIn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblrawIn2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrawIn2.ForeColor = System.Drawing.Color.Yellow
        Me.lblrawIn2.Location = New System.Drawing.Point(470, 111)
        Me.lblrawIn2.Name = "lblrawIn2"
        Me.lblrawIn2.Size = New System.Drawing.Size(89, 24)
        Me.lblrawIn2.TabIndex = 3
        Me.lblrawIn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(328, 111)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(135, 24)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "AD Converter (HEX)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblfunc2
        '
        Me.lblfunc2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblfunc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblfunc2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfunc2.ForeColor = System.Drawing.Color.Black
        Me.lblfunc2.Location = New System.Drawing.Point(6, 41)
        Me.lblfunc2.Name = "lblfunc2"
        Me.lblfunc2.Size = New System.Drawing.Size(551, 27)
        Me.lblfunc2.TabIndex = 1
        Me.lblfunc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Yellow
        Me.Label32.Location = New System.Drawing.Point(6, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(368, 18)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Function"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label35
        '
        Me.Label35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.BackColor = System.Drawing.Color.Yellow
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(3, 405)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(557, 49)
        Me.Label35.TabIndex = 58
        '
        'gaugeCh2
        '
        Me.gaugeCh2.BackColor = System.Drawing.Color.Transparent
        Me.gaugeCh2.Cursor = System.Windows.Forms.Cursors.Default
        Me.gaugeCh2.DecimalPlaces = 1
        Me.gaugeCh2.DialAlpha = 255
        Me.gaugeCh2.DialBorderColor = System.Drawing.Color.SlateGray
        Me.gaugeCh2.DialColor = System.Drawing.Color.Black
        Me.gaugeCh2.DialText = "---"
        Me.gaugeCh2.DialTextColor = System.Drawing.Color.Yellow
        Me.gaugeCh2.DialTextFont = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugeCh2.DialTextVOffset = 16
        Me.gaugeCh2.DigitalValue = 0.0!
        Me.gaugeCh2.DigitalValueBackAlpha = 1
        Me.gaugeCh2.DigitalValueBackColor = System.Drawing.Color.Transparent
        Me.gaugeCh2.DigitalValueColor = System.Drawing.Color.Yellow
        Me.gaugeCh2.DigitalValueDecimalPlaces = 0
        Me.gaugeCh2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gaugeCh2.Glossiness = 0.0!
        Me.gaugeCh2.Location = New System.Drawing.Point(6, 79)
        Me.gaugeCh2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gaugeCh2.MaxValue = 100.0!
        Me.gaugeCh2.MinValue = 0.0!
        Me.gaugeCh2.Name = "gaugeCh2"
        Me.gaugeCh2.NoOfSubDivisions = 9
        Me.gaugeCh2.PointerColor = System.Drawing.Color.Yellow
        Me.gaugeCh2.RimAlpha = 255
        Me.gaugeCh2.RimColor = System.Drawing.Color.Yellow
        Me.gaugeCh2.ScaleColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gaugeCh2.ScaleFontSizeDivider = 25
        Me.gaugeCh2.Size = New System.Drawing.Size(316, 316)
        Me.gaugeCh2.TabIndex = 52
        Me.gaugeCh2.Threshold1Color = System.Drawing.Color.Blue
        Me.gaugeCh2.Threshold1Start = 0.0!
        Me.gaugeCh2.Threshold1Stop = 25.0!
        Me.gaugeCh2.Threshold2Color = System.Drawing.Color.Red
        Me.gaugeCh2.Threshold2Start = 75.0!
        Me.gaugeCh2.Threshold2Stop = 100.0!
        Me.gaugeCh2.Value = 28.6!
        Me.gaugeCh2.ValueToDigital = True
        '
        'btnCloseW
        '
        Me.btnCloseW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseW.BackColor = System.Drawing.Color.Black
        Me.btnCloseW.BackgroundImage = CType(resources.GetObject("btnCloseW.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCloseW.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseW.FlatAppearance.BorderSize = 0
        Me.btnCloseW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnCloseW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCloseW.Location = New System.Drawing.Point(1092, 470)
        Me.btnCloseW.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseW.Name = "btnCloseW"
        Me.btnCloseW.Size = New System.Drawing.Size(48, 48)
        Me.btnCloseW.TabIndex = 27
        Me.btnCloseW.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Blue
        Me.Label4.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(4, 476)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1082, 35)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "53ABAN02 - Visualiseur de données de débogage"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrPoll
        '
        Me.tmrPoll.Enabled = True
        Me.tmrPoll.Interval = 250
        '
        'tmrLed
        '
        Me.tmrLed.Enabled = True
        Me.tmrLed.Interval = 200
        '
        'pboxCH1
        '
        Me.pboxCH1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pboxCH1.BackgroundImage = CType(resources.GetObject("pboxCH1.BackgroundImage"), System.Drawing.Image)
        Me.pboxCH1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pboxCH1.Location = New System.Drawing.Point(156, 2)
        Me.pboxCH1.Name = "pboxCH1"
        Me.pboxCH1.Size = New System.Drawing.Size(24, 24)
        Me.pboxCH1.TabIndex = 22
        Me.pboxCH1.TabStop = False
        Me.pboxCH1.Visible = False
        '
        'pBoxCH2
        '
        Me.pBoxCH2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pBoxCH2.BackgroundImage = CType(resources.GetObject("pBoxCH2.BackgroundImage"), System.Drawing.Image)
        Me.pBoxCH2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pBoxCH2.Location = New System.Drawing.Point(729, 3)
        Me.pBoxCH2.Name = "pBoxCH2"
        Me.pBoxCH2.Size = New System.Drawing.Size(24, 24)
        Me.pBoxCH2.TabIndex = 29
        Me.pBoxCH2.TabStop = False
        Me.pBoxCH2.Visible = False
        '
        'frmABAN02
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1142, 517)
        Me.ControlBox = False
        Me.Controls.Add(Me.pBoxCH2)
        Me.Controls.Add(Me.pboxCH1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.chkCH2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.chkCH1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnCloseW)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(12, 120)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmABAN02"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "53ABAN02 Debug Information Viewer"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.addL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addH1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.addL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pboxCH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pBoxCH2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblfInput1 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblpInput1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbldInput1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblpercentIn1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbltInput1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbliInput1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblvInput1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblaInput1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblrawIn1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblfunc1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkCH1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCH2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblfInput2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblpInput2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbldInput2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblpercentIn2 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbltInput2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lbliInput2 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblvInput2 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblaInput2 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblrawIn2 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblfunc2 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btnCloseW As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblrInput1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblrInput2 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tmrPoll As System.Windows.Forms.Timer
    Friend WithEvents tmrLed As System.Windows.Forms.Timer
    Friend WithEvents pboxCH1 As System.Windows.Forms.PictureBox
    Friend WithEvents pBoxCH2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtStep2 As System.Windows.Forms.TextBox
    Friend WithEvents lblUser2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtStep1 As System.Windows.Forms.TextBox
    Friend WithEvents lblUser1 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtOffsetG1 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffsetG2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblAdd1 As System.Windows.Forms.Label
    Friend WithEvents addL1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents addH1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAdd2 As System.Windows.Forms.Label
    Friend WithEvents addL2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents addH2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gaugeCh1 As AquaControls.AquaGauge
    Friend WithEvents gaugeCh2 As AquaControls.AquaGauge
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtOffsetC1 As System.Windows.Forms.TextBox
    Friend WithEvents txtOffsetC2 As System.Windows.Forms.TextBox
End Class
