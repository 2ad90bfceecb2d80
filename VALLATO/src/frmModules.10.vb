Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form


    Friend WithEvents btn53Eco11WLoadSettingsPageEntry As Button
End Class
