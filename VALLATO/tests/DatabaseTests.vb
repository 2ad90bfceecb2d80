Imports System.IO

''' <summary>
''' The device and plant logs, the stored bus frames, the reports: the Database and Rapporti menus
''' and the windows they open, through the program's TableAdapters and its inline SQL. The log
''' items and Rapporti are hidden by the designer until the service login shows them; their menu
''' items are clicked whether shown or not.
''' </summary>
Public Class DatabaseTests

    ''' <summary>
    ''' The device log's header line, written as it appears in the file. Each name is padded to its
    ''' width in logWidths, and four-letter names with no spaces, such as "Send", fill a width of 2
    ''' plus the two spaces Row adds. That makes the line exactly as wide as the Border lines around
    ''' it. The export check compares files line by line, so any change here must keep this
    ''' alignment.
    ''' </summary>
    Private Const LogHeader As String = "| Data Programmazione | Mittente e Destinatario del messaggio                        | Messaggio completo (Senza CRC)                                   |Send|SAdd|Dest|DAdd| UABC |MTyp| Indirizzi canali | Funzioni canali  | Parametro 1      | Parametro 2      | Parametro 3      | Parametro 4      | Parametro 5      | Parametro 6      | ID |"
    ''' <summary>
    ''' One width per device log column, 18 in all. Row indexes this by the position of each value,
    ''' so a row may carry at most this many values; each row in LogFile carries exactly 18.
    ''' </summary>
    Private ReadOnly logWidths As Integer() = {19, 60, 64, 2, 2, 2, 2, 4, 2, 16, 16, 16, 16, 16, 16, 16, 16, 2}
    ''' <summary>
    ''' One width per plant log column, 15 in all, matching the 15 values of each PlantFile row, the
    ''' header row included.
    ''' </summary>
    Private ReadOnly plantWidths As Integer() = {5, 19, 11, 3, 3, 3, 40, 80, 80, 80, 80, 80, 80, 40, 80}

    ''' <summary>A table of the log files: "| a | b |" with each value padded to its column.</summary>
    Private Shared Function Row(ByVal widths As Integer(), ByVal ParamArray values As String()) As String
        ' PadRight only pads and never cuts, so a value longer than its width widens that cell and
        ' no longer lines up with Border. Worked: widths {5, 3} and values "ab", "c" give "| ab
        ' | c   |".
        Return "| " & String.Join(" | ", values.Select(Function(v, i) v.PadRight(widths(i)))) & " |"
    End Function

    Private Shared Function Border(ByVal widths As Integer()) As String
        ' Each column gets w + 2 dashes: the value's width plus the one space Row puts on each
        ' side. Worked: widths {2, 4} give "+----+------+", exactly as wide as Row's cells for
        ' those widths.
        Return "+" & String.Join("+", widths.Select(Function(w) New String("-"c, w + 2))) & "+"
    End Function

    ''' <summary>
    ''' A whole device log as the export is expected to write it: border, header, border, two rows,
    ''' border. The second row leaves most channel and parameter columns empty, and Row pads them
    ''' with spaces.
    ''' </summary>
    Private Function LogFile() As String()
        Return {Border(logWidths), LogHeader, Border(logWidths),
                Row(logWidths, "14/12/2026 10:00:00", "Da Tipo 0 a Tipo 3", "68 1A 21 01 03 99 04 24 02 02 04 21 01 22 02 00 01 01 00", "0", "01", "3", "21", "0424", "0D", "21 22", "01 02", "00 01", "01 00", "", "", "", "", "41"),
                Row(logWidths, "14/12/2026 10:05:00", "Da Tipo 0 a Tipo 6", "68 0D 31 01 06 99 00 21 01 02 01 31 01 00", "0", "01", "6", "31", "0021", "0D", "31", "01", "00", "", "", "", "", "", "05"),
                Border(logWidths)}
    End Function

    ''' <summary>
    ''' The plant rows carry as IDLog the IDs the database gave the device log rows, so they can
    ''' only be built after that import: two channels under idLogs(0) and one under idLogs(1). The
    ''' log manager test relies on this split when it counts the plant rows left after a delete.
    ''' </summary>
    Private Function PlantFile(ByVal idLogs As Integer()) As String()
        Return {Border(plantWidths),
                Row(plantWidths, {"IDLog", "Data Programmazione", "Dispositivo", "Ind", "Can", "Fun", "Descrizione Funzione", "Parametro 1", "Parametro 2", "Parametro 3", "Parametro 4", "Parametro 5", "Parametro 6", "Descrizione Modalità Uso", "Stringa di programmazione completa"}),
                Border(plantWidths),
                Row(plantWidths, {idLogs(0).ToString(), "14/12/2026 10:00:00", "442ABT4R2", "21", "1", "1", "Luce", "Tempo 0", "Modo 1", "", "", "", "", "Luci soggiorno", "68 1A 21 01 03 99 04 24 02 02 04 21 01 22 02 00 01 01 00"}),
                Row(plantWidths, {idLogs(0).ToString(), "14/12/2026 10:00:00", "442ABT4R2", "22", "2", "2", "Luce", "Tempo 1", "Modo 0", "", "", "", "", "Luci cucina", "68 1A 21 01 03 99 04 24 02 02 04 21 01 22 02 00 01 01 00"}),
                Row(plantWidths, {idLogs(1).ToString(), "14/12/2026 10:05:00", "44xABTM03B", "31", "1", "1", "Termostato", "Inverno", "", "", "", "", "", "Camera", "68 0D 31 01 06 99 00 21 01 02 01 31 01 00"}),
                Border(plantWidths)}
    End Function

    ''' <summary>
    ''' Database > Importa LOG: the device log, then the plant log whose IDLog are the IDs the device
    ''' log rows got. Returns those IDs.
    ''' </summary>
    Private Function ImportLogs(ByVal logPath As String, ByVal plantPath As String) As Integer()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        ' Written before the click so the file exists when the first dialog is answered.
        File.WriteAllLines(logPath, LogFile())
        ' One click of Importa LOG asks for two files in turn, the device log first and the plant
        ' log second. The click is posted, and the lines after it answer each dialog as it comes.
        Post(Sub() main.ImportaLOGMnu.PerformClick())
        AnswerFileDialog(logPath)
        ' Waiting for exactly 2 rows means the table holds only this import's rows, so MIN and MAX
        ' below are their two IDs, the lower one first.
        Assert.True(WaitUntil(Function() CLng(Scalar("SELECT COUNT(*) FROM LogMessaggi")) = 2))
        Dim ids As Integer() = {CInt(Scalar("SELECT MIN(ID) FROM LogMessaggi")), CInt(Scalar("SELECT MAX(ID) FROM LogMessaggi"))}
        ' Written while the second dialog waits, since the plant rows need the IDs just read.
        File.WriteAllLines(plantPath, PlantFile(ids))
        AnswerFileDialog(plantPath)
        ' 3 is the number of plant rows PlantFile writes.
        Assert.True(WaitUntil(Function() CLng(Scalar("SELECT COUNT(*) FROM LogImpianto")) = 3))
        Return ids
    End Function

    <Fact>
    Public Sub TheLogsImportedFromFilesAreExportedAsTheyWereAndDeletedAll()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim logIn As String = TempFile("imported.log"), plantIn As String = TempFile("imported.pln")
        Dim logOut As String = TempFile("exported.log"), plantOut As String = TempFile("exported.pln")

        Dim ids As Integer() = ImportLogs(logIn, plantIn)
        ' Only the plant log's count is reported, here its 3 rows.
        Assert.Equal("Righe importate: 3 nel log dell'impianto", ShownMessage())
        ' Each device log row names its device from the catalogue (Pannelli, PannID).
        Assert.Equal("442ABT4R2-2R V1 - Comando luci 2 relè", CStr(Scalar("SELECT DescrDispositivo FROM LogMessaggi WHERE ID = " & ids(0))))

        ' The export asks for its two target files in the same order as the import: device log,
        ' then plant log.
        Post(Sub() main.EsportaLOGMnu.PerformClick())
        AnswerFileDialog(logOut)
        AnswerFileDialog(plantOut)
        ' Compared line by line, so the export must give back borders, padding, header and every
        ' value exactly.
        Assert.Equal(File.ReadAllLines(logIn), File.ReadAllLines(logOut))
        Assert.Equal(File.ReadAllLines(plantIn), File.ReadAllLines(plantOut))

        ' Run rather than Post: this command opens no file dialog, only the message read on the
        ' next line.
        Run(Sub() main.CancellaLOGMnu.PerformClick())
        Assert.Equal("Righe cancellate: 3 nel log dell'impianto (log impianto)", ShownMessage())
        ' One command empties both tables, although its message names only the plant rows.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM LogMessaggi")) + CLng(Scalar("SELECT COUNT(*) FROM LogImpianto")))

        ' Nothing left to export: no file dialog, the program says so in its message box.
        Run(Sub() main.EsportaLOGMnu.PerformClick())
        Assert.Equal("Nessun dato di impianto da esportare.", ShownMessage())
        PressOk()
        ' Nothing shown after OK: the click raised no further message.
        Assert.Null(ShownMessage())
    End Sub

    <Fact>
    Public Sub AFileWithoutTheLogHeaderIsRefusedAndTheLogIsLeftEmpty()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        Dim wrong As String = TempFile("wrong.log")
        ' Three lines with neither a log header nor log rows.
        File.WriteAllLines(wrong, {"+----+", "| not a log |", "+----+"})

        Post(Sub() main.ImportaLOGMnu.PerformClick())
        AnswerFileDialog(wrong)
        ' The device log is refused with a message, yet the same click still asks for the plant
        ' log, so the second dialog is answered with the same file.
        Assert.True(WaitUntil(Function() ShownMessage() = "Il file non contiene righe di log dei dispositivi."))
        AnswerFileDialog(wrong)
        Assert.True(WaitUntil(Function() ShownMessage() = "Il file non contiene righe di log dell'impianto."))
        ' Neither refusal writes a row to either table.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM LogMessaggi")) + CLng(Scalar("SELECT COUNT(*) FROM LogImpianto")))
        ' Closes the last message so none is left open.
        PressOk()
    End Sub

    <Fact>
    Public Sub TheLogManagerListsTheProgrammedDevicesAndDeletesTheOneSelectedWhenConfirmed()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        ' Leaves 2 device log rows and 3 plant rows.
        Dim ids As Integer() = ImportLogs(TempFile("imported.log"), TempFile("imported.pln"))

        Run(Sub() main.GestisciLOGmnu.PerformClick())
        Dim grid As DataGridView = main.logmanage.dgwLog
        Assert.True(Eval(Function() main.logmanage.Visible))
        ' The grid lists the device log rows, not the plant rows, hence 2.
        Assert.Equal(2, Eval(Function() grid.Rows.Count))
        Run(Sub() grid.Rows(0).Selected = True)
        ' The ID is read from the grid instead of taken from ids, since the test does not fix the
        ' grid's order; the plant count check below accepts either row.
        Dim selected As Integer = Eval(Function() CInt(grid.Rows(0).Cells("ID").Value))

        Post(Sub() main.logmanage.btnDelete.PerformClick())
        ' The confirmation names the selected row's ID; the second argument reports the message
        ' actually shown if the wait fails.
        Assert.True(WaitUntil(Function() ShownMessage() = "Cancellare il log selezionato? (ID " & selected & ")"), ShownMessage())
        PressOk()
        Assert.True(WaitUntil(Function() grid.Rows.Count = 1))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM LogMessaggi WHERE ID = " & selected)))
        ' Deleting a device log row also removes the plant rows whose IDLog is its ID.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM LogImpianto WHERE IDLog = " & selected)))
        ' Worked: deleting ids(0) removes its two plant rows and leaves 1; deleting ids(1) removes
        ' one and leaves 2.
        Assert.Equal(If(selected = ids(0), 1L, 2L), CLng(Scalar("SELECT COUNT(*) FROM LogImpianto")))

        ' Cancel keeps the record.
        Post(Sub() main.logmanage.btnDelete.PerformClick())
        ' Any message will do here: it is the confirmation for the one remaining row.
        Assert.True(WaitUntil(Function() ShownMessage() IsNot Nothing))
        Click(main.MsgBox1.btnCancel)
        ' After Cancel the remaining device row is still stored.
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM LogMessaggi")))
        Click(main.logmanage.btnClose)
    End Sub

    ' The frames of a read stored while the status label says so, shown, put back in the sniffer, deleted.
    <Fact>
    Public Sub StoredFramesAreShownPutBackInTheSnifferAndDeleted()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        ' The Gateway is disposed when the Using ends, after the Finally has disconnected.
        Using gw As New Gateway()
            ConnectLan()
            Try
                ' Starts from an empty Sniffer table so every count below covers only this test's
                ' frames.
                Run(Sub() main.CancellaMessaggiMnu.PerformClick())
                ' StripLabel2 toggles storing, and its text names the state after the click; this
                ' first click turns storing on.
                Run(Sub() main.StripLabel2.PerformClick())
                Assert.Equal("Messaggi intercettati memorizzati", Eval(Function() main.StripLabel2.Text))
                ReadTheDeviceInProgrammingMode()
                Run(Sub() main.StripLabel2.PerformClick())
                Assert.Equal("Memorizza i messaggi intercettati", Eval(Function() main.StripLabel2.Text))
                ReadTheDeviceInProgrammingMode()
                ' 3 rows: the frames of the first read only, since the second read ran with
                ' storing off.
                Assert.Equal(3L, CLng(Scalar("SELECT COUNT(*) FROM Sniffer")))
                ' SQL's || joins the columns of the first stored frame into one string, so a
                ' single comparison checks the whole frame, its header, data and CRC parts, both
                ' addresses, the type and the length.
                Assert.Equal("68 07 FF 00 F0 89 FC EC|68 07 FF 00 F0|89|FC EC|00|FF|0D|8", CStr(Scalar("SELECT Stringa || '|' || Header || '|' || Dati || '|' || CRC || '|' || EmitterA || '|' || DestinationA || '|' || TipoMsg || '|' || Lunghezza FROM Sniffer ORDER BY IDMsg LIMIT 1")))

                ' Database > Salva Messaggi shows them.
                Run(Sub() main.MessaggiIntercettati.PerformClick())
                Assert.True(Eval(Function() main.myReport.Visible))
                ' The window's count matches the 3 stored rows.
                Assert.Equal("3 AVEBus Frames in DB", Eval(Function() main.myReport.lblMessagesInDB.Text))
                Assert.Contains("68 14 00 21 03 91 04 24 02 02 04 21 01 22 02 00 01 01 00 EE BB", Eval(Function() main.myReport.txtMessages.Text))
                Click(main.myReport.btnClose)

                Run(Sub() main.ImportaMessaggiMnu.PerformClick())
                ' The list holds other lines besides frames, so only lines starting with "68" are
                ' compared; the three stored frames come back in this order.
                Assert.Equal({"68 14 00 21 03 91 04 24 02 02 04 21 01 22 02 00 01 01 00 EE BB", "68 0D 00 21 03 42 1A 01 04 24 17 01 F5 41", "68 07 FF 00 F0 89 FC EC"},
                             Rows(main.messages.lstMsgV).Where(Function(t) t.StartsWith("68")))

                Run(Sub() main.CancellaMessaggiMnu.PerformClick())
                Assert.Equal("Righe cancellate: 3 messaggi memorizzati", ShownMessage())
                Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM Sniffer")))
                ' Nothing stored: the sniffer list is left as it is.
                Run(Sub() main.ImportaMessaggiMnu.PerformClick())
                Assert.Equal("Non vi sono messaggi memorizzati.", ShownMessage())
                ' The 6 items already in the list, the three frames among them, stay after the
                ' refused import.
                Assert.Equal(6, Eval(Function() main.messages.lstMsgV.Items.Count))
                PressOk()
            Finally
                ' Disconnects even when an assertion fails, so later tests start offline.
                DisconnectLan()
            End Try
        End Using
    End Sub

    ' Rapporti, each report in the report window with its data.
    <Fact>
    Public Sub TheReportsShowTheProgrammedDevicesTheStoredFramesAndThePlantSummary()
        Dim main As VALLATO.frmMainMDI = TheProgram.Main()
        ' One report window serves every report, so its title and label show which one is open.
        Dim report As VALLATO.frmReport = main.myReport
        ' 2 device rows and 3 plant rows, the counts the first two reports show.
        ImportLogs(TempFile("imported.log"), TempFile("imported.pln"))

        Run(Sub() main.DispositiviProgrammatiMnu.PerformClick())
        Assert.Equal("DISPOSITIVI PROGRAMMATI", Eval(Function() report.Text))
        Assert.Equal("2 Programmed Devices in DB", Eval(Function() report.lblMessagesInDB.Text))
        Assert.Contains("68 0D 31 01 06 99 00 21 01 02 01 31 01 00", Eval(Function() report.txtMessages.Text))
        ' One report at a time: the menu is back when the window is closed.
        Assert.False(Eval(Function() main.RiassuntivoImpiantoMnu.Enabled))
        Click(report.btnClose)
        ' Closing the window both hides it and enables the menu again.
        Assert.True(Eval(Function() main.RiassuntivoImpiantoMnu.Enabled AndAlso Not report.Visible))

        Run(Sub() main.RiassuntivoImpiantoMnu.PerformClick())
        Assert.Equal("RIASSUNTIVO IMPIANTO", Eval(Function() report.Text))
        Assert.Equal("3 Plant Channels in DB", Eval(Function() report.lblMessagesInDB.Text))
        ' The summary line pairs the device code with the channel's use description, here the
        ' plant row "Luci cucina".
        Assert.Contains("442ABT4R2  - Luci cucina", Eval(Function() report.txtMessages.Text))
        Click(report.btnClose)

        Run(Sub() main.MessaggiIntercettatiMnu.PerformClick())
        Assert.Equal("MESSAGGI INTERCETTATI", Eval(Function() report.Text))
        ' The expected count is read from Sniffer itself, so the check holds whatever frames are
        ' stored when it runs.
        Assert.Equal(Scalar("SELECT COUNT(*) FROM Sniffer") & " AVEBus Frames in DB", Eval(Function() report.lblMessagesInDB.Text))
        Click(report.btnClose)
    End Sub

End Class
