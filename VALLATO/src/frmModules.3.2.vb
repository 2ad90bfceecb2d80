Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

End Class
