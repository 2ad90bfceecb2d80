Imports Mono.Data.Sqlite

''' <summary>J1: the program starts with its three panels and the texts of the database's language.</summary>
Public Class StartTests

    <Fact>
    Public Sub TheMainWindowShowsItsPanelsTheCatalogueAndTheDatabaseTexts()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()

        Assert.True(Eval(Function() main.serial.Visible AndAlso main.modules.Visible AndAlso main.details.Visible))
        Assert.Same(main, Eval(Function() main.modules.MdiParent))

        Using db As New SqliteConnection("Data Source=" & IO.Path.Combine(TheProgram.Folder, "AVEBus.mdb"))
            db.Open()
            Dim devices As Long = CLng(New SqliteCommand("SELECT COUNT(*) FROM qPannelli", db).ExecuteScalar())
            Dim language As Integer = CInt(New SqliteCommand("SELECT Parametro FROM InitConf WHERE ID = 1", db).ExecuteScalar())
            Dim caption As String = CStr(New SqliteCommand("SELECT TestoL" & language & " FROM LinguaMenu WHERE ID = 6", db).ExecuteScalar())

            Assert.Equal(devices, CLng(Eval(Function() main.modules.dgwPanels.Rows.Count)))
            Assert.Equal(caption, Eval(Function() main.RiposizionaMnu.Text))
        End Using
    End Sub

End Class
