<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomMessageBox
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
        Me.lblLine1 = New System.Windows.Forms.Label()
        Me.lblLine2 = New System.Windows.Forms.Label()
        Me.lblLine3 = New System.Windows.Forms.Label()
        Me.lblLine4 = New System.Windows.Forms.Label()
        Me.lblLine5 = New System.Windows.Forms.Label()
        Me.btnCustom1 = New System.Windows.Forms.Button()
        Me.btnCustom2 = New System.Windows.Forms.Button()
        Me.btnCustom3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblLine1
        '
        Me.lblLine1.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblLine1.Location = New System.Drawing.Point(12, 12)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New System.Drawing.Size(496, 40)
        Me.lblLine1.TabIndex = 0
        Me.lblLine1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLine2
        '
        Me.lblLine2.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblLine2.Location = New System.Drawing.Point(12, 56)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Size = New System.Drawing.Size(496, 40)
        Me.lblLine2.TabIndex = 1
        Me.lblLine2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLine3
        '
        Me.lblLine3.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblLine3.Location = New System.Drawing.Point(12, 100)
        Me.lblLine3.Name = "lblLine3"
        Me.lblLine3.Size = New System.Drawing.Size(496, 40)
        Me.lblLine3.TabIndex = 2
        Me.lblLine3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLine4
        '
        Me.lblLine4.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblLine4.Location = New System.Drawing.Point(12, 144)
        Me.lblLine4.Name = "lblLine4"
        Me.lblLine4.Size = New System.Drawing.Size(496, 40)
        Me.lblLine4.TabIndex = 3
        Me.lblLine4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLine5
        '
        Me.lblLine5.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblLine5.Location = New System.Drawing.Point(12, 188)
        Me.lblLine5.Name = "lblLine5"
        Me.lblLine5.Size = New System.Drawing.Size(496, 40)
        Me.lblLine5.TabIndex = 4
        Me.lblLine5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCustom1
        '
        Me.btnCustom1.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCustom1.Location = New System.Drawing.Point(90, 240)
        Me.btnCustom1.Name = "btnCustom1"
        Me.btnCustom1.Size = New System.Drawing.Size(100, 30)
        Me.btnCustom1.TabIndex = 5
        Me.btnCustom1.UseVisualStyleBackColor = True
        '
        'btnCustom2
        '
        Me.btnCustom2.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCustom2.Location = New System.Drawing.Point(210, 240)
        Me.btnCustom2.Name = "btnCustom2"
        Me.btnCustom2.Size = New System.Drawing.Size(100, 30)
        Me.btnCustom2.TabIndex = 6
        Me.btnCustom2.UseVisualStyleBackColor = True
        '
        'btnCustom3
        '
        Me.btnCustom3.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCustom3.Location = New System.Drawing.Point(330, 240)
        Me.btnCustom3.Name = "btnCustom3"
        Me.btnCustom3.Size = New System.Drawing.Size(100, 30)
        Me.btnCustom3.TabIndex = 7
        Me.btnCustom3.UseVisualStyleBackColor = True
        '
        'frmCustomMessageBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(520, 284)
        Me.Controls.Add(Me.btnCustom3)
        Me.Controls.Add(Me.btnCustom2)
        Me.Controls.Add(Me.btnCustom1)
        Me.Controls.Add(Me.lblLine5)
        Me.Controls.Add(Me.lblLine4)
        Me.Controls.Add(Me.lblLine3)
        Me.Controls.Add(Me.lblLine2)
        Me.Controls.Add(Me.lblLine1)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomMessageBox"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLine1 As System.Windows.Forms.Label
    Friend WithEvents lblLine2 As System.Windows.Forms.Label
    Friend WithEvents lblLine3 As System.Windows.Forms.Label
    Friend WithEvents lblLine4 As System.Windows.Forms.Label
    Friend WithEvents lblLine5 As System.Windows.Forms.Label
    Friend WithEvents btnCustom1 As System.Windows.Forms.Button
    Friend WithEvents btnCustom2 As System.Windows.Forms.Button
    Friend WithEvents btnCustom3 As System.Windows.Forms.Button
End Class
