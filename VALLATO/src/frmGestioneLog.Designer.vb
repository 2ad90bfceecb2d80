<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGestioneLog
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGestioneLog))
        Me.dgwLog = New System.Windows.Forms.DataGridView
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataProg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodiceAVE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IndirizzoCh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FunzioneCh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescrDispositivo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescrizioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MessaggioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SendDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DestDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SendAddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DestAddDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AVECodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Param1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Param2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Param3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Param4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Param5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Param6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PannIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDPannDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ConfPannelliNrFunzioniDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ConfPannelliNrParametriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NrCanaliDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TipoPannHexDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodAVEBusHexDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CodAVEBusDecDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ParVersionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TipoDescL1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TipoDescL2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TipoDescL3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LimiteIndirizzoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PannelliIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PannelloL1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PannelloL2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PannelloL3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImmagineDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PannelliNrFunzioniDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PannelliNrParametriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.qReportLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AveBusDataSet = New VALLATO.AveBusDataSet
        Me.QReportLogTableAdapter = New VALLATO.AveBusDataSetTableAdapters.qReportLogTableAdapter
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.dgwLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qReportLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AveBusDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgwLog
        '
        Me.dgwLog.AllowUserToAddRows = False
        Me.dgwLog.AllowUserToDeleteRows = False
        Me.dgwLog.AllowUserToOrderColumns = True
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgwLog.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.dgwLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgwLog.AutoGenerateColumns = False
        Me.dgwLog.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.dgwLog.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgwLog.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgwLog.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.dgwLog.ColumnHeadersHeight = 32
        Me.dgwLog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgwLog.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.DataProg, Me.CodiceAVE, Me.IndirizzoCh, Me.FunzioneCh, Me.DescrDispositivo, Me.DescrizioneDataGridViewTextBoxColumn, Me.MessaggioDataGridViewTextBoxColumn, Me.SendDataGridViewTextBoxColumn, Me.DestDataGridViewTextBoxColumn, Me.SendAddDataGridViewTextBoxColumn, Me.DestAddDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.AVECodeDataGridViewTextBoxColumn, Me.Param1DataGridViewTextBoxColumn, Me.Param2DataGridViewTextBoxColumn, Me.Param3DataGridViewTextBoxColumn, Me.Param4DataGridViewTextBoxColumn, Me.Param5DataGridViewTextBoxColumn, Me.Param6DataGridViewTextBoxColumn, Me.PannIDDataGridViewTextBoxColumn, Me.IDPannDataGridViewTextBoxColumn, Me.ConfPannelliNrFunzioniDataGridViewTextBoxColumn, Me.ConfPannelliNrParametriDataGridViewTextBoxColumn, Me.NrCanaliDataGridViewTextBoxColumn, Me.TipoPannHexDataGridViewTextBoxColumn, Me.CodAVEBusHexDataGridViewTextBoxColumn, Me.CodAVEBusDecDataGridViewTextBoxColumn, Me.ParVersionDataGridViewTextBoxColumn, Me.TipoDescL1DataGridViewTextBoxColumn, Me.TipoDescL2DataGridViewTextBoxColumn, Me.TipoDescL3DataGridViewTextBoxColumn, Me.LimiteIndirizzoDataGridViewTextBoxColumn, Me.PannelliIDDataGridViewTextBoxColumn, Me.PannelloL1DataGridViewTextBoxColumn, Me.PannelloL2DataGridViewTextBoxColumn, Me.PannelloL3DataGridViewTextBoxColumn, Me.ImmagineDataGridViewTextBoxColumn, Me.PannelliNrFunzioniDataGridViewTextBoxColumn, Me.PannelliNrParametriDataGridViewTextBoxColumn})
        Me.dgwLog.DataSource = Me.qReportLogBindingSource
        Me.dgwLog.GridColor = System.Drawing.Color.Blue
        Me.dgwLog.Location = New System.Drawing.Point(7, 4)
        Me.dgwLog.Margin = New System.Windows.Forms.Padding(4)
        Me.dgwLog.MultiSelect = False
        Me.dgwLog.Name = "dgwLog"
        Me.dgwLog.ReadOnly = True
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgwLog.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.dgwLog.RowHeadersVisible = False
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgwLog.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.dgwLog.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgwLog.Size = New System.Drawing.Size(1082, 485)
        Me.dgwLog.TabIndex = 0
        '
        'ID
        '
        Me.ID.DataPropertyName = "LogMessaggi_ID"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ID.DefaultCellStyle = DataGridViewCellStyle1
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Width = 40
        '
        'DataProg
        '
        Me.DataProg.DataPropertyName = "dataProg"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataProg.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataProg.HeaderText = "Prog Date"
        Me.DataProg.Name = "DataProg"
        Me.DataProg.ReadOnly = True
        Me.DataProg.Width = 200
        '
        'CodiceAVE
        '
        Me.CodiceAVE.DataPropertyName = "CodiceAVE"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.CodiceAVE.DefaultCellStyle = DataGridViewCellStyle3
        Me.CodiceAVE.HeaderText = "Device"
        Me.CodiceAVE.Name = "CodiceAVE"
        Me.CodiceAVE.ReadOnly = True
        Me.CodiceAVE.Width = 160
        '
        'IndirizzoCh
        '
        Me.IndirizzoCh.DataPropertyName = "IndirizzoCh"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.IndirizzoCh.DefaultCellStyle = DataGridViewCellStyle4
        Me.IndirizzoCh.HeaderText = "Addess(es)"
        Me.IndirizzoCh.Name = "IndirizzoCh"
        Me.IndirizzoCh.ReadOnly = True
        Me.IndirizzoCh.Width = 160
        '
        'FunzioneCh
        '
        Me.FunzioneCh.DataPropertyName = "FunzioneCh"
        Me.FunzioneCh.FillWeight = 160.0!
        Me.FunzioneCh.HeaderText = "Function(s)"
        Me.FunzioneCh.Name = "FunzioneCh"
        Me.FunzioneCh.ReadOnly = True
        '
        'DescrDispositivo
        '
        Me.DescrDispositivo.DataPropertyName = "DescrDispositivo"
        Me.DescrDispositivo.HeaderText = "Description"
        Me.DescrDispositivo.Name = "DescrDispositivo"
        Me.DescrDispositivo.ReadOnly = True
        Me.DescrDispositivo.Width = 400
        '
        'DescrizioneDataGridViewTextBoxColumn
        '
        Me.DescrizioneDataGridViewTextBoxColumn.DataPropertyName = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.HeaderText = "Descrizione"
        Me.DescrizioneDataGridViewTextBoxColumn.Name = "DescrizioneDataGridViewTextBoxColumn"
        Me.DescrizioneDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescrizioneDataGridViewTextBoxColumn.Visible = False
        '
        'MessaggioDataGridViewTextBoxColumn
        '
        Me.MessaggioDataGridViewTextBoxColumn.DataPropertyName = "Messaggio"
        Me.MessaggioDataGridViewTextBoxColumn.HeaderText = "Messaggio"
        Me.MessaggioDataGridViewTextBoxColumn.Name = "MessaggioDataGridViewTextBoxColumn"
        Me.MessaggioDataGridViewTextBoxColumn.ReadOnly = True
        Me.MessaggioDataGridViewTextBoxColumn.Visible = False
        '
        'SendDataGridViewTextBoxColumn
        '
        Me.SendDataGridViewTextBoxColumn.DataPropertyName = "Send"
        Me.SendDataGridViewTextBoxColumn.HeaderText = "Send"
        Me.SendDataGridViewTextBoxColumn.Name = "SendDataGridViewTextBoxColumn"
        Me.SendDataGridViewTextBoxColumn.ReadOnly = True
        Me.SendDataGridViewTextBoxColumn.Visible = False
        '
        'DestDataGridViewTextBoxColumn
        '
        Me.DestDataGridViewTextBoxColumn.DataPropertyName = "Dest"
        Me.DestDataGridViewTextBoxColumn.HeaderText = "Dest"
        Me.DestDataGridViewTextBoxColumn.Name = "DestDataGridViewTextBoxColumn"
        Me.DestDataGridViewTextBoxColumn.ReadOnly = True
        Me.DestDataGridViewTextBoxColumn.Visible = False
        '
        'SendAddDataGridViewTextBoxColumn
        '
        Me.SendAddDataGridViewTextBoxColumn.DataPropertyName = "SendAdd"
        Me.SendAddDataGridViewTextBoxColumn.HeaderText = "SendAdd"
        Me.SendAddDataGridViewTextBoxColumn.Name = "SendAddDataGridViewTextBoxColumn"
        Me.SendAddDataGridViewTextBoxColumn.ReadOnly = True
        Me.SendAddDataGridViewTextBoxColumn.Visible = False
        '
        'DestAddDataGridViewTextBoxColumn
        '
        Me.DestAddDataGridViewTextBoxColumn.DataPropertyName = "DestAdd"
        Me.DestAddDataGridViewTextBoxColumn.HeaderText = "DestAdd"
        Me.DestAddDataGridViewTextBoxColumn.Name = "DestAddDataGridViewTextBoxColumn"
        Me.DestAddDataGridViewTextBoxColumn.ReadOnly = True
        Me.DestAddDataGridViewTextBoxColumn.Visible = False
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TypeDataGridViewTextBoxColumn.Visible = False
        '
        'AVECodeDataGridViewTextBoxColumn
        '
        Me.AVECodeDataGridViewTextBoxColumn.DataPropertyName = "AVECode"
        Me.AVECodeDataGridViewTextBoxColumn.HeaderText = "AVECode"
        Me.AVECodeDataGridViewTextBoxColumn.Name = "AVECodeDataGridViewTextBoxColumn"
        Me.AVECodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.AVECodeDataGridViewTextBoxColumn.Visible = False
        '
        'Param1DataGridViewTextBoxColumn
        '
        Me.Param1DataGridViewTextBoxColumn.DataPropertyName = "Param1"
        Me.Param1DataGridViewTextBoxColumn.HeaderText = "Param1"
        Me.Param1DataGridViewTextBoxColumn.Name = "Param1DataGridViewTextBoxColumn"
        Me.Param1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Param1DataGridViewTextBoxColumn.Visible = False
        '
        'Param2DataGridViewTextBoxColumn
        '
        Me.Param2DataGridViewTextBoxColumn.DataPropertyName = "Param2"
        Me.Param2DataGridViewTextBoxColumn.HeaderText = "Param2"
        Me.Param2DataGridViewTextBoxColumn.Name = "Param2DataGridViewTextBoxColumn"
        Me.Param2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Param2DataGridViewTextBoxColumn.Visible = False
        '
        'Param3DataGridViewTextBoxColumn
        '
        Me.Param3DataGridViewTextBoxColumn.DataPropertyName = "Param3"
        Me.Param3DataGridViewTextBoxColumn.HeaderText = "Param3"
        Me.Param3DataGridViewTextBoxColumn.Name = "Param3DataGridViewTextBoxColumn"
        Me.Param3DataGridViewTextBoxColumn.ReadOnly = True
        Me.Param3DataGridViewTextBoxColumn.Visible = False
        '
        'Param4DataGridViewTextBoxColumn
        '
        Me.Param4DataGridViewTextBoxColumn.DataPropertyName = "Param4"
        Me.Param4DataGridViewTextBoxColumn.HeaderText = "Param4"
        Me.Param4DataGridViewTextBoxColumn.Name = "Param4DataGridViewTextBoxColumn"
        Me.Param4DataGridViewTextBoxColumn.ReadOnly = True
        Me.Param4DataGridViewTextBoxColumn.Visible = False
        '
        'Param5DataGridViewTextBoxColumn
        '
        Me.Param5DataGridViewTextBoxColumn.DataPropertyName = "Param5"
        Me.Param5DataGridViewTextBoxColumn.HeaderText = "Param5"
        Me.Param5DataGridViewTextBoxColumn.Name = "Param5DataGridViewTextBoxColumn"
        Me.Param5DataGridViewTextBoxColumn.ReadOnly = True
        Me.Param5DataGridViewTextBoxColumn.Visible = False
        '
        'Param6DataGridViewTextBoxColumn
        '
        Me.Param6DataGridViewTextBoxColumn.DataPropertyName = "Param6"
        Me.Param6DataGridViewTextBoxColumn.HeaderText = "Param6"
        Me.Param6DataGridViewTextBoxColumn.Name = "Param6DataGridViewTextBoxColumn"
        Me.Param6DataGridViewTextBoxColumn.ReadOnly = True
        Me.Param6DataGridViewTextBoxColumn.Visible = False
        '
        'PannIDDataGridViewTextBoxColumn
        '
        Me.PannIDDataGridViewTextBoxColumn.DataPropertyName = "PannID"
        Me.PannIDDataGridViewTextBoxColumn.HeaderText = "PannID"
        Me.PannIDDataGridViewTextBoxColumn.Name = "PannIDDataGridViewTextBoxColumn"
        Me.PannIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.PannIDDataGridViewTextBoxColumn.Visible = False
        '
        'IDPannDataGridViewTextBoxColumn
        '
        Me.IDPannDataGridViewTextBoxColumn.DataPropertyName = "IDPann"
        Me.IDPannDataGridViewTextBoxColumn.HeaderText = "IDPann"
        Me.IDPannDataGridViewTextBoxColumn.Name = "IDPannDataGridViewTextBoxColumn"
        Me.IDPannDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDPannDataGridViewTextBoxColumn.Visible = False
        '
        'ConfPannelliNrFunzioniDataGridViewTextBoxColumn
        '
        Me.ConfPannelliNrFunzioniDataGridViewTextBoxColumn.DataPropertyName = "ConfPannelli_NrFunzioni"
        Me.ConfPannelliNrFunzioniDataGridViewTextBoxColumn.HeaderText = "ConfPannelli_NrFunzioni"
        Me.ConfPannelliNrFunzioniDataGridViewTextBoxColumn.Name = "ConfPannelliNrFunzioniDataGridViewTextBoxColumn"
        Me.ConfPannelliNrFunzioniDataGridViewTextBoxColumn.ReadOnly = True
        Me.ConfPannelliNrFunzioniDataGridViewTextBoxColumn.Visible = False
        '
        'ConfPannelliNrParametriDataGridViewTextBoxColumn
        '
        Me.ConfPannelliNrParametriDataGridViewTextBoxColumn.DataPropertyName = "ConfPannelli_NrParametri"
        Me.ConfPannelliNrParametriDataGridViewTextBoxColumn.HeaderText = "ConfPannelli_NrParametri"
        Me.ConfPannelliNrParametriDataGridViewTextBoxColumn.Name = "ConfPannelliNrParametriDataGridViewTextBoxColumn"
        Me.ConfPannelliNrParametriDataGridViewTextBoxColumn.ReadOnly = True
        Me.ConfPannelliNrParametriDataGridViewTextBoxColumn.Visible = False
        '
        'NrCanaliDataGridViewTextBoxColumn
        '
        Me.NrCanaliDataGridViewTextBoxColumn.DataPropertyName = "NrCanali"
        Me.NrCanaliDataGridViewTextBoxColumn.HeaderText = "NrCanali"
        Me.NrCanaliDataGridViewTextBoxColumn.Name = "NrCanaliDataGridViewTextBoxColumn"
        Me.NrCanaliDataGridViewTextBoxColumn.ReadOnly = True
        Me.NrCanaliDataGridViewTextBoxColumn.Visible = False
        '
        'TipoPannHexDataGridViewTextBoxColumn
        '
        Me.TipoPannHexDataGridViewTextBoxColumn.DataPropertyName = "TipoPannHex"
        Me.TipoPannHexDataGridViewTextBoxColumn.HeaderText = "TipoPannHex"
        Me.TipoPannHexDataGridViewTextBoxColumn.Name = "TipoPannHexDataGridViewTextBoxColumn"
        Me.TipoPannHexDataGridViewTextBoxColumn.ReadOnly = True
        Me.TipoPannHexDataGridViewTextBoxColumn.Visible = False
        '
        'CodAVEBusHexDataGridViewTextBoxColumn
        '
        Me.CodAVEBusHexDataGridViewTextBoxColumn.DataPropertyName = "CodAVEBusHex"
        Me.CodAVEBusHexDataGridViewTextBoxColumn.HeaderText = "CodAVEBusHex"
        Me.CodAVEBusHexDataGridViewTextBoxColumn.Name = "CodAVEBusHexDataGridViewTextBoxColumn"
        Me.CodAVEBusHexDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodAVEBusHexDataGridViewTextBoxColumn.Visible = False
        '
        'CodAVEBusDecDataGridViewTextBoxColumn
        '
        Me.CodAVEBusDecDataGridViewTextBoxColumn.DataPropertyName = "CodAVEBusDec"
        Me.CodAVEBusDecDataGridViewTextBoxColumn.HeaderText = "CodAVEBusDec"
        Me.CodAVEBusDecDataGridViewTextBoxColumn.Name = "CodAVEBusDecDataGridViewTextBoxColumn"
        Me.CodAVEBusDecDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodAVEBusDecDataGridViewTextBoxColumn.Visible = False
        '
        'ParVersionDataGridViewTextBoxColumn
        '
        Me.ParVersionDataGridViewTextBoxColumn.DataPropertyName = "ParVersion"
        Me.ParVersionDataGridViewTextBoxColumn.HeaderText = "ParVersion"
        Me.ParVersionDataGridViewTextBoxColumn.Name = "ParVersionDataGridViewTextBoxColumn"
        Me.ParVersionDataGridViewTextBoxColumn.ReadOnly = True
        Me.ParVersionDataGridViewTextBoxColumn.Visible = False
        '
        'TipoDescL1DataGridViewTextBoxColumn
        '
        Me.TipoDescL1DataGridViewTextBoxColumn.DataPropertyName = "TipoDescL1"
        Me.TipoDescL1DataGridViewTextBoxColumn.HeaderText = "TipoDescL1"
        Me.TipoDescL1DataGridViewTextBoxColumn.Name = "TipoDescL1DataGridViewTextBoxColumn"
        Me.TipoDescL1DataGridViewTextBoxColumn.ReadOnly = True
        Me.TipoDescL1DataGridViewTextBoxColumn.Visible = False
        '
        'TipoDescL2DataGridViewTextBoxColumn
        '
        Me.TipoDescL2DataGridViewTextBoxColumn.DataPropertyName = "TipoDescL2"
        Me.TipoDescL2DataGridViewTextBoxColumn.HeaderText = "TipoDescL2"
        Me.TipoDescL2DataGridViewTextBoxColumn.Name = "TipoDescL2DataGridViewTextBoxColumn"
        Me.TipoDescL2DataGridViewTextBoxColumn.ReadOnly = True
        Me.TipoDescL2DataGridViewTextBoxColumn.Visible = False
        '
        'TipoDescL3DataGridViewTextBoxColumn
        '
        Me.TipoDescL3DataGridViewTextBoxColumn.DataPropertyName = "TipoDescL3"
        Me.TipoDescL3DataGridViewTextBoxColumn.HeaderText = "TipoDescL3"
        Me.TipoDescL3DataGridViewTextBoxColumn.Name = "TipoDescL3DataGridViewTextBoxColumn"
        Me.TipoDescL3DataGridViewTextBoxColumn.ReadOnly = True
        Me.TipoDescL3DataGridViewTextBoxColumn.Visible = False
        '
        'LimiteIndirizzoDataGridViewTextBoxColumn
        '
        Me.LimiteIndirizzoDataGridViewTextBoxColumn.DataPropertyName = "LimiteIndirizzo"
        Me.LimiteIndirizzoDataGridViewTextBoxColumn.HeaderText = "LimiteIndirizzo"
        Me.LimiteIndirizzoDataGridViewTextBoxColumn.Name = "LimiteIndirizzoDataGridViewTextBoxColumn"
        Me.LimiteIndirizzoDataGridViewTextBoxColumn.ReadOnly = True
        Me.LimiteIndirizzoDataGridViewTextBoxColumn.Visible = False
        '
        'PannelliIDDataGridViewTextBoxColumn
        '
        Me.PannelliIDDataGridViewTextBoxColumn.DataPropertyName = "Pannelli_ID"
        Me.PannelliIDDataGridViewTextBoxColumn.HeaderText = "Pannelli_ID"
        Me.PannelliIDDataGridViewTextBoxColumn.Name = "PannelliIDDataGridViewTextBoxColumn"
        Me.PannelliIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.PannelliIDDataGridViewTextBoxColumn.Visible = False
        '
        'PannelloL1DataGridViewTextBoxColumn
        '
        Me.PannelloL1DataGridViewTextBoxColumn.DataPropertyName = "PannelloL1"
        Me.PannelloL1DataGridViewTextBoxColumn.HeaderText = "PannelloL1"
        Me.PannelloL1DataGridViewTextBoxColumn.Name = "PannelloL1DataGridViewTextBoxColumn"
        Me.PannelloL1DataGridViewTextBoxColumn.ReadOnly = True
        Me.PannelloL1DataGridViewTextBoxColumn.Visible = False
        '
        'PannelloL2DataGridViewTextBoxColumn
        '
        Me.PannelloL2DataGridViewTextBoxColumn.DataPropertyName = "PannelloL2"
        Me.PannelloL2DataGridViewTextBoxColumn.HeaderText = "PannelloL2"
        Me.PannelloL2DataGridViewTextBoxColumn.Name = "PannelloL2DataGridViewTextBoxColumn"
        Me.PannelloL2DataGridViewTextBoxColumn.ReadOnly = True
        Me.PannelloL2DataGridViewTextBoxColumn.Visible = False
        '
        'PannelloL3DataGridViewTextBoxColumn
        '
        Me.PannelloL3DataGridViewTextBoxColumn.DataPropertyName = "PannelloL3"
        Me.PannelloL3DataGridViewTextBoxColumn.HeaderText = "PannelloL3"
        Me.PannelloL3DataGridViewTextBoxColumn.Name = "PannelloL3DataGridViewTextBoxColumn"
        Me.PannelloL3DataGridViewTextBoxColumn.ReadOnly = True
        Me.PannelloL3DataGridViewTextBoxColumn.Visible = False
        '
        'ImmagineDataGridViewTextBoxColumn
        '
        Me.ImmagineDataGridViewTextBoxColumn.DataPropertyName = "Immagine"
        Me.ImmagineDataGridViewTextBoxColumn.HeaderText = "Immagine"
        Me.ImmagineDataGridViewTextBoxColumn.Name = "ImmagineDataGridViewTextBoxColumn"
        Me.ImmagineDataGridViewTextBoxColumn.ReadOnly = True
        Me.ImmagineDataGridViewTextBoxColumn.Visible = False
        '
        'PannelliNrFunzioniDataGridViewTextBoxColumn
        '
        Me.PannelliNrFunzioniDataGridViewTextBoxColumn.DataPropertyName = "Pannelli_NrFunzioni"
        Me.PannelliNrFunzioniDataGridViewTextBoxColumn.HeaderText = "Pannelli_NrFunzioni"
        Me.PannelliNrFunzioniDataGridViewTextBoxColumn.Name = "PannelliNrFunzioniDataGridViewTextBoxColumn"
        Me.PannelliNrFunzioniDataGridViewTextBoxColumn.ReadOnly = True
        Me.PannelliNrFunzioniDataGridViewTextBoxColumn.Visible = False
        '
        'PannelliNrParametriDataGridViewTextBoxColumn
        '
        Me.PannelliNrParametriDataGridViewTextBoxColumn.DataPropertyName = "Pannelli_NrParametri"
        Me.PannelliNrParametriDataGridViewTextBoxColumn.HeaderText = "Pannelli_NrParametri"
        Me.PannelliNrParametriDataGridViewTextBoxColumn.Name = "PannelliNrParametriDataGridViewTextBoxColumn"
        Me.PannelliNrParametriDataGridViewTextBoxColumn.ReadOnly = True
        Me.PannelliNrParametriDataGridViewTextBoxColumn.Visible = False
        '
        'qReportLogBindingSource
        '
        Me.qReportLogBindingSource.DataMember = "qReportLog"
        Me.qReportLogBindingSource.DataSource = Me.AveBusDataSet
        '
        'AveBusDataSet
        '
        Me.AveBusDataSet.DataSetName = "AveBusDataSet"
        Me.AveBusDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QReportLogTableAdapter
        '
        Me.QReportLogTableAdapter.ClearBeforeFill = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.Black
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete.Location = New System.Drawing.Point(7, 498)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(5)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(322, 60)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Cancella la riga selezionata"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.Black
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(767, 498)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(5)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(322, 60)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "Chiudi la finestra"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmGestioneLog
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1094, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.dgwLog)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(40, 80)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmGestioneLog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmGestioneLog"
        CType(Me.dgwLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qReportLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AveBusDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgwLog As System.Windows.Forms.DataGridView
    Friend WithEvents AveBusDataSet As VALLATO.AveBusDataSet
    Friend WithEvents qReportLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QReportLogTableAdapter As VALLATO.AveBusDataSetTableAdapters.qReportLogTableAdapter
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataProg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceAVE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndirizzoCh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FunzioneCh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrDispositivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrizioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MessaggioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SendDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DestDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SendAddDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DestAddDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AVECodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Param1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Param2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Param3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Param4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Param5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Param6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDPannDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConfPannelliNrFunzioniDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConfPannelliNrParametriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NrCanaliDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoPannHexDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodAVEBusHexDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodAVEBusDecDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParVersionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDescL1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDescL2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoDescL3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LimiteIndirizzoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelliIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelloL1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelloL2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelloL3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImmagineDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelliNrFunzioniDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PannelliNrParametriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
