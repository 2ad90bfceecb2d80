<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmABT4R2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmABT4R2))
        Me.pboxImageABT4R2 = New System.Windows.Forms.PictureBox()
        Me.pnlImageABT4R2 = New System.Windows.Forms.Panel()
        Me.lblABT4R2InfoLine3 = New System.Windows.Forms.Label()
        Me.lblABT4R2InfoLine2 = New System.Windows.Forms.Label()
        Me.lblABT4R2InfoLine1 = New System.Windows.Forms.Label()
        Me.lblABT4R2ActualConfig = New System.Windows.Forms.Label()
        Me.ABT4R2Title = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.pboxImageABT4R2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlImageABT4R2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pboxImageABT4R2
        '
        Me.pboxImageABT4R2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        resources.ApplyResources(Me.pboxImageABT4R2, "pboxImageABT4R2")
        Me.pboxImageABT4R2.Name = "pboxImageABT4R2"
        Me.pboxImageABT4R2.TabStop = False
        '
        'pnlImageABT4R2
        '
        Me.pnlImageABT4R2.Controls.Add(Me.lblABT4R2InfoLine3)
        Me.pnlImageABT4R2.Controls.Add(Me.lblABT4R2InfoLine2)
        Me.pnlImageABT4R2.Controls.Add(Me.lblABT4R2InfoLine1)
        Me.pnlImageABT4R2.Controls.Add(Me.lblABT4R2ActualConfig)
        Me.pnlImageABT4R2.Controls.Add(Me.ABT4R2Title)
        Me.pnlImageABT4R2.Controls.Add(Me.pboxImageABT4R2)
        resources.ApplyResources(Me.pnlImageABT4R2, "pnlImageABT4R2")
        Me.pnlImageABT4R2.Name = "pnlImageABT4R2"
        '
        'lblABT4R2InfoLine3
        '
        Me.lblABT4R2InfoLine3.BackColor = System.Drawing.Color.Black
        Me.lblABT4R2InfoLine3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblABT4R2InfoLine3, "lblABT4R2InfoLine3")
        Me.lblABT4R2InfoLine3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblABT4R2InfoLine3.Name = "lblABT4R2InfoLine3"
        '
        'lblABT4R2InfoLine2
        '
        Me.lblABT4R2InfoLine2.BackColor = System.Drawing.Color.Black
        Me.lblABT4R2InfoLine2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblABT4R2InfoLine2, "lblABT4R2InfoLine2")
        Me.lblABT4R2InfoLine2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblABT4R2InfoLine2.Name = "lblABT4R2InfoLine2"
        '
        'lblABT4R2InfoLine1
        '
        Me.lblABT4R2InfoLine1.BackColor = System.Drawing.Color.Black
        Me.lblABT4R2InfoLine1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblABT4R2InfoLine1, "lblABT4R2InfoLine1")
        Me.lblABT4R2InfoLine1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblABT4R2InfoLine1.Name = "lblABT4R2InfoLine1"
        '
        'lblABT4R2ActualConfig
        '
        Me.lblABT4R2ActualConfig.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.lblABT4R2ActualConfig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblABT4R2ActualConfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.lblABT4R2ActualConfig, "lblABT4R2ActualConfig")
        Me.lblABT4R2ActualConfig.ForeColor = System.Drawing.Color.MediumSpringGreen
        Me.lblABT4R2ActualConfig.Name = "lblABT4R2ActualConfig"
        '
        'ABT4R2Title
        '
        resources.ApplyResources(Me.ABT4R2Title, "ABT4R2Title")
        Me.ABT4R2Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ABT4R2Title.Name = "ABT4R2Title"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frmABT4R2
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Controls.Add(Me.pnlImageABT4R2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmABT4R2"
        Me.ShowIcon = False
        CType(Me.pboxImageABT4R2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlImageABT4R2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents pboxImageABT4R2 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlImageABT4R2 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ABT4R2Title As System.Windows.Forms.Label
    Friend WithEvents lblABT4R2ActualConfig As System.Windows.Forms.Label
    Friend WithEvents lblABT4R2InfoLine3 As System.Windows.Forms.Label
    Friend WithEvents lblABT4R2InfoLine2 As System.Windows.Forms.Label
    Friend WithEvents lblABT4R2InfoLine1 As System.Windows.Forms.Label
End Class
