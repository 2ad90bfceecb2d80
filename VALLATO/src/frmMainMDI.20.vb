' Moves AVEbus programming logs between fixed-width text tables and the Jet database behind the
' main form. The importers let the user pick a file, empty the target table, and identify the
' layout from the header on the second line. They then cut each data row into fields by column
' offset, insert one record per row and refill the matching table adapter on AveBusDataSet. The
' message-log importer turns each row's panel ID into a localized device name through
' sqlLoadDevice. addDescription holds, behind its UABC check, insert logic for the per-channel
' ProgLog entries. Values pasted into SQL text go through sqlQuote; the plant importer binds
' positional parameters instead.
Imports System.IO
Imports System.IO.Ports
Imports System.Globalization
Imports System.Management
Imports AVEbus
Imports AquaGauge

Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

#Region "AVEBUS 3.0.2 funzioni accesorie"

    ' +---------------------+--------------------------------------------------------------+------------------------------------------------------------------+----+----+----+----+------+----+------------------+------------------+------------------+------------------+------------------+------------------+------------------+------------------+----+
    ' | Data Programmazione | Mittente e Destinatario del messaggio                        | Messaggio completo (Senza CRC)                                   |Send|SAdd|Dest|DAdd| UABC |MTyp| Indirizzi canali | Funzioni canali  | Parametro 1      | Parametro 2      | Parametro 3      | Parametro 4      | Parametro 5      | Parametro 6      | ID |
    ' +---------------------+--------------------------------------------------------------+------------------------------------------------------------------+----+----+----+----+------+----+------------------+------------------+------------------+------------------+------------------+------------------+------------------+------------------+----+
    ' | 16/05/2011 14:12:53 | PC (-> (ABT43D01GH) From Light controller 1x3A (Driver I.C.) | FF 02 21 00 32 0A 43 F3 90 00 06 01 01 05 02 00 0D 00 00 00 38 0D | 10 | 02 | 10 | 01 | 0043 | 09 |   33             |    05            |    02            |   00             |    0D            | N.A.             |    00            |    00            | 60 |
    ' | 13/05/2011 19:08:16 | PC (-> (ABT1) From Puls. sensor 6 tast. AVE Step            | FF 02 21 00 06 00 00 41 83 00 02 02 01 00 30 71 00 12 06 00 00 47 |  2 |  6 | 33 |  1 | 4183 | 23 | 2  1  4  3' Int. | 00  05  03  12   | 00     00    64  0E | 00   00     00 40 | 00   00    80 F0 | 00   00    02  01 | 00    00     04  02 | N.A.             | 49 |
    ' +---------------------+--------------------------------------------------------------+------------------------------------------------------------------+----+----+----+----+------+----+------------------+------------------+------------------+------------------+------------------+------------------+------------------+------------------+----+
    ' | 16/05/2011 17:32:10 | PC (-> (ABT43D03GH) From Light controller 3x3A (Driver I.C.) | FF 02 21 00 36 0A 43 F3 90 00 0D 03 03 05 00 03 02 04 05 07 54 0D 00 06 07 08 07 08 |254 |   |254 |01 |   33 |   |  3   0  0  4     53     43     03       0D       00       02       07       08       |60 | | |
    ' | 16/05/2011 14:13:07 | PC ( ABT43D01GH) From Light controller 1x3A (Driver I.C.)   | FF 02 21 00 30 0A 43 F3 90 00 04 01 01 06 02 00 18 00 1F 00 18 9C | 10 | 02 | 10 | 01 | 0043 | 08 |   31             |    06            |    02            |   00             |    18            | N.A.             |    00            |    1F            | 59 |
    ' | 16/05/2011 14:12:32 | (ABT43D01GH) From Light controller 1x3A (Driver I.C.) -> PC  | FF 02 21 00 2F 00 00 02 39 00 02 41 83 05 01 01 04 02 |  1 |  0 |  0 |03 | 0239 | 02 |   30             |    04            |    02            | N.A.             | N.A.             | N.A.             |    00            | N.A.             | 58 |
    ' +---------------------+--------------------------------------------------------------+------------------------------------------------------------------+----+----+----+----+------+----+------------------+------------------+------------------+------------------+------------------+------------------+------------------+------------------+----+
    ' | 16/05/2011 14:15:31 | PC ( ABT43D01GH) From Light controller 1x3A (Driver I.C.)   | FF 02 21 00 41 0A 43 F3 90 00 08 01 01 15 00 00 00 14 04 02 00 8B | 10 | 02 | 10 | 01 | 0043 | 17 |   65             |    21            |    02            |   00             |    00            |    00            |    04            |    14            | 70 |

#Region "AVEBus singola colonna sFunzione"

    ''' <summary>
    ''' Inside its UABC check, builds one LogImpianto row per ProgLog entry from 1 to chan, all
    ''' stamped with the same date and time. bOptDescr decides whether each entry's description
    ''' comes from the channel text boxes or is cleared. Only entries 1 to 8 are touched by the
    ''' description step, so a larger chan inserts entries whose description was left as it was.
    ''' </summary>
    Public Sub addDescription(ByVal chan As Integer, Optional ByVal bOptDescr As Boolean = True)
        '-- optdescrizione: se false azzera il campo descrizione di funzione upload e ritorna 
        Dim cmd As New OleDb.OleDbCommand
        Dim strQuery, strConn, strDataTime As String
        Dim i As Integer
        ' The UABC label holds the unit code as hexadecimal text, e.g. 0043 parses to 67. A blank
        ' or non-hex label throws here, outside the Try below, so the exception reaches the
        ' caller.
        Dim iUABC As Integer = Integer.Parse(details.lblUABC.Text, Globalization.NumberStyles.HexNumber)

        If 0 And iUABC <> UABC_442ABTC_LE And iUABC <> UABC_44XAB_LE And iUABC <> UABC_44XAB_LI And iUABC <> UABC_44ABIN06 And iUABC <> UABC_44_ABT21V1 And iUABC <> UABC_44_ABT4V1 Then
            'any UABC with 8 channels
            '+----+----------------------+
            '   CHAN
            '| 1    16/05/2011 14:12:32  |
            '+----+----------------------+

            '+----+----------------------+ ============================================++ =================+ ==========+ ============+ ============+ ============+ ============+ ============+ ============+ ============================+ ============================================++ ================================================================+ ======================================================================+
            '- - |   IDLog tabella log          | caratt  dispositivo                    | - - | caratt canale | Indirizzo | Parametro1 | Parametro2 | Parametro3 | Parametro4 | Parametro5 | Parametro6 | caratt imp + Descizione imp + | caratt funzione avebus                     + | caratt uso dispositivo + | caratt prog dispositivo |
            '- - |             |     dataProg         | ============================================++ =================+==========+ ============+ ============+ ============+ ============+ ============+ ============+ ============================+ ============================================++ ================================================================+ ======================================================================+
            'l'ID_Log è un'altra, mentre il DataProg viene prevista qui sotto, le caratteristiche del Dispositivo in sqlDispositivo sono in add field nella query così
            'come le caratteristiche del Canale,Parametri e le caratteristiche della funzione in Uso...x... ,solo per la Descrizione uso funzione_AVEbus voglio che 
            'sia presa dal campo (capstar, note funzione) per poter essere modificata anche manualmente..

            If bOptDescr Then

                ' RIUTILIZZO PROVVISORIO DEL CAMPO PER AVERE LA DESCR USCITA
                If modules.grpCH1.Enabled Then ProgLog(1).sOptDescrizione = modules.tBoxCh1.Text
                ' Only channels whose group box is enabled get new text; a disabled channel keeps
                ' whatever description its ProgLog entry already held.
                If modules.grpCH2.Enabled Then ProgLog(2).sOptDescrizione = modules.tBoxCh2.Text
                If modules.grpCH3.Enabled Then ProgLog(3).sOptDescrizione = modules.tBoxCh3.Text
                If modules.grpCH4.Enabled Then ProgLog(4).sOptDescrizione = modules.tBoxCh4.Text
                If modules.grpCH5.Enabled Then ProgLog(5).sOptDescrizione = modules.tBoxCh5.Text
                If modules.grpCH6.Enabled Then ProgLog(6).sOptDescrizione = modules.tBoxCh6.Text
                If modules.grpCH7.Enabled Then ProgLog(7).sOptDescrizione = modules.tBoxCh7.Text
                If modules.grpCH8.Enabled Then ProgLog(8).sOptDescrizione = modules.tBoxCh8.Text
            Else
                ' With bOptDescr False all eight descriptions are blanked, so DescrizioneUso is
                ' written as an empty string for those entries.
                ProgLog(1).sOptDescrizione = ""
                ProgLog(2).sOptDescrizione = ""
                ProgLog(3).sOptDescrizione = ""
                ProgLog(4).sOptDescrizione = ""
                ProgLog(5).sOptDescrizione = ""
                ProgLog(6).sOptDescrizione = ""
                ProgLog(7).sOptDescrizione = ""
                ProgLog(8).sOptDescrizione = ""
            End If

            Try

                ' Opens AVEBus.mdb from the application folder with the Jet 4.0 OLE DB provider;
                ' the same connection string is built in each method here, so a change to the
                ' database location must be made in each.
                strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\AVEBus.mdb';"
                strConn = strConn & "Jet OLEDB:Database Password='<db-password>';"
                Dim myConn1 As OleDb.OleDbConnection
                myConn1 = New OleDb.OleDbConnection(strConn)

                cmd.CommandType = CommandType.Text
                cmd.Connection = myConn1


                myConn1.Open()
                ' Date and time are formatted separately and joined as dd/MM/yyyy HH:mm:ss, once
                ' per call, so every row of this call gets the same timestamp.
                strDataTime = Format(Now.Date, "dd/MM/yyyy") & " "
                strDataTime = strDataTime & Format(Now, "HH:mm:ss")

                ' chan is the count of ProgLog entries to store, starting at index 1; a chan of 0
                ' runs no inserts but still refreshes the grid.
                For i = 1 To chan
                    strQuery = "INSERT INTO LogImpianto(IDLog,dataProg,Dispositivo,Canale,iFunzione,sFunzione,Indirizzo,Parametro1,Parametro2,Parametro3,Parametro4,Parametro5,Parametro6,DescrizioneUso,sProgMsg) "
                    ' IDLog and iFunzione go in unquoted as numbers while the other values are
                    ' quoted text passed through sqlQuote, so a description such as it's cannot
                    ' end the literal early.
                    strQuery = strQuery & "VALUES (" & ProgLog(i).iIDLog & ",'" & strDataTime & "','" & sqlQuote(ProgLog(i).sDevice) & "','" & CStr(ProgLog(i).iCanale) & "'," & ProgLog(i).iFunzione & ",'" & sqlQuote(ProgLog(i).sFunzione) & "','" & sqlQuote(ProgLog(i).sIndirizzo)

                    ' In Visual Basic a String compared with = Nothing is also true for an empty
                    ' string, so both missing and empty parameters are stored as ---; the
                    ' assignment changes the ProgLog entry itself, not just this query.
                    If ProgLog(i).sParametro1 = Nothing Then ProgLog(i).sParametro1 = "---"
                    If ProgLog(i).sParametro2 = Nothing Then ProgLog(i).sParametro2 = "---"
                    If ProgLog(i).sParametro3 = Nothing Then ProgLog(i).sParametro3 = "---"
                    If ProgLog(i).sParametro4 = Nothing Then ProgLog(i).sParametro4 = "---"
                    If ProgLog(i).sParametro5 = Nothing Then ProgLog(i).sParametro5 = "---"
                    If ProgLog(i).sParametro6 = Nothing Then ProgLog(i).sParametro6 = "---"

                    strQuery = strQuery & "','" & sqlQuote(ProgLog(i).sParametro1) & "','" & sqlQuote(ProgLog(i).sParametro2) & "','" & sqlQuote(ProgLog(i).sParametro3) & "','" & sqlQuote(ProgLog(i).sParametro4) & "','" & sqlQuote(ProgLog(i).sParametro5) & "','" & sqlQuote(ProgLog(i).sParametro6)
                    strQuery = strQuery & "','" & sqlQuote(ProgLog(i).sOptDescrizione) & "','" & sqlQuote(ProgLog(i).sMsgProg) & "')"
                    ' Debug.Print writes the finished statement to the debugger output only and
                    ' has no effect in a release build.
                    Debug.Print(strQuery)
                    cmd.CommandText = strQuery
                    ' Each row is a separate command on the one open connection with no
                    ' transaction, so a failure part way leaves the earlier rows in the table.
                    cmd.ExecuteNonQuery()
                Next

                ' Refilling the LogImpianto adapter after closing makes the grid bound to
                ' AveBusDataSet show the rows just inserted.
                myConn1.Close()
                ' FINALMENTE...
                Me.LogImpiantoTableAdapter.Fill(Me.AveBusDataSet.LogImpianto)
            Catch exc As Exception

                ' Any failure in opening, inserting or refilling lands here and is shown as a
                ' localized error box with the exception text; nothing is rethrown.
                newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(63, 255) & " " & getLanguageText(24, 255) & " " & exc.Message.ToString, My.Resources.iCancel, False, False)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Looks up a panel in Pannelli by numeric ID and returns its name in the current UI language,
    ''' read from the column PannelloL followed by the number from getLanguage (language 2 reads
    ''' PannelloL2). A non-numeric idx, a missing row or a missing column all throw inside the Try,
    ''' so the result is then an empty string.
    ''' </summary>
    Public Function sqlLoadDevice(ByVal idx As String, ByVal owner As IWin32Window) As String
        Dim myConnection As OleDb.OleDbConnection
        Dim myCommand As OleDb.OleDbCommand
        Dim sOut As String = ""
        Dim myReader As OleDb.OleDbDataReader
        Dim strConn As String
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\avebus.mdb';"
        strConn = strConn & "Jet OLEDB:Database Password='<db-password>';"
        myConnection = New OleDb.OleDbConnection(strConn)
        myCommand = New OleDb.OleDbCommand

        Try
            myConnection.Open()
            myCommand.Connection = myConnection

            ' The ID is bound as an OLE DB positional parameter, so its value is never pasted into
            ' the SQL text; the parameter name is only a label.
            myCommand.CommandText = "SELECT * FROM Pannelli WHERE ID = ?"
            myCommand.Parameters.AddWithValue("@ID", CInt(idx))
            myReader = myCommand.ExecuteReader()
            ' Only the first matching row is read; when no row matches, Read returns False and the
            ' column access below throws, which yields the empty result.
            myReader.Read()

            sOut = myReader("PannelloL" & Trim(CStr(getLanguage()))).ToString

            myConnection.Close()

        Catch exc As Exception
            myConnection.Close()
        End Try

        Return sOut

    End Function


    '*********************************************************************
    '* Per importare il Log dei dispositivi dal log della collezione	 *
    '*********************************************************************

    Private Sub importaLogDispositivi()
        ' Imports a device message log (.log) chosen by the user into LogMessaggi, replacing its
        ' contents, and reports how many rows were inserted.
        Dim cmd As New OleDb.OleDbCommand
        Dim strConn As String
        Dim Res As Integer
        Dim result As DialogResult
        Dim nChan As Integer
        Dim Desc As String

        '*** Per messaggi nuovo formato	 ***************
        Dim dtime As String
        ' ****************************************

        Dim nFile As Integer
        ' Panel ID read from the last column of each row; it is passed to sqlLoadDevice and also
        ' stored as PannID.
        Dim strID As Integer
        ' 0 for the layout without a date column, 1 for the one that starts with the programming
        ' date; set once from the header and used for every row.
        Dim LenHeadLine As Integer

        Dim strHelpLine, strUABC, strSen, strSAd, strDest, strDAdd, strTypeMsg, strIndCan, strfunCan As String
        Dim strDescr, strMsg As String
        Dim strParam1, strParam2, strParam3, strParam4, strParam5, strParam6, AvebusStr As String
        Dim strHead, strBody As String

        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\AVEBus.mdb';"
        strConn = strConn & "Jet OLEDB:Database Password='<db-password>';"
        Dim myConn As OleDb.OleDbConnection
        myConn = New OleDb.OleDbConnection(strConn)

        cmd.CommandType = CommandType.Text
        cmd.Connection = myConn

        dlgOpen.InitialDirectory = My.Application.Info.DirectoryPath
        dlgOpen.FileName = "*.log"
        dlgOpen.Filter = getLanguageText(157, 255) & "|*.log"
        ' Cancelling the dialog leaves the table untouched, since the delete below runs only after
        ' a file has been chosen.
        result = dlgOpen.ShowDialog(Me)

        If result = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        myConn.Open()
        ' All existing LogMessaggi rows are deleted before the header is checked, so a file
        ' rejected below still leaves the table empty.
        cmd.CommandText = "DELETE * FROM LogMessaggi"
        cmd.ExecuteScalar()
        myConn.Close()

        nFile = FreeFile()
        FileOpen(nFile, dlgOpen.FileName, OpenMode.Input)

        AvebusStr = ""

        strHelpLine = ""
        strBody = ""
        Res = 0
        ' From here any runtime error, from the file or from the database, jumps to readerror,
        ' where error 62 is treated as a normal end.
        On Error GoTo readerror
        ' The first line is the table's top border and is discarded; the second is the column
        ' header that identifies the layout.
        strHelpLine = LineInput(nFile)
        strHelpLine = LineInput(nFile)
        If strHelpLine = "| Mittente e Destinatario del messaggio                        | Messaggio completo (Senza CRC)                                   |Send|SAdd|Dest|DAdd| UABC |MTyp| Indirizzi canali | Funzioni canali  | Parametro 1      | Parametro 2      | Parametro 3      | Parametro 4      | Parametro 5      | Parametro 6      | ID |" Then
            'vecchio formato senza data e ora
            lenHeadLine = 0
            strHead = "+--------------------------------------------------------------+------------------------------------------------------------------+----+----+----+----+------+----+------------------+------------------+------------------+------------------+------------------+------------------+------------------+------------------+----+"
        ElseIf strHelpLine = "| Data Programmazione | Mittente e Destinatario del messaggio                        | Messaggio completo (Senza CRC)                                   |Send|SAdd|Dest|DAdd| UABC |MTyp| Indirizzi canali | Funzioni canali  | Parametro 1      | Parametro 2      | Parametro 3      | Parametro 4      | Parametro 5      | Parametro 6      | ID |" Then
            'nuovo formato con visualizzazione data e ora
            lenHeadLine = 1
            ' The new layout's date cell (a bar, a space and the padded 19-character timestamp) is
            ' 22 characters wide, which shifts every later field right by 22.
            strHead = "+---------------------+--------------------------------------------------------------+------------------------------------------------------------------+----+----+----+----+------+----+------------------+------------------+------------------+------------------+------------------+------------------+------------------+------------------+----+"
        Else
            'ERRORE = NON SONO LINEE DI DEBUG 
            newMsgBox(Color.Orange, getLanguageText(25, 255), getLanguageText(159, 255), My.Resources.iAlert, False, False)
            ' Any other header means the file is not a message log; the file is closed and the
            ' method ends with the table already emptied.
            FileClose(nFile)
            Exit Sub
        End If


        myConn.Open()

        ' Skips the border under the header row.
        strHelpLine = LineInput(nFile)   ' ==

        ' The loop stops when EOF reports the end; a read past the end raises error 62, which the
        ' handler treats as completion.
        Do While EOF(nFile) = 0

            ' The statement is rebuilt on every pass, so VALUES from the previous row never carry
            ' over.
            strBody = "INSERT INTO LogMessaggi(dataProg,DescrDispositivo,Descrizione,Messaggio,Send,Dest,SendAdd,DestAdd,Type,AVECode,IndirizzoCh,FunzioneCh,Param1,Param2,Param3,Param4,Param5,Param6,PannID)"

            strHelpLine = LineInput(nFile)

            If lenHeadLine = 1 Then
                ' The date sits in columns 3 to 21, right after the leading bar and space; a field
                ' shorter than 4 characters is replaced with a fixed default timestamp.
                dTime = Trim(Mid(strHelpLine, 3, 19)) ' sfasato di 2 char per il campo aggiunto
                'ho visto 401 length... 
                If Len(dTime) < 4 Then dTime = "01/01/2001 12:00:00"
                ' Start of the description column: 25 in the new layout, 3 in the old one, 22
                ' less.
                nChan = 25
            Else
                dTime = "01/01/2001 12:00:00"  'IMPOSTO UN VALORE DEFAULT PER I MESSAGGI DI VECCHIO FORMATO
                nChan = 3
            End If
            ' Border lines equal to the separator are skipped without an insert or count; any
            ' other line is parsed as a data row.
            If strHelpLine = strHead Then
                'altro file di log/errore
            Else

                ' Each field is cut by Mid at a fixed start and width, and the step after it moves
                ' to the next column: in the new layout the 60-character description starts at 25,
                ' the 64-character message at 88, Send at 155, SAdd at 160, Dest at 165, DAdd at
                ' 170 and the 4-character UABC at 175.
                strDescr = Trim(Mid(strHelpLine, nChan, 60))
                nChan = nChan + 63
                strMsg = Trim(Mid(strHelpLine, nChan, 64))
                nChan = nChan + 67
                strSen = Trim(Mid(strHelpLine, nChan, 2))
                nChan = nChan + 5
                strSAd = Trim(Mid(strHelpLine, nChan, 2))
                nChan = nChan + 5
                strDest = Trim(Mid(strHelpLine, nChan, 2))
                nChan = nChan + 5
                strDAdd = Trim(Mid(strHelpLine, nChan, 2))
                nChan = nChan + 5
                strUABC = Trim(Mid(strHelpLine, nChan, 4))
                nChan = nChan + 7

                ' The type starts at 182 in the new layout; its step of 4 instead of width plus 3
                ' matches the header cell, putting the channel addresses at 186.
                strTypeMsg = Trim(Mid(strHelpLine, nChan, 2))
                nChan = nChan + 4
                ' Channel addresses, channel functions and the six parameters are 16 characters
                ' wide and 19 apart: new-layout starts 186, 205, 224, 243, 262, 281, 300 and 319.
                strIndCan = Trim(Mid(strHelpLine, nChan, 16))
                nChan = nChan + 19
                strfunCan = Trim(Mid(strHelpLine, nChan, 16))
                nChan = nChan + 19
                strParam1 = Trim(Mid(strHelpLine, nChan, 16))
                nChan = nChan + 19
                strParam2 = Trim(Mid(strHelpLine, nChan, 16))
                nChan = nChan + 19
                strParam3 = Trim(Mid(strHelpLine, nChan, 16))
                nChan = nChan + 19
                strParam4 = Trim(Mid(strHelpLine, nChan, 16))
                nChan = nChan + 19
                strParam5 = Trim(Mid(strHelpLine, nChan, 16))
                nChan = nChan + 19
                strParam6 = Trim(Mid(strHelpLine, nChan, 16))
                ' The step of 20 after the last parameter lands on the ID column, at 339 in the
                ' new layout and 317 in the old.
                nChan = nChan + 20
                ' Val reads the leading digits of the two-character field and gives 0 for a blank
                ' or non-numeric field, so such a row is stored with panel ID 0.
                strID = Val(Mid(strHelpLine, nChan, 2))

                ' Each row opens its own connection in sqlLoadDevice to turn the panel ID into a
                ' localized device name; an unknown ID gives an empty name rather than an error.
                Desc = sqlLoadDevice(CStr(strID), Me)

                ' Only the panel ID goes in as a bare number; the rest are quoted and escaped. The
                ' value order must match the column list built at the top of the loop, where Send
                ' is followed by Dest, then SendAdd and DestAdd.
                strBody = strBody & "VALUES ('" & sqlQuote(dTime) & "','" & sqlQuote(Desc) & "','" &
                        sqlQuote(strDescr) & "','" & sqlQuote(strMsg) & "','" &
                        sqlQuote(strSen) & "','" & sqlQuote(strDest) & "','" & sqlQuote(strSAd) & "','" & sqlQuote(strDAdd) & "','" &
                        sqlQuote(strTypeMsg) & "','" & sqlQuote(strUABC) & "','" &
                        sqlQuote(strIndCan) & "','" & sqlQuote(strfunCan) & "','" & sqlQuote(strParam1) & "','" & sqlQuote(strParam2) & "','" & sqlQuote(strParam3) & "','" & sqlQuote(strParam4) & "','" & sqlQuote(strParam5) & "','" & sqlQuote(strParam6) & "'," & CStr(strID) & ")"

                cmd.CommandText = strBody
                cmd.ExecuteScalar()

                ' Count of inserted rows, shown both on normal completion and from the error
                ' handler.
                Res = Res + 1

            End If
        Loop
        myConn.Close()

        FileClose(nFile)

        newMsgBox(Color.SteelBlue, getLanguageText(107, 255), getLanguageText(162, 255) & " " & CStr(Res) & " " & getLanguageText(163, 255), My.Resources.iDatabase, False, False)

        ' Refreshes the LogMessaggi grid so it shows the imported rows.
        Me.LogMessaggiTableAdapter.Fill(Me.AveBusDataSet.LogMessaggi)

Exit Sub

readerror:
        ' Error 62 is Visual Basic's input past end of file; rows inserted so far are kept and
        ' reported as a normal import.
        If Err.Number = 62 Then
            myConn.Close()
            FileClose(nFile)
            newMsgBox(Color.SteelBlue, getLanguageText(107, 255), getLanguageText(162, 255) & " " & CStr(Res) & " " & getLanguageText(163, 255), My.Resources.iDatabase, False, False)
        Else
            ' Any other error closes the connection and file and shows the error text; rows
            ' already inserted stay, since no transaction wraps the loop.
            myConn.Close()
            FileClose(nFile)
            newMsgBox(Color.Brown, getLanguageText(107, 255), getLanguageText(161, 255) & " " & getLanguageText(160, 255) & " " & Err.Description, My.Resources.iCancel, False, False)
        End If
        On Error GoTo 0

    End Sub

    '*********************************************************************
    '* Per importare il Log di Impianto (Descrizione e iFunzione)	 	 *
    '*********************************************************************

    Private Sub importaLogImpianto()
        ' Imports a plant log (.pln) chosen by the user into LogImpianto, replacing its contents,
        ' and shows how many rows were inserted; unlike the message importer it binds values as
        ' positional parameters.
        Dim cmd As New OleDb.OleDbCommand
        Dim strConn, strQuery As String
        Dim Res As Integer
        Dim result As DialogResult

        'variabili di file e lunghezza record
        Dim RecLen As Integer

        ' 0 for the layout without a date column, 1 for the one with it; decides the starting
        ' offsets of every row.
        Dim LenHeadLine As Integer
        Dim HeadLine As String = ""
        Dim Desc, strDevice, iFunz, strChan, strIndirizzo, dTime As String
        Dim strParam1, strParam2, strParam3, strParam4, strParam5, strParam6, AvebusStr As String
        Dim strDescrUso, strProgMsg As String
        Dim strID As String
        ' variabili di lavoro
        Dim strDescr As String

        'variabili per evitare Hard coded... da non usare ma mettere come variabili
        Dim nDescr As Integer
        ' ncFun walks the fixed columns from the device to the function description; nlFun walks
        ' the parameter columns that follow.
        Dim ncFun As Integer
        Dim nlFun As Integer

        ' *********************
        ' iniziano le istruzioni

        Dim nFile As Integer


        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\AVEBus.mdb';"
        strConn = strConn & "Jet OLEDB:Database Password='<db-password>';"
        Dim myConn As OleDb.OleDbConnection
        myConn = New OleDb.OleDbConnection(strConn)

        cmd.CommandType = CommandType.Text
        cmd.Connection = myConn

        dlgOpen.InitialDirectory = My.Application.Info.DirectoryPath
        dlgOpen.FileName = "*.pln"
        dlgOpen.Filter = getLanguageText(184, 255) & "|*.pln"
        result = dlgOpen.ShowDialog(Me)

        If result = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        myConn.Open()
        ' As with the message log, the table is emptied before the file's header is checked.
        cmd.CommandText = "DELETE * FROM LogImpianto"
        cmd.ExecuteScalar()
        myConn.Close()

        nFile = FreeFile()
        FileOpen(nFile, dlgOpen.FileName, OpenMode.Input)

        AvebusStr = ""

        strDescr = ""
        Res = 0

        On Error GoTo readerror
        ' The first line is the border and is discarded; the second is the header, identified by
        ' its first 84 characters.
        strDescr = LineInput(nFile)
        strDescr = LineInput(nFile)

        If Strings.Left(strDescr, 84) = "| IDLog | Dispositivo | Ind | Can | Fun | Descrizione Funzione                     |" Then
            HeadLine = "+-------+-------------+-----+-----+-----+------------------------------------------+"
            LenHeadLine = 0
        ElseIf Strings.Left(strDescr, 84) = "| IDLog | Data Programmazione | Dispositivo | Ind | Can | Fun | Descrizione Funzione" Then
            'new format with data and time...
            HeadLine = "+-------+---------------------+-------------+-----+-----+-----+---------------------"
            ' The date column shifts every later field right by 22, as seen in ncFun 33 against 11
            ' and nlFun 108 against 86.
            LenHeadLine = 1
        Else
            'ERRORE = NON SONO LINEE DI DEBUG    
            newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(185, 255), My.Resources.iCancel, False, False)
            ' A header that matches neither layout stops the import with an error box, leaving the
            ' table empty.
            FileClose(nFile)
            Exit Sub
        End If

        myConn.Open()

        ' Skips the border under the header.
        strDescr = LineInput(nFile)   ' | Header

        Do While EOF(nFile) = 0

            ' The statement is reset every pass; VALUES is appended below only for data rows.
            strQuery = "INSERT INTO Logimpianto(IDLog,dataProg,Dispositivo,Canale,iFunzione,sFunzione,Indirizzo,Parametro1,Parametro2,Parametro3,Parametro4,Parametro5,Parametro6,DescrizioneUso,sProgMsg)"

            strDescr = LineInput(nFile)
            ' Separator lines are recognised by their first 84 characters and skipped without
            ' counting.
            If Strings.Left(strDescr, 84) <> HeadLine Then
                '****************************************************************************
                'aggiunta controllo lunghezza record per attivare import RTU
                If Len(strDescr) > 500 Then '84 orig form + 496 del rtu
                    ' Rows longer than 500 characters use 80-character parameter columns, shorter
                    ' ones 40; nDescr sets the width of each of the six parameter columns.
                    RecLen = 3
                    nDescr = 80
                Else
                    RecLen = 2
                    nDescr = 40
                End If
                '*******************************************************

                strID = Trim(Mid(strDescr, 3, 5)) 'IDLog

                If LenHeadLine = 1 Then
                    ' The date occupies columns 11 to 29, after the IDLog cell; a field shorter
                    ' than 4 characters gets the fixed default timestamp.
                    dTime = Trim(Mid(strDescr, 11, 19))
                    'ho visto 401 length... 
                    If Len(dTime) < 4 Then dTime = " 01/01/2001 12:00:00"
                    ncFun = 33
                    nlFun = 108
                Else
                    dTime = " 01/01/2001 12:00:00"  'IMPOSTO UN VALORE DEFAULT PER I MESSAGGI DI VECCHIO FORMATO
                    ncFun = 11
                    nlFun = 86
                End If

                ' Device is 11 characters at ncFun, then address, channel and function are 3
                ' characters each, 6 apart, and the function description is 40 characters;
                ' new-layout starts are 33, 47, 53, 59 and 65.
                strDevice = Trim(Mid(strDescr, ncFun, 11))
                ncFun = ncFun + 14
                strIndirizzo = Trim(Mid(strDescr, ncFun, 3)) 'Indirizzo
                ncFun = ncFun + 6
                strChan = Trim(Mid(strDescr, ncFun, 3)) 'Canale
                ncFun = ncFun + 6
                iFunz = Trim(Mid(strDescr, ncFun, 3)) 'iFunzione
                ncFun = ncFun + 6
                Desc = Trim(Mid(strDescr, ncFun, 40)) 'Descrizione

                'parametri
                strParam1 = Trim(Mid(strDescr, nlFun, nDescr))
                ' Each parameter advances by its width plus 3 for the divider: with 40-character
                ' columns in the new layout they start at 108, 151, 194, 237, 280 and 323, with
                ' 80-character columns at 108, 191, 274, 357, 440 and 523.
                nlFun = nlFun + nDescr + 3
                strParam2 = Trim(Mid(strDescr, nlFun, nDescr))
                nlFun = nlFun + nDescr + 3
                strParam3 = Trim(Mid(strDescr, nlFun, nDescr))
                nlFun = nlFun + nDescr + 3
                strParam4 = Trim(Mid(strDescr, nlFun, nDescr))
                nlFun = nlFun + nDescr + 3
                strParam5 = Trim(Mid(strDescr, nlFun, nDescr))
                nlFun = nlFun + nDescr + 3
                strParam6 = Trim(Mid(strDescr, nlFun, nDescr))
                nlFun = nlFun + nDescr + 3

                ' The 40-character usage description and the 80-character programming message
                ' follow the sixth parameter; with 40-character parameters in the new layout they
                ' start at 366 and 409.
                strDescrUso = Trim(Mid(strDescr, nlFun, 40))
                nlFun = nlFun + 43
                strProgMsg = Trim(Mid(strDescr, nlFun, 80))

                'IDLog needed due to temporary impossiibility to REPLace bus.mdb file 
                strQuery = strQuery & "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                ' OLE DB binds the ? placeholders by position, not by the names given to
                ' AddWithValue, so the Add calls must stay in the same order as the column list.
                cmd.CommandText = strQuery
                ' The command is reused for every row, so the previous row's parameters are
                ' cleared first; otherwise the parameter count would grow past the fifteen
                ' placeholders.
                cmd.Parameters.Clear()
                ' Every value, including IDLog, channel and function number, is bound as the
                ' trimmed string cut from the row.
                cmd.Parameters.AddWithValue("@IDLog", strID)
                cmd.Parameters.AddWithValue("@dataProg", dTime)
                cmd.Parameters.AddWithValue("@Dispositivo", strDevice)
                cmd.Parameters.AddWithValue("@Canale", strChan)
                cmd.Parameters.AddWithValue("@iFunzione", iFunz)
                cmd.Parameters.AddWithValue("@sFunzione", Desc)
                cmd.Parameters.AddWithValue("@Indirizzo", strIndirizzo)
                cmd.Parameters.AddWithValue("@Parametro1", strParam1)
                cmd.Parameters.AddWithValue("@Parametro2", strParam2)
                cmd.Parameters.AddWithValue("@Parametro3", strParam3)
                cmd.Parameters.AddWithValue("@Parametro4", strParam4)
                cmd.Parameters.AddWithValue("@Parametro5", strParam5)
                cmd.Parameters.AddWithValue("@Parametro6", strParam6)
                cmd.Parameters.AddWithValue("@DescrizioneUso", strDescrUso)
                cmd.Parameters.AddWithValue("@sProgMsg", strProgMsg)
                cmd.ExecuteScalar()
                ' Counts only rows actually inserted; separator lines add nothing.
                Res = Res + 1
            Else
                ' hehehe non fa nulla! pausetta
            End If
        Loop

        myConn.Close()
        FileClose(nFile)

        newMsgBox(Color.SteelBlue, getLanguageText(107, 255), getLanguageText(162, 255) & " " & CStr(Res) & " " & getLanguageText(165, 255), My.Resources.Info, False, False)

        ' Refreshes the LogImpianto grid so it shows the imported rows.
        Me.LogImpiantoTableAdapter.Fill(Me.AveBusDataSet.LogImpianto)
        Exit Sub


readerror:
        ' As in the message importer, error 62 marks reading past the end and is reported as a
        ' normal finish with the count so far.
        If Err.Number = 62 Then
            myConn.Close()
            FileClose(nFile)
            newMsgBox(Color.SteelBlue, getLanguageText(107, 255), getLanguageText(162, 255) & " " & CStr(Res) & " " & getLanguageText(165, 255), My.Resources.Info, False, False)
        Else
            ' Other errors, from the file or the database, close both and show the error text;
            ' rows already inserted remain.
            myConn.Close()
            FileClose(nFile)
            newMsgBox(Color.Brown, getLanguageText(107, 255), getLanguageText(161, 255) & " " & getLanguageText(188, 255) & " " & Err.Description, My.Resources.Info, False, False)
        End If
        On Error GoTo 0

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted literal in Jet SQL, e.g. it's
    ''' becomes it''s; Nothing is returned as Nothing, which string concatenation treats as empty.
    ''' </summary>
    Private Shared Function sqlQuote(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

#End Region

#End Region

End Class
