<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlantKeyAssignment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlantKeyAssignment))
        Me.btnPlantKeyAssignmentAbort = New System.Windows.Forms.Button()
        Me.btnPlantKeyAssignmentExit = New System.Windows.Forms.Button()
        Me.btnPlantKeyAssignmentStart = New System.Windows.Forms.Button()
        Me.lblPlantKeyAssignmentAbortgResult = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnPlantKeyAssignmentAbort
        '
        Me.btnPlantKeyAssignmentAbort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlantKeyAssignmentAbort.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPlantKeyAssignmentAbort.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnPlantKeyAssignmentAbort.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnPlantKeyAssignmentAbort.Location = New System.Drawing.Point(632, 367)
        Me.btnPlantKeyAssignmentAbort.Name = "btnPlantKeyAssignmentAbort"
        Me.btnPlantKeyAssignmentAbort.Size = New System.Drawing.Size(153, 25)
        Me.btnPlantKeyAssignmentAbort.TabIndex = 64
        Me.btnPlantKeyAssignmentAbort.Text = "Interrompi"
        Me.btnPlantKeyAssignmentAbort.UseVisualStyleBackColor = False
        Me.btnPlantKeyAssignmentAbort.Visible = False
        '
        'btnPlantKeyAssignmentExit
        '
        Me.btnPlantKeyAssignmentExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlantKeyAssignmentExit.BackColor = System.Drawing.Color.Black
        Me.btnPlantKeyAssignmentExit.BackgroundImage = CType(resources.GetObject("btnPlantKeyAssignmentExit.BackgroundImage"), System.Drawing.Image)
        Me.btnPlantKeyAssignmentExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPlantKeyAssignmentExit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnPlantKeyAssignmentExit.FlatAppearance.BorderSize = 0
        Me.btnPlantKeyAssignmentExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPlantKeyAssignmentExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPlantKeyAssignmentExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlantKeyAssignmentExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPlantKeyAssignmentExit.Location = New System.Drawing.Point(737, 321)
        Me.btnPlantKeyAssignmentExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPlantKeyAssignmentExit.Name = "btnPlantKeyAssignmentExit"
        Me.btnPlantKeyAssignmentExit.Size = New System.Drawing.Size(48, 48)
        Me.btnPlantKeyAssignmentExit.TabIndex = 63
        Me.btnPlantKeyAssignmentExit.UseVisualStyleBackColor = False
        '
        'btnPlantKeyAssignmentStart
        '
        Me.btnPlantKeyAssignmentStart.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnPlantKeyAssignmentStart.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnPlantKeyAssignmentStart.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnPlantKeyAssignmentStart.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.btnPlantKeyAssignmentStart.Location = New System.Drawing.Point(268, 298)
        Me.btnPlantKeyAssignmentStart.Name = "btnPlantKeyAssignmentStart"
        Me.btnPlantKeyAssignmentStart.Size = New System.Drawing.Size(302, 37)
        Me.btnPlantKeyAssignmentStart.TabIndex = 65
        Me.btnPlantKeyAssignmentStart.Text = "Start"
        Me.btnPlantKeyAssignmentStart.UseVisualStyleBackColor = False
        '
        'lblPlantKeyAssignmentAbortgResult
        '
        Me.lblPlantKeyAssignmentAbortgResult.BackColor = System.Drawing.Color.Transparent
        Me.lblPlantKeyAssignmentAbortgResult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlantKeyAssignmentAbortgResult.ForeColor = System.Drawing.Color.Red
        Me.lblPlantKeyAssignmentAbortgResult.Location = New System.Drawing.Point(268, 374)
        Me.lblPlantKeyAssignmentAbortgResult.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPlantKeyAssignmentAbortgResult.Name = "lblPlantKeyAssignmentAbortgResult"
        Me.lblPlantKeyAssignmentAbortgResult.Size = New System.Drawing.Size(302, 18)
        Me.lblPlantKeyAssignmentAbortgResult.TabIndex = 66
        Me.lblPlantKeyAssignmentAbortgResult.Text = "XXXXX"
        Me.lblPlantKeyAssignmentAbortgResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmPlantKeyAssignment
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(794, 411)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblPlantKeyAssignmentAbortgResult)
        Me.Controls.Add(Me.btnPlantKeyAssignmentStart)
        Me.Controls.Add(Me.btnPlantKeyAssignmentAbort)
        Me.Controls.Add(Me.btnPlantKeyAssignmentExit)
        Me.Location = New System.Drawing.Point(185, 165)
        Me.MaximumSize = New System.Drawing.Size(810, 450)
        Me.MinimumSize = New System.Drawing.Size(810, 450)
        Me.Name = "frmPlantKeyAssignment"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Plant Key Assignment"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPlantKeyAssignmentAbort As System.Windows.Forms.Button
    Friend WithEvents btnPlantKeyAssignmentExit As System.Windows.Forms.Button
    Friend WithEvents btnPlantKeyAssignmentStart As System.Windows.Forms.Button
    Friend WithEvents lblPlantKeyAssignmentAbortgResult As System.Windows.Forms.Label
End Class
