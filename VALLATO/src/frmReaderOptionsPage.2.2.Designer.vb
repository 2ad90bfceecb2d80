Partial Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    Friend WithEvents grpReaderSpare As GroupBox
    Friend WithEvents grpReaderOptionsPageDevInfo As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label19 As Label
End Class
