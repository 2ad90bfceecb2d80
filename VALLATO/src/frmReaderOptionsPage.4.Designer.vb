Partial Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbCampanelloDelay As ComboBox
    Friend WithEvents cmbCartaPresenteDelay As ComboBox
    Friend WithEvents Label1 As Label
End Class
