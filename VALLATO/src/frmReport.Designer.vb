<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport))
        Me.LogImpiantoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AveBusDataSet = New VALLATO.AveBusDataSet()
        Me.qReportLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SnifferBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClose = New System.Windows.Forms.Button()
        Me.qReportLogTableAdapter = New VALLATO.AveBusDataSetTableAdapters.qReportLogTableAdapter()
        Me.SnifferTableAdapter = New VALLATO.AveBusDataSetTableAdapters.SnifferTableAdapter()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.LogImpiantoTableAdapter = New VALLATO.AveBusDataSetTableAdapters.LogImpiantoTableAdapter()
        Me.txtMessages = New System.Windows.Forms.TextBox()
        Me.lblMessagesInDB = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.LogImpiantoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AveBusDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qReportLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SnifferBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogImpiantoBindingSource
        '
        Me.LogImpiantoBindingSource.DataMember = "LogImpianto"
        Me.LogImpiantoBindingSource.DataSource = Me.AveBusDataSet
        '
        'AveBusDataSet
        '
        Me.AveBusDataSet.DataSetName = "AveBusDataSet"
        Me.AveBusDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'qReportLogBindingSource
        '
        Me.qReportLogBindingSource.DataMember = "qReportLog"
        Me.qReportLogBindingSource.DataSource = Me.AveBusDataSet
        '
        'SnifferBindingSource
        '
        Me.SnifferBindingSource.DataMember = "Sniffer"
        Me.SnifferBindingSource.DataSource = Me.AveBusDataSet
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.Black
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(586, 478)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(245, 65)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Chiudi la finestra"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'qReportLogTableAdapter
        '
        Me.qReportLogTableAdapter.ClearBeforeFill = True
        '
        'SnifferTableAdapter
        '
        Me.SnifferTableAdapter.ClearBeforeFill = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.BackColor = System.Drawing.Color.Black
        Me.btnRefresh.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRefresh.Location = New System.Drawing.Point(2, 478)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(245, 65)
        Me.btnRefresh.TabIndex = 4
        Me.btnRefresh.Text = "Aggiorna il rapporto"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'LogImpiantoTableAdapter
        '
        Me.LogImpiantoTableAdapter.ClearBeforeFill = True
        '
        'txtMessages
        '
        Me.txtMessages.Location = New System.Drawing.Point(6, 40)
        Me.txtMessages.Multiline = True
        Me.txtMessages.Name = "txtMessages"
        Me.txtMessages.Size = New System.Drawing.Size(825, 431)
        Me.txtMessages.TabIndex = 5
        '
        'lblMessagesInDB
        '
        Me.lblMessagesInDB.BackColor = System.Drawing.Color.White
        Me.lblMessagesInDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessagesInDB.Location = New System.Drawing.Point(5, 4)
        Me.lblMessagesInDB.Name = "lblMessagesInDB"
        Me.lblMessagesInDB.Size = New System.Drawing.Size(825, 33)
        Me.lblMessagesInDB.TabIndex = 6
        Me.lblMessagesInDB.Text = "Messagges in DB"
        Me.lblMessagesInDB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(299, 478)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(245, 65)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Cancella"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'frmReport
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(834, 546)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblMessagesInDB)
        Me.Controls.Add(Me.txtMessages)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Location = New System.Drawing.Point(1, 74)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmReport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmReport"
        CType(Me.LogImpiantoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AveBusDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qReportLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SnifferBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents qReportLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents qReportLogTableAdapter As VALLATO.AveBusDataSetTableAdapters.qReportLogTableAdapter
    Friend WithEvents SnifferBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SnifferTableAdapter As VALLATO.AveBusDataSetTableAdapters.SnifferTableAdapter
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents LogImpiantoTableAdapter As VALLATO.AveBusDataSetTableAdapters.LogImpiantoTableAdapter
    Friend WithEvents LogImpiantoBindingSource As System.Windows.Forms.BindingSource
    Public WithEvents AveBusDataSet As VALLATO.AveBusDataSet
    Friend WithEvents txtMessages As System.Windows.Forms.TextBox
    Friend WithEvents lblMessagesInDB As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
