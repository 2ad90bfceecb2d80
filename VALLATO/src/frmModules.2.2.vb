Imports System.Threading
Imports System.ComponentModel


Imports LibScralb
Imports garnobex.comport

Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmModules))
        Me.grpProgrammazione = New System.Windows.Forms.GroupBox()
        Me.lblBtnProgram = New System.Windows.Forms.Label()
        Me.grpEsitoPrg = New System.Windows.Forms.GroupBox()
        Me.lblEsitoUidPrg = New System.Windows.Forms.Label()
        Me.lblEsitoPrg = New System.Windows.Forms.Label()
        Me.pBoxEsito = New System.Windows.Forms.PictureBox()
        Me.btnProgOff = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkGlobalParam = New System.Windows.Forms.CheckBox()
        Me.pBoxWait = New System.Windows.Forms.PictureBox()
        Me.btnCloseFrame = New System.Windows.Forms.Button()
        Me.btnProgram = New System.Windows.Forms.Button()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.tabCtrl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.grpAddress1 = New System.Windows.Forms.GroupBox()
        Me.btnDataAccesConfigEntry = New System.Windows.Forms.Button()
        Me.btnAvebusStatisticsPageEntry = New System.Windows.Forms.Button()
        Me.btnFwUpgradePageEntry = New System.Windows.Forms.Button()
        Me.btnRoutinePageEntry = New System.Windows.Forms.Button()
        Me.btn53Eco11WLoadSettingsPageEntry = New System.Windows.Forms.Button()
        Me.lblWarningCh1 = New System.Windows.Forms.Label()
        Me.chkBroadCh1 = New System.Windows.Forms.CheckBox()
        Me.AddLCh1 = New System.Windows.Forms.NumericUpDown()
        Me.AddHCh1 = New System.Windows.Forms.NumericUpDown()
        Me.btnThermoIotPageOptionsPageEntry = New System.Windows.Forms.Button()
        Me.btn442TCShutterParam = New System.Windows.Forms.Button()
        Me.grpFunzioni1 = New System.Windows.Forms.GroupBox()
        Me.chkNoFunzioni1 = New System.Windows.Forms.CheckBox()
        Me.cmbFunzioneCh1 = New System.Windows.Forms.ComboBox()
        Me.grpParametri1 = New System.Windows.Forms.GroupBox()
        Me.cmbParam1Ch1 = New System.Windows.Forms.ComboBox()
        Me.cmbParam2Ch1 = New System.Windows.Forms.ComboBox()
        Me.cmbParam3Ch1 = New System.Windows.Forms.ComboBox()
        Me.cmbParam6Ch1 = New System.Windows.Forms.ComboBox()
        Me.cmbParam4Ch1 = New System.Windows.Forms.ComboBox()
        Me.cmbParam5Ch1 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.grpAddress2 = New System.Windows.Forms.GroupBox()
        Me.lblWarningCh2 = New System.Windows.Forms.Label()
        Me.chkBroadCh2 = New System.Windows.Forms.CheckBox()
        Me.AddLCh2 = New System.Windows.Forms.NumericUpDown()
        Me.AddHCh2 = New System.Windows.Forms.NumericUpDown()
        Me.grpFunzioni2 = New System.Windows.Forms.GroupBox()
        Me.chkNoFunzioni2 = New System.Windows.Forms.CheckBox()
        Me.cmbFunzioneCh2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbParam2Ch2 = New System.Windows.Forms.ComboBox()
        Me.cmbParam1Ch2 = New System.Windows.Forms.ComboBox()
        Me.cmbParam3Ch2 = New System.Windows.Forms.ComboBox()
        Me.cmbParam6Ch2 = New System.Windows.Forms.ComboBox()
        Me.cmbParam4Ch2 = New System.Windows.Forms.ComboBox()
        Me.cmbParam5Ch2 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.grpAddress3 = New System.Windows.Forms.GroupBox()
        Me.lblWarningCh3 = New System.Windows.Forms.Label()
        Me.chkBroadCh3 = New System.Windows.Forms.CheckBox()
        Me.AddLCh3 = New System.Windows.Forms.NumericUpDown()
        Me.AddHCh3 = New System.Windows.Forms.NumericUpDown()
        Me.grpFunzioni3 = New System.Windows.Forms.GroupBox()
        Me.chkNoFunzioni3 = New System.Windows.Forms.CheckBox()
        Me.cmbFunzioneCh3 = New System.Windows.Forms.ComboBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.cmbParam2Ch3 = New System.Windows.Forms.ComboBox()
        Me.cmbParam1Ch3 = New System.Windows.Forms.ComboBox()
        Me.cmbParam3Ch3 = New System.Windows.Forms.ComboBox()
        Me.cmbParam6Ch3 = New System.Windows.Forms.ComboBox()
        Me.cmbParam4Ch3 = New System.Windows.Forms.ComboBox()
        Me.cmbParam5Ch3 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.grpAddress4 = New System.Windows.Forms.GroupBox()
        Me.lblWarningCh4 = New System.Windows.Forms.Label()
        Me.chkBroadCh4 = New System.Windows.Forms.CheckBox()
        Me.AddLCh4 = New System.Windows.Forms.NumericUpDown()
        Me.AddHCh4 = New System.Windows.Forms.NumericUpDown()
        Me.grpFunzioni4 = New System.Windows.Forms.GroupBox()
        Me.chkNoFunzioni4 = New System.Windows.Forms.CheckBox()
        Me.cmbFunzioneCh4 = New System.Windows.Forms.ComboBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.cmbParam2Ch4 = New System.Windows.Forms.ComboBox()
        Me.cmbParam1Ch4 = New System.Windows.Forms.ComboBox()
        Me.cmbParam3Ch4 = New System.Windows.Forms.ComboBox()
        Me.cmbParam6Ch4 = New System.Windows.Forms.ComboBox()
        Me.cmbParam4Ch4 = New System.Windows.Forms.ComboBox()
        Me.cmbParam5Ch4 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.grpAddress5 = New System.Windows.Forms.GroupBox()
        Me.lblWarningCh5 = New System.Windows.Forms.Label()
        Me.chkBroadCh5 = New System.Windows.Forms.CheckBox()
        Me.AddLCh5 = New System.Windows.Forms.NumericUpDown()
        Me.AddHCh5 = New System.Windows.Forms.NumericUpDown()
        Me.grpFunzioni5 = New System.Windows.Forms.GroupBox()
        Me.chkNoFunzioni5 = New System.Windows.Forms.CheckBox()
        Me.cmbFunzioneCh5 = New System.Windows.Forms.ComboBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.cmbParam2Ch5 = New System.Windows.Forms.ComboBox()
        Me.cmbParam1Ch5 = New System.Windows.Forms.ComboBox()
        Me.cmbParam3Ch5 = New System.Windows.Forms.ComboBox()
        Me.cmbParam6Ch5 = New System.Windows.Forms.ComboBox()
        Me.cmbParam4Ch5 = New System.Windows.Forms.ComboBox()
        Me.cmbParam5Ch5 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.grpAddress6 = New System.Windows.Forms.GroupBox()
        Me.lblWarningCh6 = New System.Windows.Forms.Label()
        Me.chkBroadCh6 = New System.Windows.Forms.CheckBox()
        Me.AddLCh6 = New System.Windows.Forms.NumericUpDown()
        Me.AddHCh6 = New System.Windows.Forms.NumericUpDown()
        Me.grpFunzioni6 = New System.Windows.Forms.GroupBox()
        Me.chkNoFunzioni6 = New System.Windows.Forms.CheckBox()
        Me.cmbFunzioneCh6 = New System.Windows.Forms.ComboBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.cmbParam2Ch6 = New System.Windows.Forms.ComboBox()
        Me.cmbParam1Ch6 = New System.Windows.Forms.ComboBox()
        Me.cmbParam3Ch6 = New System.Windows.Forms.ComboBox()
        Me.cmbParam6Ch6 = New System.Windows.Forms.ComboBox()
        Me.cmbParam4Ch6 = New System.Windows.Forms.ComboBox()
        Me.cmbParam5Ch6 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.lblWarningCh7 = New System.Windows.Forms.Label()
        Me.chkBroadCh7 = New System.Windows.Forms.CheckBox()
        Me.AddLCh7 = New System.Windows.Forms.NumericUpDown()
        Me.AddHCh7 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.chkNoFunzioni7 = New System.Windows.Forms.CheckBox()
        Me.cmbFunzioneCh7 = New System.Windows.Forms.ComboBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.cmbParam2Ch7 = New System.Windows.Forms.ComboBox()
        Me.cmbParam1Ch7 = New System.Windows.Forms.ComboBox()
        Me.cmbParam3Ch7 = New System.Windows.Forms.ComboBox()
        Me.cmbParam6Ch7 = New System.Windows.Forms.ComboBox()
        Me.cmbParam4Ch7 = New System.Windows.Forms.ComboBox()
        Me.cmbParam5Ch7 = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.lblWarningCh8 = New System.Windows.Forms.Label()
        Me.chkBroadCh8 = New System.Windows.Forms.CheckBox()
        Me.AddLCh8 = New System.Windows.Forms.NumericUpDown()
        Me.AddHCh8 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.chkNoFunzioni8 = New System.Windows.Forms.CheckBox()
        Me.cmbFunzioneCh8 = New System.Windows.Forms.ComboBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.cmbParam2Ch8 = New System.Windows.Forms.ComboBox()
        Me.cmbParam1Ch8 = New System.Windows.Forms.ComboBox()
        Me.cmbParam3Ch8 = New System.Windows.Forms.ComboBox()
        Me.cmbParam6Ch8 = New System.Windows.Forms.ComboBox()
        Me.cmbParam4Ch8 = New System.Windows.Forms.ComboBox()
        Me.cmbParam5Ch8 = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.grpDescr = New System.Windows.Forms.GroupBox()
        Me.btnNoDescr = New System.Windows.Forms.Button()
        Me.grpCH8 = New System.Windows.Forms.GroupBox()
        Me.tBoxCh8 = New System.Windows.Forms.TextBox()
        Me.grpCH4 = New System.Windows.Forms.GroupBox()
        Me.tBoxCh4 = New System.Windows.Forms.TextBox()
        Me.grpCH7 = New System.Windows.Forms.GroupBox()
        Me.tBoxCh7 = New System.Windows.Forms.TextBox()
        Me.grpCH3 = New System.Windows.Forms.GroupBox()
        Me.tBoxCh3 = New System.Windows.Forms.TextBox()
        Me.grpCH6 = New System.Windows.Forms.GroupBox()
        Me.tBoxCh6 = New System.Windows.Forms.TextBox()
        Me.grpCH2 = New System.Windows.Forms.GroupBox()
        Me.tBoxCh2 = New System.Windows.Forms.TextBox()
        Me.grpCH5 = New System.Windows.Forms.GroupBox()
        Me.tBoxCh5 = New System.Windows.Forms.TextBox()
        Me.grpCH1 = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.tBoxCh1 = New System.Windows.Forms.TextBox()
        Me.btnAddDescr = New System.Windows.Forms.Button()
        Me.grpProgNext = New System.Windows.Forms.GroupBox()
        Me.lblPrgSuccesful2 = New System.Windows.Forms.Label()
        Me.lblQuestionPrgNext = New System.Windows.Forms.Label()
        Me.lblPrgSuccesful = New System.Windows.Forms.Label()
        Me.btnAbortPrgSubDevice = New System.Windows.Forms.Button()
        Me.btnPrgSubDevice = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.moduliToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.dgwPanels = New System.Windows.Forms.DataGridView()
        Me.TipoDescL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoDescL2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoDescL3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoDescL4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoDescL5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LimiteIndirizzo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PannelloL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PannelloL2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PannelloL3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PannelloL5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PannelloL4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceAVE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Immagine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoPannHex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodAVEBusHex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrFunzioni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrParametri = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrCanali = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodAVEBusDec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParVersion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QPannelliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AveBus = New VALLATO.AveBusDataSet()
        Me.tmrCheck = New System.Windows.Forms.Timer(Me.components)
        Me.TipoDispositiviBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QPannelliTableAdapter = New VALLATO.AveBusDataSetTableAdapters.qPannelliTableAdapter()
        Me.TipoDispositiviTableAdapter = New VALLATO.AveBusDataSetTableAdapters.TipoDispositiviTableAdapter()
        Me.tmrWarning = New System.Windows.Forms.Timer(Me.components)
        Me.grpProgrammazione.SuspendLayout()
        Me.grpEsitoPrg.SuspendLayout()
        CType(Me.pBoxEsito, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.pBoxWait, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCtrl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grpAddress1.SuspendLayout()
        CType(Me.AddLCh1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddHCh1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFunzioni1.SuspendLayout()
        Me.grpParametri1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.grpAddress2.SuspendLayout()
        CType(Me.AddLCh2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddHCh2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFunzioni2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.grpAddress3.SuspendLayout()
        CType(Me.AddLCh3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddHCh3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFunzioni3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.grpAddress4.SuspendLayout()
        CType(Me.AddLCh4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddHCh4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFunzioni4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.grpAddress5.SuspendLayout()
        CType(Me.AddLCh5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddHCh5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFunzioni5.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.grpAddress6.SuspendLayout()
        CType(Me.AddLCh6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddHCh6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFunzioni6.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.AddLCh7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddHCh7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.AddLCh8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddHCh8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.grpDescr.SuspendLayout()
        Me.grpCH8.SuspendLayout()
        Me.grpCH4.SuspendLayout()
        Me.grpCH7.SuspendLayout()
        Me.grpCH3.SuspendLayout()
        Me.grpCH6.SuspendLayout()
        Me.grpCH2.SuspendLayout()
        Me.grpCH5.SuspendLayout()
        Me.grpCH1.SuspendLayout()
        Me.grpProgNext.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgwPanels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QPannelliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AveBus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoDispositiviBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpProgrammazione
        '
        Me.grpProgrammazione.BackColor = System.Drawing.Color.Black
        Me.grpProgrammazione.Controls.Add(Me.lblBtnProgram)
        Me.grpProgrammazione.Controls.Add(Me.grpEsitoPrg)
        Me.grpProgrammazione.Controls.Add(Me.btnProgOff)
        Me.grpProgrammazione.Controls.Add(Me.Panel1)
        Me.grpProgrammazione.Controls.Add(Me.pBoxWait)
        Me.grpProgrammazione.Controls.Add(Me.btnCloseFrame)
        Me.grpProgrammazione.Controls.Add(Me.btnProgram)
        Me.grpProgrammazione.Controls.Add(Me.btnRead)
        Me.grpProgrammazione.Controls.Add(Me.tabCtrl1)
        Me.grpProgrammazione.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpProgrammazione.ForeColor = System.Drawing.Color.Red
        Me.grpProgrammazione.Location = New System.Drawing.Point(1, 2)
        Me.grpProgrammazione.Margin = New System.Windows.Forms.Padding(4)
        Me.grpProgrammazione.Name = "grpProgrammazione"
        Me.grpProgrammazione.Padding = New System.Windows.Forms.Padding(4)
        Me.grpProgrammazione.Size = New System.Drawing.Size(929, 338)
        Me.grpProgrammazione.TabIndex = 1
        Me.grpProgrammazione.TabStop = False
        Me.grpProgrammazione.Text = "Pannello di programmazione dispositivi"
        Me.grpProgrammazione.Visible = False
        '
        'lblBtnProgram
        '
        Me.lblBtnProgram.AutoSize = True
        Me.lblBtnProgram.ForeColor = System.Drawing.Color.Aqua
        Me.lblBtnProgram.Location = New System.Drawing.Point(810, 247)
        Me.lblBtnProgram.Name = "lblBtnProgram"
        Me.lblBtnProgram.Size = New System.Drawing.Size(75, 15)
        Me.lblBtnProgram.TabIndex = 16
        Me.lblBtnProgram.Text = "Programma"
        '
        'grpEsitoPrg
        '
        Me.grpEsitoPrg.Controls.Add(Me.lblEsitoUidPrg)
        Me.grpEsitoPrg.Controls.Add(Me.lblEsitoPrg)
        Me.grpEsitoPrg.Controls.Add(Me.pBoxEsito)
        Me.grpEsitoPrg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpEsitoPrg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpEsitoPrg.ForeColor = System.Drawing.Color.Yellow
        Me.grpEsitoPrg.Location = New System.Drawing.Point(769, 9)
        Me.grpEsitoPrg.Margin = New System.Windows.Forms.Padding(4)
        Me.grpEsitoPrg.Name = "grpEsitoPrg"
        Me.grpEsitoPrg.Padding = New System.Windows.Forms.Padding(4)
        Me.grpEsitoPrg.Size = New System.Drawing.Size(156, 58)
        Me.grpEsitoPrg.TabIndex = 8
        Me.grpEsitoPrg.TabStop = False
        Me.grpEsitoPrg.Text = "Ultima Programm."
        Me.grpEsitoPrg.Visible = False
        '
        'lblEsitoUidPrg
        '
        Me.lblEsitoUidPrg.BackColor = System.Drawing.Color.Transparent
        Me.lblEsitoUidPrg.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblEsitoUidPrg.ForeColor = System.Drawing.Color.Red
        Me.lblEsitoUidPrg.Location = New System.Drawing.Point(44, 37)
        Me.lblEsitoUidPrg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEsitoUidPrg.Name = "lblEsitoUidPrg"
        Me.lblEsitoUidPrg.Size = New System.Drawing.Size(109, 18)
        Me.lblEsitoUidPrg.TabIndex = 2
        Me.lblEsitoUidPrg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEsitoUidPrg.Visible = False
        '
        'lblEsitoPrg
        '
        Me.lblEsitoPrg.BackColor = System.Drawing.Color.Transparent
        Me.lblEsitoPrg.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblEsitoPrg.ForeColor = System.Drawing.Color.Red
        Me.lblEsitoPrg.Location = New System.Drawing.Point(44, 17)
        Me.lblEsitoPrg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEsitoPrg.Name = "lblEsitoPrg"
        Me.lblEsitoPrg.Size = New System.Drawing.Size(109, 18)
        Me.lblEsitoPrg.TabIndex = 1
        Me.lblEsitoPrg.Text = "Label55"
        Me.lblEsitoPrg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pBoxEsito
        '
        Me.pBoxEsito.BackgroundImage = My.Resources.isAlert
        Me.pBoxEsito.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pBoxEsito.Location = New System.Drawing.Point(3, 13)
        Me.pBoxEsito.Margin = New System.Windows.Forms.Padding(4)
        Me.pBoxEsito.Name = "pBoxEsito"
        Me.pBoxEsito.Size = New System.Drawing.Size(42, 42)
        Me.pBoxEsito.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pBoxEsito.TabIndex = 0
        Me.pBoxEsito.TabStop = False
        '
        'btnProgOff
        '
        Me.btnProgOff.BackColor = System.Drawing.Color.Black
        Me.btnProgOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProgOff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProgOff.ForeColor = System.Drawing.Color.Aqua
        Me.btnProgOff.Image = CType(resources.GetObject("btnProgOff.Image"), System.Drawing.Image)
        Me.btnProgOff.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnProgOff.Location = New System.Drawing.Point(769, 136)
        Me.btnProgOff.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProgOff.Name = "btnProgOff"
        Me.btnProgOff.Size = New System.Drawing.Size(156, 64)
        Me.btnProgOff.TabIndex = 15
        Me.btnProgOff.Text = "Programme hors ligne"
        Me.btnProgOff.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnProgOff.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.chkGlobalParam)
        Me.Panel1.Location = New System.Drawing.Point(8, 308)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(756, 24)
        Me.Panel1.TabIndex = 14
        '
        'chkGlobalParam
        '
        Me.chkGlobalParam.AutoSize = True
        Me.chkGlobalParam.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGlobalParam.ForeColor = System.Drawing.Color.Lime
        Me.chkGlobalParam.Location = New System.Drawing.Point(22, 2)
        Me.chkGlobalParam.Margin = New System.Windows.Forms.Padding(4)
        Me.chkGlobalParam.Name = "chkGlobalParam"
        Me.chkGlobalParam.Size = New System.Drawing.Size(232, 20)
        Me.chkGlobalParam.TabIndex = 13
        Me.chkGlobalParam.Text = "Utilizza Indirizzamento Famiglie"
        Me.chkGlobalParam.UseVisualStyleBackColor = True
        Me.chkGlobalParam.Visible = False
        '
        'pBoxWait
        '
        Me.pBoxWait.BackColor = System.Drawing.Color.Transparent
        Me.pBoxWait.BackgroundImage = CType(resources.GetObject("pBoxWait.BackgroundImage"), System.Drawing.Image)
        Me.pBoxWait.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pBoxWait.Location = New System.Drawing.Point(696, 7)
        Me.pBoxWait.Margin = New System.Windows.Forms.Padding(4)
        Me.pBoxWait.Name = "pBoxWait"
        Me.pBoxWait.Size = New System.Drawing.Size(32, 32)
        Me.pBoxWait.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pBoxWait.TabIndex = 10
        Me.pBoxWait.TabStop = False
        Me.pBoxWait.Visible = False
        '
        'btnCloseFrame
        '
        Me.btnCloseFrame.BackColor = System.Drawing.Color.Black
        Me.btnCloseFrame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseFrame.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseFrame.ForeColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.btnCloseFrame.Image = CType(resources.GetObject("btnCloseFrame.Image"), System.Drawing.Image)
        Me.btnCloseFrame.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCloseFrame.Location = New System.Drawing.Point(769, 270)
        Me.btnCloseFrame.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCloseFrame.Name = "btnCloseFrame"
        Me.btnCloseFrame.Size = New System.Drawing.Size(156, 64)
        Me.btnCloseFrame.TabIndex = 5
        Me.btnCloseFrame.Text = "Annulla (Esci)"
        Me.btnCloseFrame.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCloseFrame.UseVisualStyleBackColor = False
        '
        'btnProgram
        '
        Me.btnProgram.BackColor = System.Drawing.Color.Black
        Me.btnProgram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProgram.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProgram.ForeColor = System.Drawing.Color.LimeGreen
        Me.btnProgram.Image = My.Resources.Program
        Me.btnProgram.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnProgram.Location = New System.Drawing.Point(769, 203)
        Me.btnProgram.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProgram.Name = "btnProgram"
        Me.btnProgram.Size = New System.Drawing.Size(156, 64)
        Me.btnProgram.TabIndex = 4
        Me.btnProgram.Text = "Programma"
        Me.btnProgram.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnProgram.UseVisualStyleBackColor = False
        '
        'btnRead
        '
        Me.btnRead.BackColor = System.Drawing.Color.Black
        Me.btnRead.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRead.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRead.ForeColor = System.Drawing.Color.Yellow
        Me.btnRead.Image = CType(resources.GetObject("btnRead.Image"), System.Drawing.Image)
        Me.btnRead.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRead.Location = New System.Drawing.Point(769, 69)
        Me.btnRead.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(156, 64)
        Me.btnRead.TabIndex = 3
        Me.btnRead.Text = "Cerca Modulo"
        Me.btnRead.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRead.UseVisualStyleBackColor = False
        '
        'tabCtrl1
        '
        Me.tabCtrl1.Controls.Add(Me.TabPage1)
        Me.tabCtrl1.Controls.Add(Me.TabPage2)
        Me.tabCtrl1.Controls.Add(Me.TabPage3)
        Me.tabCtrl1.Controls.Add(Me.TabPage4)
        Me.tabCtrl1.Controls.Add(Me.TabPage5)
        Me.tabCtrl1.Controls.Add(Me.TabPage6)
        Me.tabCtrl1.Controls.Add(Me.TabPage7)
        Me.tabCtrl1.Controls.Add(Me.TabPage8)
        Me.tabCtrl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabCtrl1.HotTrack = True
        Me.tabCtrl1.Location = New System.Drawing.Point(8, 18)
        Me.tabCtrl1.Margin = New System.Windows.Forms.Padding(4)
        Me.tabCtrl1.Name = "tabCtrl1"
        Me.tabCtrl1.SelectedIndex = 0
        Me.tabCtrl1.Size = New System.Drawing.Size(756, 287)
        Me.tabCtrl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.grpAddress1)
        Me.TabPage1.Controls.Add(Me.grpFunzioni1)
        Me.TabPage1.Controls.Add(Me.grpParametri1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(748, 259)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Canale 1"
        '
        'grpAddress1
        '
        Me.grpAddress1.BackColor = System.Drawing.Color.Transparent
        Me.grpAddress1.Controls.Add(Me.btnDataAccesConfigEntry)
        Me.grpAddress1.Controls.Add(Me.btnAvebusStatisticsPageEntry)
        Me.grpAddress1.Controls.Add(Me.btnFwUpgradePageEntry)
        Me.grpAddress1.Controls.Add(Me.btnRoutinePageEntry)
        Me.grpAddress1.Controls.Add(Me.btn53Eco11WLoadSettingsPageEntry)
        Me.grpAddress1.Controls.Add(Me.lblWarningCh1)
        Me.grpAddress1.Controls.Add(Me.chkBroadCh1)
        Me.grpAddress1.Controls.Add(Me.AddLCh1)
        Me.grpAddress1.Controls.Add(Me.AddHCh1)
        Me.grpAddress1.Controls.Add(Me.btnThermoIotPageOptionsPageEntry)
        Me.grpAddress1.Controls.Add(Me.btn442TCShutterParam)
        Me.grpAddress1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAddress1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.grpAddress1.Location = New System.Drawing.Point(5, 6)
        Me.grpAddress1.Margin = New System.Windows.Forms.Padding(4)
        Me.grpAddress1.Name = "grpAddress1"
        Me.grpAddress1.Padding = New System.Windows.Forms.Padding(4)
        Me.grpAddress1.Size = New System.Drawing.Size(344, 154)
        Me.grpAddress1.TabIndex = 12
        Me.grpAddress1.TabStop = False
        Me.grpAddress1.Text = "Indirizzo Canale"
        '
        'btnDataAccesConfigEntry
        '
        Me.btnDataAccesConfigEntry.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnDataAccesConfigEntry.BackColor = System.Drawing.Color.Black
        Me.btnDataAccesConfigEntry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDataAccesConfigEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDataAccesConfigEntry.ForeColor = System.Drawing.Color.Black
        Me.btnDataAccesConfigEntry.Image = CType(resources.GetObject("btnDataAccesConfigEntry.Image"), System.Drawing.Image)
        Me.btnDataAccesConfigEntry.Location = New System.Drawing.Point(293, 12)
        Me.btnDataAccesConfigEntry.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDataAccesConfigEntry.Name = "btnDataAccesConfigEntry"
        Me.btnDataAccesConfigEntry.Size = New System.Drawing.Size(39, 50)
        Me.btnDataAccesConfigEntry.TabIndex = 20
        Me.btnDataAccesConfigEntry.UseVisualStyleBackColor = False
        Me.btnDataAccesConfigEntry.Visible = False
        '
        'btnAvebusStatisticsPageEntry
        '
        Me.btnAvebusStatisticsPageEntry.BackColor = System.Drawing.Color.Black
        Me.btnAvebusStatisticsPageEntry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAvebusStatisticsPageEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAvebusStatisticsPageEntry.ForeColor = System.Drawing.Color.Black
        Me.btnAvebusStatisticsPageEntry.Image = CType(resources.GetObject("btnAvebusStatisticsPageEntry.Image"), System.Drawing.Image)
        Me.btnAvebusStatisticsPageEntry.Location = New System.Drawing.Point(12, 67)
        Me.btnAvebusStatisticsPageEntry.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAvebusStatisticsPageEntry.Name = "btnAvebusStatisticsPageEntry"
        Me.btnAvebusStatisticsPageEntry.Size = New System.Drawing.Size(39, 50)
        Me.btnAvebusStatisticsPageEntry.TabIndex = 24
        Me.btnAvebusStatisticsPageEntry.UseVisualStyleBackColor = False
        Me.btnAvebusStatisticsPageEntry.Visible = False
        '
        'btnFwUpgradePageEntry
        '
        Me.btnFwUpgradePageEntry.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnFwUpgradePageEntry.BackColor = System.Drawing.Color.Black
        Me.btnFwUpgradePageEntry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFwUpgradePageEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFwUpgradePageEntry.ForeColor = System.Drawing.Color.Black
        Me.btnFwUpgradePageEntry.Image = My.Resources.upgrade1
        Me.btnFwUpgradePageEntry.Location = New System.Drawing.Point(14, 21)
        Me.btnFwUpgradePageEntry.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFwUpgradePageEntry.Name = "btnFwUpgradePageEntry"
        Me.btnFwUpgradePageEntry.Size = New System.Drawing.Size(39, 38)
        Me.btnFwUpgradePageEntry.TabIndex = 22
        Me.btnFwUpgradePageEntry.UseVisualStyleBackColor = False
        Me.btnFwUpgradePageEntry.Visible = False
        '
        'btnRoutinePageEntry
        '
        Me.btnRoutinePageEntry.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnRoutinePageEntry.BackColor = System.Drawing.Color.Black
        Me.btnRoutinePageEntry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRoutinePageEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRoutinePageEntry.ForeColor = System.Drawing.Color.Black
        Me.btnRoutinePageEntry.Image = CType(resources.GetObject("btnRoutinePageEntry.Image"), System.Drawing.Image)
        Me.btnRoutinePageEntry.Location = New System.Drawing.Point(292, 15)
        Me.btnRoutinePageEntry.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRoutinePageEntry.Name = "btnRoutinePageEntry"
        Me.btnRoutinePageEntry.Size = New System.Drawing.Size(39, 50)
        Me.btnRoutinePageEntry.TabIndex = 19
        Me.btnRoutinePageEntry.UseVisualStyleBackColor = False
        '
        'btn53Eco11WLoadSettingsPageEntry
        '
        Me.btn53Eco11WLoadSettingsPageEntry.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn53Eco11WLoadSettingsPageEntry.BackColor = System.Drawing.Color.Black
        Me.btn53Eco11WLoadSettingsPageEntry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn53Eco11WLoadSettingsPageEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn53Eco11WLoadSettingsPageEntry.ForeColor = System.Drawing.Color.Black
        Me.btn53Eco11WLoadSettingsPageEntry.Image = CType(resources.GetObject("btn53Eco11WLoadSettingsPageEntry.Image"), System.Drawing.Image)
        Me.btn53Eco11WLoadSettingsPageEntry.Location = New System.Drawing.Point(296, 60)
        Me.btn53Eco11WLoadSettingsPageEntry.Margin = New System.Windows.Forms.Padding(4)
        Me.btn53Eco11WLoadSettingsPageEntry.Name = "btn53Eco11WLoadSettingsPageEntry"
        Me.btn53Eco11WLoadSettingsPageEntry.Size = New System.Drawing.Size(39, 50)
        Me.btn53Eco11WLoadSettingsPageEntry.TabIndex = 20
        Me.btn53Eco11WLoadSettingsPageEntry.UseVisualStyleBackColor = False
        Me.btn53Eco11WLoadSettingsPageEntry.Visible = False
        '
        'lblWarningCh1
        '
        Me.lblWarningCh1.BackColor = System.Drawing.Color.Yellow
        Me.lblWarningCh1.ForeColor = System.Drawing.Color.Blue
        Me.lblWarningCh1.Location = New System.Drawing.Point(7, 131)
        Me.lblWarningCh1.Name = "lblWarningCh1"
        Me.lblWarningCh1.Size = New System.Drawing.Size(331, 18)
        Me.lblWarningCh1.TabIndex = 13
        Me.lblWarningCh1.Text = "testo.."
        Me.lblWarningCh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWarningCh1.Visible = False
        '
        'chkBroadCh1
        '
        Me.chkBroadCh1.AutoSize = True
        Me.chkBroadCh1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkBroadCh1.Location = New System.Drawing.Point(12, 112)
        Me.chkBroadCh1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkBroadCh1.Name = "chkBroadCh1"
        Me.chkBroadCh1.Size = New System.Drawing.Size(202, 19)
        Me.chkBroadCh1.TabIndex = 12
        Me.chkBroadCh1.Text = "Utilizza Indirizzamento Famiglie"
        Me.chkBroadCh1.UseVisualStyleBackColor = True
        '
        'AddLCh1
        '
        Me.AddLCh1.BackColor = System.Drawing.Color.Black
        Me.AddLCh1.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        Me.AddLCh1.ForeColor = System.Drawing.Color.Yellow
        Me.AddLCh1.Hexadecimal = True
        Me.AddLCh1.Location = New System.Drawing.Point(176, 22)
        Me.AddLCh1.Margin = New System.Windows.Forms.Padding(4)
        Me.AddLCh1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.AddLCh1.Name = "AddLCh1"
        Me.AddLCh1.Size = New System.Drawing.Size(100, 85)
        Me.AddLCh1.TabIndex = 1
        Me.AddLCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AddHCh1
        '
        Me.AddHCh1.BackColor = System.Drawing.Color.Black
        Me.AddHCh1.Font = New System.Drawing.Font("Verdana", 48.0!, System.Drawing.FontStyle.Bold)
        Me.AddHCh1.ForeColor = System.Drawing.Color.Yellow
        Me.AddHCh1.Hexadecimal = True
        Me.AddHCh1.Location = New System.Drawing.Point(68, 22)
        Me.AddHCh1.Margin = New System.Windows.Forms.Padding(4)
        Me.AddHCh1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.AddHCh1.Name = "AddHCh1"
        Me.AddHCh1.Size = New System.Drawing.Size(100, 85)
        Me.AddHCh1.TabIndex = 0
        Me.AddHCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnThermoIotPageOptionsPageEntry
        '
        Me.btnThermoIotPageOptionsPageEntry.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnThermoIotPageOptionsPageEntry.BackColor = System.Drawing.Color.Black
        Me.btnThermoIotPageOptionsPageEntry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnThermoIotPageOptionsPageEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnThermoIotPageOptionsPageEntry.ForeColor = System.Drawing.Color.Black
        Me.btnThermoIotPageOptionsPageEntry.Image = CType(resources.GetObject("btnThermoIotPageOptionsPageEntry.Image"), System.Drawing.Image)
        Me.btnThermoIotPageOptionsPageEntry.Location = New System.Drawing.Point(294, 65)
        Me.btnThermoIotPageOptionsPageEntry.Margin = New System.Windows.Forms.Padding(4)
        Me.btnThermoIotPageOptionsPageEntry.Name = "btnThermoIotPageOptionsPageEntry"
        Me.btnThermoIotPageOptionsPageEntry.Size = New System.Drawing.Size(39, 50)
        Me.btnThermoIotPageOptionsPageEntry.TabIndex = 23
        Me.btnThermoIotPageOptionsPageEntry.UseVisualStyleBackColor = False
        Me.btnThermoIotPageOptionsPageEntry.Visible = False
        '
        'btn442TCShutterParam
        '
        Me.btn442TCShutterParam.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn442TCShutterParam.BackColor = System.Drawing.Color.Black
        Me.btn442TCShutterParam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn442TCShutterParam.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn442TCShutterParam.ForeColor = System.Drawing.Color.Black
        Me.btn442TCShutterParam.Image = CType(resources.GetObject("btn442TCShutterParam.Image"), System.Drawing.Image)
        Me.btn442TCShutterParam.Location = New System.Drawing.Point(292, 67)
        Me.btn442TCShutterParam.Margin = New System.Windows.Forms.Padding(4)
        Me.btn442TCShutterParam.Name = "btn442TCShutterParam"
        Me.btn442TCShutterParam.Size = New System.Drawing.Size(39, 50)
        Me.btn442TCShutterParam.TabIndex = 21
        Me.btn442TCShutterParam.UseVisualStyleBackColor = False
        Me.btn442TCShutterParam.Visible = False
        '
        'grpFunzioni1
        '
        Me.grpFunzioni1.BackColor = System.Drawing.Color.Transparent
        Me.grpFunzioni1.Controls.Add(Me.chkNoFunzioni1)
        Me.grpFunzioni1.Controls.Add(Me.cmbFunzioneCh1)
        Me.grpFunzioni1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFunzioni1.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.grpFunzioni1.Location = New System.Drawing.Point(5, 165)
        Me.grpFunzioni1.Margin = New System.Windows.Forms.Padding(4)
        Me.grpFunzioni1.Name = "grpFunzioni1"
        Me.grpFunzioni1.Padding = New System.Windows.Forms.Padding(4)
        Me.grpFunzioni1.Size = New System.Drawing.Size(344, 83)
        Me.grpFunzioni1.TabIndex = 11
        Me.grpFunzioni1.TabStop = False
        Me.grpFunzioni1.Text = "Funzioni programmabili"
        '
        'chkNoFunzioni1
        '
        Me.chkNoFunzioni1.AutoCheck = False
        Me.chkNoFunzioni1.AutoSize = True
        Me.chkNoFunzioni1.Location = New System.Drawing.Point(12, 58)
        Me.chkNoFunzioni1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNoFunzioni1.Name = "chkNoFunzioni1"
        Me.chkNoFunzioni1.Size = New System.Drawing.Size(194, 19)
        Me.chkNoFunzioni1.TabIndex = 11
        Me.chkNoFunzioni1.Text = "Solo Funzione (01) Disponibile"
        Me.chkNoFunzioni1.UseVisualStyleBackColor = True
        '
        'cmbFunzioneCh1
        '
        Me.cmbFunzioneCh1.BackColor = System.Drawing.Color.Black
        Me.cmbFunzioneCh1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFunzioneCh1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbFunzioneCh1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFunzioneCh1.ForeColor = System.Drawing.Color.Yellow
        Me.cmbFunzioneCh1.FormattingEnabled = True
        Me.cmbFunzioneCh1.Location = New System.Drawing.Point(6, 26)
        Me.cmbFunzioneCh1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFunzioneCh1.Name = "cmbFunzioneCh1"
        Me.cmbFunzioneCh1.Size = New System.Drawing.Size(330, 23)
        Me.cmbFunzioneCh1.Sorted = True
        Me.cmbFunzioneCh1.TabIndex = 10
        '
        'grpParametri1
        '
        Me.grpParametri1.BackColor = System.Drawing.Color.Transparent
        Me.grpParametri1.Controls.Add(Me.cmbParam1Ch1)
        Me.grpParametri1.Controls.Add(Me.cmbParam2Ch1)
        Me.grpParametri1.Controls.Add(Me.cmbParam3Ch1)
        Me.grpParametri1.Controls.Add(Me.cmbParam6Ch1)
        Me.grpParametri1.Controls.Add(Me.cmbParam4Ch1)
        Me.grpParametri1.Controls.Add(Me.cmbParam5Ch1)
        Me.grpParametri1.Controls.Add(Me.Label7)
        Me.grpParametri1.Controls.Add(Me.Label8)
        Me.grpParametri1.Controls.Add(Me.Label3)
        Me.grpParametri1.Controls.Add(Me.Label4)
        Me.grpParametri1.Controls.Add(Me.Label2)
        Me.grpParametri1.Controls.Add(Me.Label1)
        Me.grpParametri1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpParametri1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.grpParametri1.Location = New System.Drawing.Point(358, 6)
        Me.grpParametri1.Margin = New System.Windows.Forms.Padding(4)
        Me.grpParametri1.Name = "grpParametri1"
        Me.grpParametri1.Padding = New System.Windows.Forms.Padding(4)
        Me.grpParametri1.Size = New System.Drawing.Size(381, 242)
        Me.grpParametri1.TabIndex = 10
        Me.grpParametri1.TabStop = False
        Me.grpParametri1.Text = "Parametri di impostazione"
        '
        'cmbParam1Ch1
        '
        Me.cmbParam1Ch1.BackColor = System.Drawing.Color.Black
        Me.cmbParam1Ch1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam1Ch1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam1Ch1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam1Ch1.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam1Ch1.FormattingEnabled = True
        Me.cmbParam1Ch1.Location = New System.Drawing.Point(21, 28)
        Me.cmbParam1Ch1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam1Ch1.Name = "cmbParam1Ch1"
        Me.cmbParam1Ch1.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam1Ch1.TabIndex = 2
        '
        'cmbParam2Ch1
        '
        Me.cmbParam2Ch1.BackColor = System.Drawing.Color.Black
        Me.cmbParam2Ch1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam2Ch1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam2Ch1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam2Ch1.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam2Ch1.FormattingEnabled = True
        Me.cmbParam2Ch1.Location = New System.Drawing.Point(21, 64)
        Me.cmbParam2Ch1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam2Ch1.Name = "cmbParam2Ch1"
        Me.cmbParam2Ch1.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam2Ch1.TabIndex = 3
        '
        'cmbParam3Ch1
        '
        Me.cmbParam3Ch1.BackColor = System.Drawing.Color.Black
        Me.cmbParam3Ch1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam3Ch1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam3Ch1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam3Ch1.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam3Ch1.FormattingEnabled = True
        Me.cmbParam3Ch1.Location = New System.Drawing.Point(21, 100)
        Me.cmbParam3Ch1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam3Ch1.Name = "cmbParam3Ch1"
        Me.cmbParam3Ch1.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam3Ch1.TabIndex = 4
        '
        'cmbParam6Ch1
        '
        Me.cmbParam6Ch1.BackColor = System.Drawing.Color.Black
        Me.cmbParam6Ch1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam6Ch1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam6Ch1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam6Ch1.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam6Ch1.FormattingEnabled = True
        Me.cmbParam6Ch1.Location = New System.Drawing.Point(21, 208)
        Me.cmbParam6Ch1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam6Ch1.Name = "cmbParam6Ch1"
        Me.cmbParam6Ch1.Size = New System.Drawing.Size(346, 23)
        Me.cmbParam6Ch1.TabIndex = 7
        '
        'cmbParam4Ch1
        '
        Me.cmbParam4Ch1.BackColor = System.Drawing.Color.Black
        Me.cmbParam4Ch1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParam4Ch1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbParam4Ch1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParam4Ch1.ForeColor = System.Drawing.Color.Lime
        Me.cmbParam4Ch1.FormattingEnabled = True
        Me.cmbParam4Ch1.Location = New System.Drawing.Point(21, 136)
        Me.cmbParam4Ch1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbParam4Ch1.Name = "cmbParam4Ch1"
        Me.cmbParam4Ch1.Size = New System.Drawing.Size(346, 23)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

#End Region

End Class
