Imports System.Data.OleDb

Partial Public Class frmMainMDI
    Inherits Form

#Region "Gestione dispositivi"

    ''' <summary>
    ''' Decodes one programming message and writes it as a single LogMessaggi row. It then fills
    ''' ProgLog(1..nCanali) with per-channel address, function and parameter descriptions in
    ''' language iLanguage. msg is uppercase hex text, nParam picks how the parameter string is
    ''' split, and sPannID selects the rows read from FunzPannelli and ParamPannelli. Returns
    ''' True only once the insert has run.
    ''' </summary>
    Private Function saveRecord(ByVal msg As String, ByVal sTipoDest As String, ByVal nCanali As Integer, ByVal nParam As Integer, ByVal sPannID As Integer, ByVal sDevice As String) As Boolean
        ' err holds the device code read from characters 13-16 of msg. Every branch below is
        ' chosen by comparing it with the UABC_ constants or with 6.
        Dim err As Integer
        ' OleDbCommand runs only the final INSERT on tmpOledbCn, so its Parameters collection
        ' gathers the bound values in column order. OleDbCommand2 runs every description lookup on
        ' tmpOledbCn2, and only its CommandText changes between lookups.
        Dim OleDbCommand As New OleDbCommand
        Dim OleDbCommand2 As New OleDbCommand
        ' TmpLOW becomes the five-bit address written as Dest. MOD_ becomes the byte from
        ' characters 5-6, written as DestAdd.
        Dim TmpLOW As Integer, MOD_ As Integer
        Dim hexStr As String
        Dim FISCAL, Model, lowNib, HiNib, sTipo As String
        Dim lista, plist As String
        Dim programParam, param3, param4, param5, param6, param7 As String
        ' TmpHI holds one decoded hex digit at a time. In the UABC_53ABDIM branch it receives
        ' whole parsed groups instead.
        Dim i, TmpHI As Integer
        Dim TmpText As String = ""
        ' Characters 13-16 hold the device code as four hex digits. It is compared with the
        ' UABC_ constants to choose the parameter layout below.
        hexStr = Mid(msg, 13, 4)
        ' This parse runs before the logging test and outside the Try. If characters 13-16 are
        ' empty or not hex, the exception reaches the caller even though nothing else is done.
        err = Integer.Parse(hexStr, Globalization.NumberStyles.AllowHexSpecifier)
        Dim TmpMOD As Integer
        ' idLog receives the ID of the newest LogMessaggi row after the insert, and that ID is
        ' then copied into ProgLog.
        Dim idLog As Long
        Dim tmpLog As DataRowView
        ' pIndex has two roles: first the width of one parameter group, then each parsed value
        ' that is looked up in ParamPannelli.
        Dim pIndex As Integer
        Dim sqlcommand, sqlSelect, oledbstring, stLogDescriz, descrFunz As String
        ' AveSend is the sender address and PRODUCT the byte from characters 7-8. They are stored
        ' as Send and SendAdd.
        Dim AveSend, PRODUCT As Integer
        ' mid_IDP is the parameter string from programChParams. Several branches cut it at fixed
        ' offsets, and two of them rebuild or extend it before cutting.
        Dim mid_IDP, tmp As String
        Dim tmpOledbCn, tmpOledbCn2 As OleDbConnection
        ' nLen must be refreshed whenever mid_IDP is rebuilt, as the 442ABT2xx case does, because
        ' the equal group widths are derived from it.
        Dim nLen As Integer
        ' dataDay supplies only the date part of the text stored in dataProg.
        Dim dataDay As Date

        ' The programming log is switched off here, as in addDescription (frmMainMDI.20.vb):
        ' nothing is decoded or written, and the result is False.
        If False And err <> UABC_442ABTC_LE And _
           err <> UABC_44XAB_LE And _
           err <> UABC_44XAB_LI And _
           err <> UABC_44ABIN06 And _
           err <> UABC_44_ABT21V1 And _
           err <> UABC_44_ABT4V1 And _
           err <> UABC_442002W Then

            ' Aggiorno LogMessaggi
            oledbstring = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\AVEBus.mdb';"
            ' The database password is appended as its own clause of the same Jet connection
            ' string, so both connections below open the same AVEBus.mdb the same way.
            oledbstring = oledbstring & "Jet OLEDB:Database Password='<DB_PASSWORD>';"
            tmpOledbCn = New OleDbConnection(oledbstring)
            tmpOledbCn2 = New OleDbConnection(oledbstring)

            ' Each With block sets the command type, attaches the connection and opens it. Each
            ' command is therefore bound to its own open connection before any CommandText is set.
            With OleDbCommand
                .CommandType = CommandType.Text
                .Connection = tmpOledbCn
                ' Both connections are opened outside the Try. A missing database file or a
                ' failing Open therefore reaches the caller rather than the message box in the
                ' Catch.
                tmpOledbCn.Open()
            End With

            With OleDbCommand2
                .CommandType = CommandType.Text
                .Connection = tmpOledbCn2
                tmpOledbCn2.Open()
            End With

            ' Asc minus &H30 gives 0-9 for digits, and subtracting 7 more maps "A"-"F" to
            ' 10-15, so only uppercase hex digits decode correctly. Characters 1-2 give the
            ' type: the first digit times 2, plus 1 when bit &H8 of the second is set. For
            ' example "39" gives 7.
            TmpHI = Asc(Mid(msg, 1, 1)) - &H30
            ' Asc("A") minus &H30 is 17, and subtracting 7 more gives 10. "F" likewise becomes 15.
            If TmpHI > 9 Then
                TmpHI = TmpHI - 7
            End If
            ' Doubling leaves room for the one extra bit taken from character 2. For example, "3"
            ' gives 6 before that bit is added.
            TmpMOD = TmpHI * 2
            ' The second character gets the same letter adjustment before bit &H8 is
            ' tested.
            TmpHI = Asc(Mid(msg, 2, 1)) - &H30
            If TmpHI > 9 Then
                TmpHI = TmpHI - 7
            End If
            ' An Integer used as a condition is True when it is nonzero, so this only tests bit
            ' &H8. Digits 8-F add 1 and digits 0-7 add nothing.
            If TmpHI And &H8 Then
                TmpMOD = TmpMOD + 1
            End If

            ' Both address accumulators start at zero because the bit tests below only ever add
            ' 16; they never clear it.
            TmpLOW = 0
            AveSend = 0

            ' Character 3 carries the fifth address bit for both ends: &H4 adds 16 to TmpLOW
            ' and &H2 adds 16 to AveSend. With "6" here and "B3" in characters 9-10, TmpLOW is
            ' 27 and AveSend is 19.
            TmpHI = Asc(Mid(msg, 3, 1)) - &H30
            ' Character 3 gets the same letter adjustment before its bits are tested.
            If TmpHI > 9 Then
                TmpHI = TmpHI - 7
            End If

            ' Bit &H4 belongs to the destination and bit &H2 to the sender. Both can be set at
            ' once; for example, "6" sets both.
            If TmpHI And &H4 Then
                TmpLOW = 16
            End If

            If TmpHI And (&H2) Then
                AveSend = 16
            End If

            ' Asc throws on an empty string. A msg shorter than ten characters therefore stops
            ' here, before the Try, and the exception reaches the caller.
            TmpHI = Asc(Mid(msg, 9, 1)) - &H30
            If TmpHI > 9 Then
                TmpHI = TmpHI - 7
            End If
            ' Character 9 supplies the low four bits of the destination address, so TmpLOW spans
            ' 0-31.
            TmpLOW = TmpLOW + TmpHI

            TmpHI = Asc(Mid(msg, 10, 1)) - &H30
            If TmpHI > 9 Then
                TmpHI = TmpHI - 7
            End If
            ' Character 10 supplies the low four bits of the sender address in the same way,
            ' giving AveSend a range of 0-31.
            AveSend = AveSend + TmpHI

            'programmazione o chiamata
            descrFunz = getLanguageText(232, 255) & " " & sTipoDest

            'MOD
            TmpHI = Asc(Mid(msg, 5, 1)) - &H30
            If TmpHI > 9 Then
                TmpHI = TmpHI - 7
            End If
            ' Characters 5 and 6 form one byte, high digit first. For example, "1A" gives 1*16+10
            ' = 26.
            MOD_ = TmpHI * 16
            TmpHI = Asc(Mid(msg, 6, 1)) - &H30

            If TmpHI > 9 Then
                TmpHI = TmpHI - 7
            End If
            MOD_ = MOD_ + TmpHI

            'PRODUCT
            TmpHI = Asc(Mid(msg, 7, 1)) - &H30
            If TmpHI > 9 Then
                TmpHI = TmpHI - 7
            End If
            ' Characters 7 and 8 form a byte in the same way. For example, "2F" gives 2*16+15 =
            ' 47.
            PRODUCT = TmpHI * 16
            TmpHI = Asc(Mid(msg, 8, 1)) - &H30
            If TmpHI > 9 Then
                TmpHI = TmpHI - 7
            End If
            PRODUCT = PRODUCT + TmpHI

            ' Pads to two uppercase hex digits, e.g. 19 gives "13" and 5 gives "05". FISCAL is
            ' stored as Send, Model as SendAdd, lowNib as Dest and HiNib as DestAdd.
            FISCAL = Microsoft.VisualBasic.Right("00" + Hex(AveSend), 2)
            Model = Microsoft.VisualBasic.Right("00" + Hex(PRODUCT), 2)

            lowNib = Microsoft.VisualBasic.Right("00" + Hex(TmpLOW), 2)
            HiNib = Microsoft.VisualBasic.Right("00" + Hex(MOD_), 2)
            ' sTipo stores TmpMOD, so the type example "39" is stored as "07".
            sTipo = Microsoft.VisualBasic.Right("00" + Hex(TmpMOD), 2)

            ' hexStr is read again from the same characters 13-16. It holds the same text as the
            ' first read and is stored as AVECode.
            hexStr = Mid(msg, 13, 4)

            ' The device description is the current caption of a label on the details form, so
            ' that form must exist when the row is built.
            TmpText = details.lblDescription.Text

            lista = ""
            plist = ""
            ' err is parsed again from the same text, so it keeps the value it had at the logging
            ' test.
            err = Integer.Parse(hexStr, Globalization.NumberStyles.AllowHexSpecifier)

            ' programChParams receives AvePrgMsg.NrChan and AvePrgMsg.NrParam, plus the eight
            ' function selections on the modules form. The splitting below divides its result by
            ' the nParam argument instead.
            mid_IDP = programChParams(err, AvePrgMsg.NrChan, AvePrgMsg.NrParam, _
                                      modules.cmbFunzioneCh1.SelectedValue, modules.cmbFunzioneCh2.SelectedValue, _
                                      modules.cmbFunzioneCh3.SelectedValue, modules.cmbFunzioneCh4.SelectedValue, _
                                      modules.cmbFunzioneCh5.SelectedValue, modules.cmbFunzioneCh6.SelectedValue, _
                                      modules.cmbFunzioneCh7.SelectedValue, modules.cmbFunzioneCh8.SelectedValue)
            ' programChParams may return Nothing. As an empty string, nLen becomes 0, and the
            ' branches that parse hex then throw into the Catch.
            If mid_IDP Is Nothing Then mid_IDP = ""
            ' nLen is the length that the equal-group branches divide by. An empty mid_IDP gives
            ' 0, so every group has zero width.
            nLen = Len(mid_IDP)

            ' svuotaProgLog runs before any ProgLog entry is written here, so every field set
            ' below comes from this message.
            svuotaProgLog()
            dataDay = Now()
            ' This text is inlined into the SQL as "dd/MM/yyyy HH:mm:ss". In a .NET format
            ' string "/" is the current culture's date separator, so the stored text follows
            ' the regional settings.
            stLogDescriz = Format(dataDay.Date, "dd/MM/yyyy") + " "
            ' The time comes from a second call to Now, not from dataDay. A call that straddles
            ' midnight can therefore pair one day's date with the next day's time.
            stLogDescriz = stLogDescriz + Format(Now, "HH:mm:ss")
            ' Everything from here to the insert sits in one Try. A failed hex parse or lookup
            ' skips the insert and ends in the Catch.
            Try

                ' Thirteen fixed columns are listed. The first and the thirteenth, dataProg and
                ' PannID, are filled by inlined text in VALUES; the eleven between them are filled
                ' by ? parameters.
                sqlcommand = "INSERT INTO LogMessaggi(dataProg,DescrDispositivo,Descrizione,Messaggio,Send,Dest,SendAdd,DestAdd,Type,AVECode,IndirizzoCh,FunzioneCh,PannID"
                ' The raw message is kept only on the first entry; the other entries get
                ' channel fields only.
                ProgLog(1).sMsgProg = msg
                ' Each channel takes four characters starting at 23: the address at 19+4i and
                ' the function at 21+4i. Channel 1 uses characters 23-26 and channel 2 uses
                ' 27-30.
                For i = 1 To nCanali
                    ' plist collects every channel address back to back. For example, addresses
                    ' "01" and "02" give "0102".
                    plist = plist & Mid(msg, 19 + i * 4, 2)
                    ProgLog(i).sIndirizzo = Mid(msg, 19 + i * 4, 2)
                    ' lista collects the two-digit function codes in the same channel order as
                    ' plist.
                    lista = lista & Mid(msg, 21 + i * 4, 2)
                    ' The function is parsed as hex but queried as its decimal text, so "0A"
                    ' matches CodFunzione '10'.
                    ProgLog(i).iFunzione = Integer.Parse(Mid(msg, 21 + i * 4, 2), Globalization.NumberStyles.HexNumber)

                    ' The description column is picked by language number: DescrFunzioneL1,
                    ' DescrFunzioneL2 and so on.
                    sqlSelect = "SELECT DescrFunzioneL" & CStr(iLanguage) & " FROM FunzPannelli WHERE Pannello =" & sPannID & " AND CodFunzione='" & ProgLog(i).iFunzione & "'"
                    ' Only CommandText changes between lookups; tmpOledbCn2 stays open for all of
                    ' them.
                    OleDbCommand2.CommandText = sqlSelect
                    ' Drops the first five characters of the stored description.
                    ProgLog(i).sFunzione = Mid(OleDbCommand2.ExecuteScalar, 6)
                    ' iCanale records the 1-based channel number, which matches the ProgLog index.
                    ProgLog(i).iCanale = i
                    ProgLog(i).sDevice = sDevice

                Next

                ' Fix comando programmazione numerico (comando iTC-6)
                If err = UABC_44xABTM03B Then
                    ' For UABC_44xABTM03B exactly one Param column is added, whatever nParam says.
                    ' The two UABC_53ABRTM_PV codes always get five.
                    sqlcommand = sqlcommand & ",Param1"
                ElseIf err = UABC_53ABRTM_PV Or err = UABC_53ABRTM_PV_V2 Then
                    sqlcommand = sqlcommand & ",Param1, Param2, Param3, Param4, Param5"
                Else
                    ' For other codes, one column is added per parameter, up to six. For example,
                    ' nParam 3 adds Param1 to Param3. A branch that binds a fixed number of values
                    ' needs nParam to equal that number, or the column and ? counts differ.
                    If nParam > 0 Then sqlcommand = sqlcommand & ",Param1"
                    If nParam > 1 Then sqlcommand = sqlcommand & ",Param2"
                    If nParam > 2 Then sqlcommand = sqlcommand & ",Param3"
                    If nParam > 3 Then sqlcommand = sqlcommand & ",Param4"
                    If nParam > 4 Then sqlcommand = sqlcommand & ",Param5"
                    If nParam > 5 Then sqlcommand = sqlcommand & ",Param6"
                End If

                ' This closes the column list. The Param columns follow PannID here, and in VALUES
                ' the Param placeholders likewise follow sPannID.
                sqlcommand = sqlcommand & ") "
                ' The VALUES list is one inlined date literal, then eleven placeholders, then
                ' sPannID inlined. Each branch below appends exactly as many ? as the Param
                ' values it binds, and closes the parenthesis.
                sqlcommand = sqlcommand & "VALUES ('" & stLogDescriz & "',?,?,?,?,?,?,?,?,?,?,?," & _
                                          sPannID
                ' OLE DB binds ? placeholders by position, not by name. These AddWithValue
                ' calls must therefore stay in the column order of the INSERT. The date
                ' literal before them and sPannID after them are not parameters.
                OleDbCommand.Parameters.AddWithValue("@DescrDispositivo", TmpText)
                OleDbCommand.Parameters.AddWithValue("@Descrizione", descrFunz)
                ' The last four characters of msg are left out of the stored message. A msg
                ' shorter than four characters makes Left throw.
                OleDbCommand.Parameters.AddWithValue("@Messaggio", Microsoft.VisualBasic.Left(msg, Len(msg) - 4))
                OleDbCommand.Parameters.AddWithValue("@Send", FISCAL)
                OleDbCommand.Parameters.AddWithValue("@Dest", lowNib)
                OleDbCommand.Parameters.AddWithValue("@SendAdd", Model)
                OleDbCommand.Parameters.AddWithValue("@DestAdd", HiNib)
                OleDbCommand.Parameters.AddWithValue("@Type", sTipo)
                ' AVECode stores the four device-code characters as text, not as the parsed
                ' number.
                OleDbCommand.Parameters.AddWithValue("@AVECode", hexStr)
                OleDbCommand.Parameters.AddWithValue("@IndirizzoCh", plist)
                OleDbCommand.Parameters.AddWithValue("@FunzioneCh", lista)

                ' Device codes in this list have their own layouts below. Every other code
                ' splits mid_IDP into nParam equal groups, with two hex characters per
                ' channel.
                If err <> 6 And err <> UABC_44_ABDI And err <> UABC_44_ABDI_V1 And err <> UABC_53ABDIM And err <> UABC_53ABDIM_V1 And _
                   err <> UABC_53ABECO And err <> UABC_442ABTC6 And err <> UABC_44_ABT6S And err <> UABC_442ABTC6V1 And _
                   err <> UABC_44_ABT6SV1 And err <> UABC_442ABT4R2_4TX And err <> UABC_442ABT4R2_4TXV1 And err <> UABC_ABAN02 And _
                   err <> UABC_44xABTM03B And err <> UABC_53ABRTM_PV And err <> UABC_53ABRTM_PV_V2 Then

                    ' With a single parameter, channel i reads characters 2i-1 and 2i. For
                    ' example "0103" gives 1 for channel 1 and 3 for channel 2.
                    If nParam = 1 Then
                        programParam = mid_IDP
                        ' The single ? for Param1 is appended together with the closing
                        ' parenthesis and the statement end.
                        sqlcommand = sqlcommand & ",?);"
                        OleDbCommand.Parameters.AddWithValue("@Param1", programParam)

                        For i = 1 To nCanali
                            ' The two characters for channel i are parsed as hex. ValoreParametro
                            ' is compared unquoted as a number, while Parametro is compared as
                            ' quoted text.
                            pIndex = Integer.Parse(Mid(programParam, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro1 = OleDbCommand2.ExecuteScalar
                        Next

                    ElseIf nParam = 2 Then
                        ' nLen / 2 is floating division converted back to Integer, so the
                        ' halves line up only for an even length. For example "01020304" gives
                        ' "0102" and "0304".
                        programParam = Microsoft.VisualBasic.Left(mid_IDP, nLen / 2)
                        param3 = Microsoft.VisualBasic.Right(mid_IDP, nLen / 2)

                        sqlcommand = sqlcommand & ",?,?);"
                        OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                        OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                        ' Each channel reads the same offset in both halves. For example, channel
                        ' 2 with "0102" and "0304" looks up 2 for parameter 1 and 4 for parameter
                        ' 2.
                        For i = 1 To nCanali
                            pIndex = Integer.Parse(Mid(programParam, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro1 = OleDbCommand2.ExecuteScalar

                            pIndex = Integer.Parse(Mid(param3, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='2' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro2 = OleDbCommand2.ExecuteScalar
                        Next
                    ElseIf nParam = 3 Then
                        ' The group width is the length divided by the count, e.g. 12
                        ' characters and 3 parameters give groups of 4. A length not divisible
                        ' by nParam leaves the groups misaligned.
                        pIndex = nLen / nParam
                        programParam = Microsoft.VisualBasic.Left(mid_IDP, pIndex)
                        param3 = Mid(mid_IDP, pIndex + 1, pIndex)
                        ' Right takes the last group. It lines up with the third slot only when
                        ' nLen is a multiple of three.
                        param4 = Microsoft.VisualBasic.Right(mid_IDP, pIndex)
                        sqlcommand = sqlcommand & ",?,?,?);"
                        OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                        OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                        OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                        ' Channel i uses characters 2i-1 and 2i of every group, so each group
                        ' needs at least 2*nCanali characters. If a group is shorter, Mid returns
                        ' too little, and an empty result makes the parse throw.
                        For i = 1 To nCanali
                            pIndex = Integer.Parse(Mid(programParam, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro1 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param3, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='2' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro2 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param4, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='3' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro3 = OleDbCommand2.ExecuteScalar
                        Next
                    ElseIf nParam = 4 Then
                        ' Rebuilds a 10-character string into four 4-character groups.
                        ' "01020304AB" becomes "01020304A0A00B0B", giving the groups "0102",
                        ' "0304", "A0A0" and "0B0B". param3 and param4 are scratch here and
                        ' are reassigned below.
                        If sDevice = "442ABT2xx" Then
                            ' Aggiunta correzione comando programmazione numerica
                            programParam = Microsoft.VisualBasic.Left(mid_IDP, 8)
                            ' param4 becomes "0" plus the last character, and param3 the ninth
                            ' character plus "0". Each is then repeated twice in the rebuilt
                            ' string.
                            param4 = "0" + Microsoft.VisualBasic.Right(mid_IDP, 1)
                            param3 = Mid(mid_IDP, 9, 1) + "0"
                            mid_IDP = programParam + param3 + param3 + param4 + param4
                            ' nLen is updated so the division below yields 4. The original 10
                            ' characters would give 10 / 4 = 2.5, which rounds to 2.
                            nLen = mid_IDP.Length
                        End If

                        ' Other devices are cut into four equal slices of nLen / 4 characters. For
                        ' example, 16 characters give 4 each, and the fourth slice is taken from
                        ' the right.
                        pIndex = nLen / nParam
                        programParam = Microsoft.VisualBasic.Left(mid_IDP, pIndex)
                        param3 = Mid(mid_IDP, pIndex + 1, pIndex)
                        param4 = Mid(mid_IDP, pIndex * 2 + 1, pIndex)
                        param5 = Microsoft.VisualBasic.Right(mid_IDP, pIndex)
                        sqlcommand = sqlcommand & ",?,?,?,?);"
                        OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                        OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                        OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                        OleDbCommand.Parameters.AddWithValue("@Param4", param5)
                        ' The loop looks up parameters 1 to 4 for each channel from its
                        ' two-character slot in each group.
                        For i = 1 To nCanali
                            pIndex = Integer.Parse(Mid(programParam, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro1 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param3, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='2' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro2 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param4, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='3' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro3 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param5, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='4' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro4 = OleDbCommand2.ExecuteScalar
                        Next
                    ElseIf nParam = 5 Then

                        ' Five equal slices are cut. For example, 20 characters give groups of 4,
                        ' with the fifth taken from the right.
                        pIndex = nLen / nParam
                        programParam = Microsoft.VisualBasic.Left(mid_IDP, pIndex)
                        param3 = Mid(mid_IDP, pIndex + 1, pIndex)
                        param4 = Mid(mid_IDP, pIndex * 2 + 1, pIndex)
                        param5 = Mid(mid_IDP, pIndex * 3 + 1, pIndex)
                        param6 = Microsoft.VisualBasic.Right(mid_IDP, pIndex)
                        sqlcommand = sqlcommand & ",?,?,?,?,?);"
                        OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                        OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                        OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                        OleDbCommand.Parameters.AddWithValue("@Param4", param5)
                        OleDbCommand.Parameters.AddWithValue("@Param5", param6)
                        For i = 1 To nCanali
                            pIndex = Integer.Parse(Mid(programParam, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro1 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param3, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='2' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro2 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param4, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='3' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro3 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param5, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='4' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro4 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param6, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='5' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro5 = OleDbCommand2.ExecuteScalar
                        Next
                    ElseIf nParam = 6 Then

                        ' Six equal slices are cut. For example, 24 characters give groups of 4,
                        ' with the sixth taken from the right.
                        pIndex = nLen / nParam
                        programParam = Microsoft.VisualBasic.Left(mid_IDP, pIndex)
                        param3 = Mid(mid_IDP, pIndex + 1, pIndex)
                        param4 = Mid(mid_IDP, pIndex * 2 + 1, pIndex)
                        param5 = Mid(mid_IDP, pIndex * 3 + 1, pIndex)
                        param6 = Mid(mid_IDP, pIndex * 4 + 1, pIndex)
                        param7 = Microsoft.VisualBasic.Right(mid_IDP, pIndex)
                        sqlcommand = sqlcommand & ",?,?,?,?,?,?);"
                        OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                        OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                        OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                        OleDbCommand.Parameters.AddWithValue("@Param4", param5)
                        OleDbCommand.Parameters.AddWithValue("@Param5", param6)
                        OleDbCommand.Parameters.AddWithValue("@Param6", param7)
                        For i = 1 To nCanali
                            pIndex = Integer.Parse(Mid(programParam, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro1 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param3, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='2' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro2 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param4, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='3' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro3 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param5, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='4' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro4 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param6, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='5' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro5 = OleDbCommand2.ExecuteScalar
                            pIndex = Integer.Parse(Mid(param7, i * 2 - 1, 2), Globalization.NumberStyles.HexNumber)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='6' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro6 = OleDbCommand2.ExecuteScalar
                        Next
                    End If

                ElseIf err = UABC_53ABDIM Or err = UABC_53ABDIM_V1 Then

                    ' Splits into six equal groups. The logged descriptions come from the
                    ' captions and values on the details form, not from ParamPannelli, and all
                    ' go to ProgLog(1). Each group is still parsed as hex, so a non-hex group
                    ' throws into the Catch before the insert.
                    pIndex = nLen / nParam
                    programParam = Microsoft.VisualBasic.Left(mid_IDP, pIndex)
                    param3 = Mid(mid_IDP, pIndex + 1, pIndex)
                    param4 = Mid(mid_IDP, pIndex * 2 + 1, pIndex)
                    param5 = Mid(mid_IDP, pIndex * 3 + 1, pIndex)
                    param6 = Mid(mid_IDP, pIndex * 4 + 1, pIndex)
                    param7 = Microsoft.VisualBasic.Right(mid_IDP, pIndex)
                    sqlcommand = sqlcommand & ",?,?,?,?,?,?);"
                    OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                    OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                    OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                    OleDbCommand.Parameters.AddWithValue("@Param4", param5)
                    OleDbCommand.Parameters.AddWithValue("@Param5", param6)
                    OleDbCommand.Parameters.AddWithValue("@Param6", param7)
                    TmpHI = Integer.Parse(programParam, Globalization.NumberStyles.AllowHexSpecifier)
                    ' The power-up text is the group caption followed by the caption of whichever
                    ' of the four options is checked. If none is checked, only the caption and ":
                    ' " come before the minimum level.
                    tmp = details.grpPowerup.Text & ": "
                    If details.rbOFF.Checked Then
                        tmp = tmp + details.rbOFF.Text & " - "
                    ElseIf details.rbMAX.Checked Then
                        tmp = tmp + details.rbMAX.Text & " - "
                    ElseIf details.rbLAST.Checked Then
                        tmp = tmp + details.rbLAST.Text & " - "
                    ElseIf details.rbFIX.Checked Then
                        tmp = tmp + details.rbFIX.Text & " - "
                    End If
                    ' Drops the last four characters of each caption before appending its
                    ' value and unit; a shorter caption makes Left throw. The cleaning caption
                    ' below drops six.
                    tmp = tmp + Microsoft.VisualBasic.Left(details.lblMinReg.Text, Len(details.lblMinReg.Text) - 4) & ": " & details.lblMinRegV.Text & "%"

                    ' All six descriptions for this device go to ProgLog(1). The other entries
                    ' keep only the address and function set in the channel loop.
                    ProgLog(1).sParametro1 = tmp

                    TmpHI = Integer.Parse(param3, Globalization.NumberStyles.AllowHexSpecifier)
                    ' The restart text likewise names whichever of its two options is checked, or
                    ' neither.
                    tmp = details.grpRestart.Text & ": "
                    If details.rbONfix.Checked Then
                        tmp = tmp + details.rbONfix.Text & " - "
                    ElseIf details.rbONlast.Checked Then
                        tmp = tmp + details.rbONlast.Text & " - "
                    End If
                    tmp = tmp + Microsoft.VisualBasic.Left(details.lblRestart.Text, Len(details.lblRestart.Text) - 4) & ": " & details.lblRestartV.Text & "%"
                    ProgLog(1).sParametro2 = tmp
                    TmpHI = Integer.Parse(param4, Globalization.NumberStyles.AllowHexSpecifier)
                    ' Ramp and stairslight values are logged with an "s" unit, cleaning time with
                    ' "min", and the levels with "%".
                    tmp = Microsoft.VisualBasic.Left(details.lblRamp.Text, Len(details.lblRamp.Text) - 4) & ": " & details.lblRampV.Text & "s"
                    ProgLog(1).sParametro3 = tmp

                    TmpHI = Integer.Parse(param5, Globalization.NumberStyles.AllowHexSpecifier)
                    tmp = Microsoft.VisualBasic.Left(details.lblStairslight.Text, Len(details.lblStairslight.Text) - 4) & ": " & _
                                details.lblStairslightV.Text & "s"
                    ProgLog(1).sParametro4 = tmp

                    TmpHI = Integer.Parse(param6, Globalization.NumberStyles.AllowHexSpecifier)
                    tmp = Microsoft.VisualBasic.Left(details.lblStairsCleaning.Text, Len(details.lblStairsCleaning.Text) - 6) & ": " & _
                                details.lblStairsCleaningV.Text & "min"
                    ProgLog(1).sParametro5 = tmp

                    TmpHI = Integer.Parse(param7, Globalization.NumberStyles.AllowHexSpecifier)
                    ' The sixth description also carries the master/slave and groups selections
                    ' from the two combo boxes on the details form.
                    tmp = Microsoft.VisualBasic.Left(details.lblRegSpeed.Text, Len(details.lblRegSpeed.Text) - 4) & ": " & details.lblRegSpeedV.Text & "% - "
                    tmp = tmp + details.lblMasterSlave.Text & ": " & details.cmbMasterSlave.Text & " - "
                    tmp = tmp + details.lblGroupsFam.Text & ": " & details.cmbGroupsFam.Text
                    ProgLog(1).sParametro6 = tmp

                ElseIf err = UABC_442ABT4R2_4TX Or err = UABC_442ABT4R2_4TXV1 Then
                    ' Comando che aggiunge la programmazione di AUX4
                    mid_IDP = mid_IDP + Microsoft.VisualBasic.Right("00" + Hex(AvePrgMsg.ChParam(0, 2)), 2)
                    ' The extended string is cut at fixed offsets into 8, 8 and 2 characters. The
                    ' last piece is the appended AUX4 byte.
                    programParam = Microsoft.VisualBasic.Left(mid_IDP, 8)
                    param3 = Mid(mid_IDP, 9, 8)
                    param4 = Mid(mid_IDP, 17, 2)
                    ' This branch fills no ProgLog parameter descriptions, so the log entries hold
                    ' only the channel addresses and functions.
                    sqlcommand = sqlcommand & ",?,?,?)"
                    OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                    OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                    OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                ElseIf err = UABC_53ABECO Then

                    ' This device is logged only when nParam is 6. Any other count shows the
                    ' warning and returns False without inserting.
                    If nParam = 6 Then

                        pIndex = nLen / nParam
                        ' Fixed layout: a 2-character first field, 16 characters holding eight
                        ' 2-digit addresses, 12 characters holding six power bytes, single
                        ' characters, and the last 2 characters.
                        programParam = Microsoft.VisualBasic.Left(mid_IDP, 2)
                        param3 = Mid(mid_IDP, 3, 16)
                        param4 = Mid(mid_IDP, 19, 12)
                        param5 = Mid(mid_IDP, 31, 1)
                        param6 = Mid(mid_IDP, 32, 1)
                        param7 = Microsoft.VisualBasic.Right(mid_IDP, 2)
                        sqlcommand = sqlcommand & ",?,?,?,?,?,?)"
                        OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                        OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                        OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                        OleDbCommand.Parameters.AddWithValue("@Param4", param5)
                        OleDbCommand.Parameters.AddWithValue("@Param5", param6)
                        OleDbCommand.Parameters.AddWithValue("@Param6", param7)
                        ' Parameters 1, 4, 5 and 6 are described through ParamPannelli. The
                        ' addresses and powers are formatted here instead.
                        pIndex = Integer.Parse(programParam, Globalization.NumberStyles.HexNumber)
                        OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                        ProgLog(1).sParametro1 = OleDbCommand2.ExecuteScalar
                        ' Each address is copied as its two characters, unparsed. For example,
                        ' "0A" is logged as "Add1=0A".
                        ProgLog(1).sParametro2 = "Add1=" + Microsoft.VisualBasic.Left(param3, 2) & " - "
                        ProgLog(1).sParametro2 = ProgLog(1).sParametro2 + "Add2=" + Mid(param3, 3, 2) & " - "
                        ProgLog(1).sParametro2 = ProgLog(1).sParametro2 + "Add3=" + Mid(param3, 5, 2) & " - "
                        ProgLog(1).sParametro2 = ProgLog(1).sParametro2 + "Add4=" + Mid(param3, 7, 2) & " - "
                        ProgLog(1).sParametro2 = ProgLog(1).sParametro2 + "Add5=" + Mid(param3, 9, 2) & " - "
                        ProgLog(1).sParametro2 = ProgLog(1).sParametro2 + "Add6=" + Mid(param3, 11, 2) & " - "
                        ProgLog(1).sParametro2 = ProgLog(1).sParametro2 + "Add7=" + Mid(param3, 13, 2) & " - "
                        ProgLog(1).sParametro2 = ProgLog(1).sParametro2 + "Add8=" + Microsoft.VisualBasic.Right(param3, 2)
                        ' Each power byte is in tenths of a kilowatt: "1F" is 31 and is logged
                        ' as "3.1kW".
                        ProgLog(1).sParametro3 = "Pw1=" & Integer.Parse(Microsoft.VisualBasic.Left(param4, 2), Globalization.NumberStyles.AllowHexSpecifier) \ 10 & "." & Integer.Parse(Microsoft.VisualBasic.Left(param4, 2), Globalization.NumberStyles.AllowHexSpecifier) Mod 10 & "kW - "
                        ProgLog(1).sParametro3 = ProgLog(1).sParametro3 + "Pw2=" & Integer.Parse(Mid(param4, 3, 2), Globalization.NumberStyles.AllowHexSpecifier) \ 10 & "." & Integer.Parse(Mid(param4, 3, 2), Globalization.NumberStyles.AllowHexSpecifier) Mod 10 & "kW - "
                        ProgLog(1).sParametro3 = ProgLog(1).sParametro3 + "Pw3=" & Integer.Parse(Mid(param4, 5, 2), Globalization.NumberStyles.AllowHexSpecifier) \ 10 & "." & Integer.Parse(Mid(param4, 5, 2), Globalization.NumberStyles.AllowHexSpecifier) Mod 10 & "kW - "
                        ProgLog(1).sParametro3 = ProgLog(1).sParametro3 + "Pw4=" & Integer.Parse(Mid(param4, 7, 2), Globalization.NumberStyles.AllowHexSpecifier) \ 10 & "." & Integer.Parse(Mid(param4, 7, 2), Globalization.NumberStyles.AllowHexSpecifier) Mod 10 & "kW - "
                        ' The fifth and sixth power bytes are labelled for the channel pairs 5-6
                        ' and 7-8.
                        ProgLog(1).sParametro3 = ProgLog(1).sParametro3 + "Pw5-6=" & Integer.Parse(Mid(param4, 9, 2), Globalization.NumberStyles.AllowHexSpecifier) \ 10 & "." & Integer.Parse(Mid(param4, 9, 2), Globalization.NumberStyles.AllowHexSpecifier) Mod 10 & "kW - "
                        ProgLog(1).sParametro3 = ProgLog(1).sParametro3 + "Pw7-8=" & Integer.Parse(Microsoft.VisualBasic.Right(param4, 2), Globalization.NumberStyles.AllowHexSpecifier) \ 10 & "." & Integer.Parse(Microsoft.VisualBasic.Right(param4, 2), Globalization.NumberStyles.AllowHexSpecifier) Mod 10 & "kW"
                        ' Param4 and Param5 are single characters, so each of these lookup values
                        ' is in the range 0-15.
                        pIndex = Integer.Parse(param5, Globalization.NumberStyles.HexNumber)
                        OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='4' AND ValoreParametro=" & pIndex
                        ProgLog(1).sParametro4 = OleDbCommand2.ExecuteScalar
                        pIndex = Integer.Parse(param6, Globalization.NumberStyles.HexNumber)
                        OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='5' AND ValoreParametro=" & pIndex
                        ProgLog(1).sParametro5 = OleDbCommand2.ExecuteScalar
                        pIndex = Integer.Parse(param7, Globalization.NumberStyles.HexNumber)
                        OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='6' AND ValoreParametro=" & pIndex
                        ProgLog(1).sParametro6 = OleDbCommand2.ExecuteScalar

                    Else
                        ' The warning uses language texts 25 and 166. Both connections are closed
                        ' here because the Return leaves the Try without reaching the closing
                        ' lines after the insert.
                        newMsgBox(Color.Orange, getLanguageText(25, 255), getLanguageText(166, 255), My.Resources.iAlert, False, False)
                        tmpOledbCn.Close()
                        tmpOledbCn2.Close()
                        Return False
                    End If

                ElseIf err = UABC_442ABTC6 Or err = UABC_44_ABT6S Or err = UABC_442ABTC6V1 Or err = UABC_44_ABT6SV1 Then
                    ' Only nParam 4 is handled for these devices; any other count shows the
                    ' warning and inserts nothing.
                    If nParam = 4 Then

                        ' Param3 is 4 characters when mid_IDP has 10, else 2. At two bits per
                        ' channel it covers either 8 or 4 channels.
                        programParam = Microsoft.VisualBasic.Left(mid_IDP, 2)
                        param3 = Mid(mid_IDP, 3, 2)
                        If Len(mid_IDP) = 10 Then
                            param4 = Mid(mid_IDP, 5, 4)
                            param5 = Mid(mid_IDP, 9, 2)
                        Else
                            param4 = Mid(mid_IDP, 5, 2)
                            param5 = Mid(mid_IDP, 7, 2)
                        End If
                        sqlcommand = sqlcommand & ",?,?,?,?)"
                        ' Param3 holds the 2- or 4-character mask, and Param4 holds the two
                        ' characters that follow it.
                        OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                        OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                        OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                        OleDbCommand.Parameters.AddWithValue("@Param4", param5)

                        For i = 1 To nCanali
                            ' Param1 is a bitmask with bit i-1 for channel i. For example "05"
                            ' gives 1, 0, 1 for channels 1 to 3.
                            pIndex = (Integer.Parse(programParam, Globalization.NumberStyles.AllowHexSpecifier) And (1 << (i - 1))) >> (i - 1)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                            ' With a single bit per channel, the first lookup value is always 0 or
                            ' 1.
                            ProgLog(i).sParametro1 = OleDbCommand2.ExecuteScalar

                            ' For this device, parameters 2 and 4 are always described with
                            ' value 0.
                            pIndex = 0
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='2' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro2 = OleDbCommand2.ExecuteScalar

                            ' Two bits per channel, with the lowest pair for channel 1. For
                            ' example "E4" gives 0, 1, 2, 3 for channels 1 to 4.
                            pIndex = (Integer.Parse(param4, Globalization.NumberStyles.AllowHexSpecifier) And (3 << ((i - 1) * 2))) >> ((i - 1) * 2)
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='3' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro3 = OleDbCommand2.ExecuteScalar

                            pIndex = 0
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='4' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro4 = OleDbCommand2.ExecuteScalar
                        Next i
                    Else
                        newMsgBox(Color.Orange, getLanguageText(25, 255), getLanguageText(166, 255), My.Resources.iAlert, False, False)
                        tmpOledbCn.Close()
                        tmpOledbCn2.Close()
                        Return False
                    End If

                ElseIf err = UABC_53ABRTM_PV Or err = UABC_53ABRTM_PV_V2 Then

                    ' The bytes at 17 and 19 are each split in two. And &H11 keeps bits 0 and
                    ' 4, while the rest, masked with &HEE and halved, moves down one bit. &H37
                    ' gives "11" and "13". The masked value is always even, so the division is
                    ' exact.
                    programParam = Microsoft.VisualBasic.Left(mid_IDP, 8)
                    param3 = Mid(mid_IDP, 9, 8)
                    ' The byte at characters 17-18 is parsed first. The byte at 19-20 is parsed
                    ' the same way, and its masked halves are appended after the first byte's.
                    pIndex = Integer.Parse(Mid(mid_IDP, 17, 2), Globalization.NumberStyles.AllowHexSpecifier)
                    param4 = Microsoft.VisualBasic.Right("00" + Hex(pIndex And &H11), 2)
                    param5 = Microsoft.VisualBasic.Right("00" + Hex((pIndex And &HEE) / 2), 2)
                    pIndex = Integer.Parse(Mid(mid_IDP, 19, 2), Globalization.NumberStyles.AllowHexSpecifier)
                    param4 = param4 + Microsoft.VisualBasic.Right("00" + Hex(pIndex And &H11), 2)
                    param5 = param5 + Microsoft.VisualBasic.Right("00" + Hex((pIndex And &HEE) / 2), 2)

                    ' param6 is one byte that every channel shares for parameter 5.
                    param6 = Mid(mid_IDP, 21, 2)
                    sqlcommand = sqlcommand & ",?,?,?,?,?)"
                    OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                    OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                    OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                    OleDbCommand.Parameters.AddWithValue("@Param4", param5)
                    OleDbCommand.Parameters.AddWithValue("@Param5", param6)
                    ' Parameters 1 and 2 take one byte per channel from eight-character groups, so
                    ' only four channels fit. A fifth channel finds no characters, and the parse
                    ' throws.
                    For i = 1 To nCanali
                        pIndex = Integer.Parse(Mid(programParam, i * 2 - 1, 2), Globalization.NumberStyles.AllowHexSpecifier)
                        OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                        ProgLog(i).sParametro1 = OleDbCommand2.ExecuteScalar

                        pIndex = Integer.Parse(Mid(param3, i * 2 - 1, 2), Globalization.NumberStyles.AllowHexSpecifier)
                        OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='2' AND ValoreParametro=" & pIndex
                        ProgLog(i).sParametro2 = OleDbCommand2.ExecuteScalar

                        ' param4 is four hex digits built from two masked bytes and read as one
                        ' number, two bits per channel. For example, "1111" gives 1, 0 and 1 for
                        ' channels 1 to 3.
                        pIndex = (Integer.Parse(param4, Globalization.NumberStyles.AllowHexSpecifier) And (3 << ((i - 1) * 2))) >> ((i - 1) * 2)
                        OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='3' AND ValoreParametro=" & pIndex
                        ProgLog(i).sParametro3 = OleDbCommand2.ExecuteScalar

                        ' Parameter 4 is always described with value 0. Parameter 5 uses the
                        ' one byte at 21-22 for every channel.
                        pIndex = 0
                        OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='4' AND ValoreParametro=" & pIndex
                        ProgLog(i).sParametro4 = OleDbCommand2.ExecuteScalar

                        pIndex = Integer.Parse(param6, Globalization.NumberStyles.AllowHexSpecifier)
                        OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='5' AND ValoreParametro=" & pIndex
                        ProgLog(i).sParametro5 = OleDbCommand2.ExecuteScalar
                    Next i

                ElseIf err = UABC_44xABTM03B Then 'iTC-06B Add.
                    ' Fix comando programmazione numerico (comando iTC-6)
                    If nParam = 16 Then
                        programParam = mid_IDP
                        sqlcommand = sqlcommand & ",?)"
                        OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                        ' Only ProgLog(1) gets a description here, looked up with value 0.
                        OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=0"
                        ProgLog(1).sParametro1 = OleDbCommand2.ExecuteScalar
                    Else
                        newMsgBox(Color.Orange, getLanguageText(25, 255), getLanguageText(166, 255), My.Resources.iAlert, False, False)
                        tmpOledbCn.Close()
                        tmpOledbCn2.Close()
                        Return False
                    End If

                ElseIf err = UABC_ABAN02 Then
                    ' Fix comando programmazione numerico (comando ITS-02 Add.)
                    If nParam = 5 Then
                        ' Fixed layout of 4, 8, 8, 4 and 4 characters. Every description is
                        ' looked up with value 0, so none depend on the programmed values.
                        programParam = Microsoft.VisualBasic.Left(mid_IDP, 4)
                        ' The pieces start at characters 5, 13, 21 and 25, after the 4-character
                        ' first field.
                        param3 = Mid(mid_IDP, 5, 8)
                        param4 = Mid(mid_IDP, 13, 8)
                        param5 = Mid(mid_IDP, 21, 4)
                        param6 = Mid(mid_IDP, 25, 4)
                        sqlcommand = sqlcommand & ",?,?,?,?,?)"
                        OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                        OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                        OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                        OleDbCommand.Parameters.AddWithValue("@Param4", param5)
                        OleDbCommand.Parameters.AddWithValue("@Param5", param6)

                        For i = 1 To nCanali
                            pIndex = 0
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro1 = OleDbCommand2.ExecuteScalar
                            pIndex = 0
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='2' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro2 = OleDbCommand2.ExecuteScalar
                            pIndex = 0
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='3' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro3 = OleDbCommand2.ExecuteScalar
                            pIndex = 0
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='4' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro4 = OleDbCommand2.ExecuteScalar
                            pIndex = 0
                            OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='5' AND ValoreParametro=" & pIndex
                            ProgLog(i).sParametro5 = OleDbCommand2.ExecuteScalar
                        Next
                    Else
                        newMsgBox(Color.Orange, getLanguageText(25, 255), getLanguageText(166, 255), My.Resources.iAlert, False, False)
                        tmpOledbCn.Close()
                        tmpOledbCn2.Close()
                        Return False
                    End If

                ElseIf nParam = 3 Then

                    ' Reached by code 6 and the two UABC_44_ABDI codes. The layout is 2, 4 and
                    ' 4 characters, each parsed whole and described once on ProgLog(1).
                    pIndex = nLen / nParam
                    programParam = Microsoft.VisualBasic.Left(mid_IDP, 2)
                    param3 = Mid(mid_IDP, 3, 4)
                    ' Right takes the last four characters, which match characters 7-10 only
                    ' when mid_IDP has exactly 10.
                    param4 = Microsoft.VisualBasic.Right(mid_IDP, 4)
                    sqlcommand = sqlcommand & ",?,?,?)"
                    OleDbCommand.Parameters.AddWithValue("@Param1", programParam)
                    OleDbCommand.Parameters.AddWithValue("@Param2", param3)
                    OleDbCommand.Parameters.AddWithValue("@Param3", param4)
                    ' Each of the three fields is parsed whole. For example, a param3 of "0100" is
                    ' looked up as 256.
                    pIndex = Integer.Parse(programParam, Globalization.NumberStyles.HexNumber)
                    OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='1' AND ValoreParametro=" & pIndex
                    ProgLog(1).sParametro1 = OleDbCommand2.ExecuteScalar

                    pIndex = Integer.Parse(param3, Globalization.NumberStyles.HexNumber)
                    OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='2' AND ValoreParametro=" & pIndex
                    ProgLog(1).sParametro2 = OleDbCommand2.ExecuteScalar

                    pIndex = Integer.Parse(param4, Globalization.NumberStyles.HexNumber)
                    OleDbCommand2.CommandText = "SELECT DescrParametroL" & CStr(iLanguage) & " FROM ParamPannelli WHERE Pannello =" & sPannID & " AND Parametro='3' AND ValoreParametro=" & pIndex
                    ProgLog(1).sParametro3 = OleDbCommand2.ExecuteScalar

                Else
                    ' Only code 6 and the two UABC_44_ABDI codes reach this point, and only when
                    ' nParam is not 3.
                    newMsgBox(Color.Orange, getLanguageText(25, 255), getLanguageText(166, 255), My.Resources.iAlert, False, False)
                    tmpOledbCn.Close()
                    tmpOledbCn2.Close()
                    Return False
                End If

                ' Debug.Print writes only in Debug builds.
                Debug.Print(sqlcommand)
                ' The text is assigned only now, after the chosen branch has closed VALUES.
                OleDbCommand.CommandText = sqlcommand

                ' ExecuteNonQuery sends the INSERT with the bound values. A failure goes to the
                ' Catch with no row written.
                OleDbCommand.ExecuteNonQuery()
                ' Both connections are closed before the dataset is refilled.
                tmpOledbCn.Close()
                tmpOledbCn2.Close()
                ' The result is set to True before the refill. If the refill or the ID read below
                ' throws, the Catch sets it back to False, although the row is already stored.
                saveRecord = True
                ' After the refill, the newest row is taken as the last one. Its ID is stamped
                ' on all eight ProgLog entries whatever nCanali is, so ProgLog needs indexes 1
                ' to 8.
                LogMessaggiTableAdapter.Fill(Me.AveBusDataSet.LogMessaggi)
                ' MoveLast takes the last row in the binding source's current order as the row
                ' just inserted.
                Me.logMessaggiBindingSource.MoveLast()
                tmpLog = Me.logMessaggiBindingSource.Current
                ' The "ID" field of the current row is converted to Long on assignment.
                idLog = tmpLog("ID")
                For i = 1 To 8
                    ProgLog(i).iIDLog = idLog
                Next

            Catch oledbException As Exception
                ' Any exception inside the Try lands here. Closing an already closed
                ' connection does nothing, so this is fine whichever step failed.
                tmpOledbCn.Close()
                tmpOledbCn2.Close()
                ' The error box joins language texts 167 and 24 with the exception message.
                newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(167, 255) & " " & getLanguageText(24, 255) & " " & oledbException.Message, My.Resources.iCancel, False, False)
                saveRecord = False

            End Try
        End If
    End Function

#End Region

End Class
