''' <summary>The program starts with its three panels and the texts of the database's language.</summary>
Public Class StartTests

    <Fact>
    Public Sub TheMainWindowShowsItsPanelsTheCatalogueAndTheDatabaseTexts()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()

        ' Eval reads the three panels on the program's UI thread, and the modules panel must also
        ' be a child window of the main window.
        Assert.True(Eval(Function() main.serial.Visible AndAlso main.modules.Visible AndAlso main.details.Visible))
        Assert.Same(main, Eval(Function() main.modules.MdiParent))

        Dim devices As Long = CLng(Scalar("SELECT COUNT(*) FROM qPannelli"))
        Dim language As Integer = CInt(Scalar("SELECT Parametro FROM InitConf WHERE ID = 1"))
        ' The caption column is picked by the language number stored in InitConf, so a stored 2
        ' reads column TestoL2.
        Dim caption As String = CStr(Scalar("SELECT TestoL" & language & " FROM LinguaMenu WHERE ID = 6"))

        Assert.Equal(devices, CLng(Eval(Function() main.modules.dgwPanels.Rows.Count)))
        Assert.Equal(caption, Eval(Function() main.RiposizionaMnu.Text))
    End Sub

End Class
