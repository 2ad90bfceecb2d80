Partial Class frmModules
    Inherits System.Windows.Forms.Form

End Class
