<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPassword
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
        Me.txPassWrd = New System.Windows.Forms.TextBox()
        Me.btnPassword = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txPassWrd
        '
        Me.txPassWrd.Location = New System.Drawing.Point(75, 13)
        Me.txPassWrd.Name = "txPassWrd"
        Me.txPassWrd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txPassWrd.Size = New System.Drawing.Size(134, 20)
        Me.txPassWrd.TabIndex = 1
        Me.txPassWrd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txPassWrd.UseSystemPasswordChar = True
        '
        'btnPassword
        '
        Me.btnPassword.Font = New System.Drawing.Font("Neuropol X Rg", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPassword.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnPassword.Location = New System.Drawing.Point(102, 46)
        Me.btnPassword.Name = "btnPassword"
        Me.btnPassword.Size = New System.Drawing.Size(75, 23)
        Me.btnPassword.TabIndex = 2
        Me.btnPassword.Text = "OK"
        Me.btnPassword.UseVisualStyleBackColor = True
        '
        'FrmPassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(284, 81)
        Me.Controls.Add(Me.btnPassword)
        Me.Controls.Add(Me.txPassWrd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Location = New System.Drawing.Point(800, 800)
        Me.MaximumSize = New System.Drawing.Size(300, 120)
        Me.MinimumSize = New System.Drawing.Size(300, 120)
        Me.Name = "FrmPassword"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INSERT PASSWORD"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txPassWrd As System.Windows.Forms.TextBox
    Friend WithEvents btnPassword As System.Windows.Forms.Button
End Class
