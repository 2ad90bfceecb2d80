<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblVersionDB = New System.Windows.Forms.Label()
        Me.lblDllGarnoBex = New System.Windows.Forms.Label()
        Me.lblDllScralb = New System.Windows.Forms.Label()
        Me.lblNrOfDevices = New System.Windows.Forms.Label()
        Me.btnCloseW = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Lime
        Me.Label8.Location = New System.Drawing.Point(12, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(376, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Label8"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(376, 36)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblVersion)
        Me.GroupBox2.Controls.Add(Me.lblVersionDB)
        Me.GroupBox2.Controls.Add(Me.lblDllGarnoBex)
        Me.GroupBox2.Controls.Add(Me.lblDllScralb)
        Me.GroupBox2.Controls.Add(Me.lblNrOfDevices)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Lime
        Me.GroupBox2.Location = New System.Drawing.Point(12, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(376, 134)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'lblVersion
        '
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(10, 20)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(356, 18)
        Me.lblVersion.TabIndex = 0
        Me.lblVersion.Text = "-"
        '
        'lblVersionDB
        '
        Me.lblVersionDB.ForeColor = System.Drawing.Color.White
        Me.lblVersionDB.Location = New System.Drawing.Point(10, 42)
        Me.lblVersionDB.Name = "lblVersionDB"
        Me.lblVersionDB.Size = New System.Drawing.Size(356, 18)
        Me.lblVersionDB.TabIndex = 1
        Me.lblVersionDB.Text = "-"
        '
        'lblDllGarnoBex
        '
        Me.lblDllGarnoBex.ForeColor = System.Drawing.Color.White
        Me.lblDllGarnoBex.Location = New System.Drawing.Point(10, 64)
        Me.lblDllGarnoBex.Name = "lblDllGarnoBex"
        Me.lblDllGarnoBex.Size = New System.Drawing.Size(356, 18)
        Me.lblDllGarnoBex.TabIndex = 2
        Me.lblDllGarnoBex.Text = "-"
        '
        'lblDllScralb
        '
        Me.lblDllScralb.ForeColor = System.Drawing.Color.White
        Me.lblDllScralb.Location = New System.Drawing.Point(10, 86)
        Me.lblDllScralb.Name = "lblDllScralb"
        Me.lblDllScralb.Size = New System.Drawing.Size(356, 18)
        Me.lblDllScralb.TabIndex = 3
        Me.lblDllScralb.Text = "-"
        '
        'lblNrOfDevices
        '
        Me.lblNrOfDevices.ForeColor = System.Drawing.Color.White
        Me.lblNrOfDevices.Location = New System.Drawing.Point(10, 108)
        Me.lblNrOfDevices.Name = "lblNrOfDevices"
        Me.lblNrOfDevices.Size = New System.Drawing.Size(356, 18)
        Me.lblNrOfDevices.TabIndex = 4
        Me.lblNrOfDevices.Text = "-"
        '
        'btnCloseW
        '
        Me.btnCloseW.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseW.BackColor = System.Drawing.Color.Black
        Me.btnCloseW.BackgroundImage = Global.VALLATO.My.Resources.Resources.close48
        Me.btnCloseW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCloseW.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnCloseW.FlatAppearance.BorderSize = 0
        Me.btnCloseW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseW.Location = New System.Drawing.Point(340, 220)
        Me.btnCloseW.Name = "btnCloseW"
        Me.btnCloseW.Size = New System.Drawing.Size(48, 48)
        Me.btnCloseW.TabIndex = 3
        Me.btnCloseW.UseVisualStyleBackColor = False
        '
        'frmAbout
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(400, 276)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCloseW)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(300, 200)
        Me.MaximizeBox = False
        Me.Name = "frmAbout"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmAbout"
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblVersionDB As System.Windows.Forms.Label
    Friend WithEvents lblDllGarnoBex As System.Windows.Forms.Label
    Friend WithEvents lblDllScralb As System.Windows.Forms.Label
    Friend WithEvents lblNrOfDevices As System.Windows.Forms.Label
    Friend WithEvents btnCloseW As System.Windows.Forms.Button
End Class
