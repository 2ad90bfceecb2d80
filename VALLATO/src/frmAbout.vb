Public Class frmAbout

    ''' <summary>
    ''' The main form fills the labels (updateLanguage and InformazioniMnu_Click) and shows this
    ''' single instance each time, so the window is hidden rather than closed.
    ''' </summary>
    Private Sub btnCloseW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseW.Click
        Me.Hide()
    End Sub

End Class
