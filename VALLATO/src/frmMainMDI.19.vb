' Turns captured bus messages into readable type descriptions, looks up localized text in the
' sLingua table, opens report views from menu items, and saves or clears sniffed messages in the
' Sniffer table of the AVEBus.mdb Access database, which sits in the application directory and is
' reached through OleDb. getMessageTypeDescription branches on message.msg and then on chosen
' dataBytes to build a text suffix. addMessageRecord splits a message string into header, data and
' CRC pieces, works out emitter, destination and length fields from its characters, and inserts
' one row when bSaveMsg is set. CancellaMessaggiMnu_Click deletes every row. Both database paths
' then refill AveBusDataSet.Sniffer through SnifferTableAdapter.
Imports System.Data.OleDb
Imports System.Threading.Thread
Imports System.Net.NetworkInformation

Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a text label for one message by nested Select Case on message.msg and then on
    ''' dataBytes(5), (6), (7) or (15). Most branches append with &amp;= to the empty start value.
    ''' Some assign with =, which replaces the text instead. A code that no branch matches leaves
    ''' whatever text has been built so far, which can be just "" or a prefix.
    ''' </summary>
    Private Function getMessageTypeDescription(ByVal message As StructAveMsg) As String
        ' The empty start value lets every &= branch below give only its own suffix, and lets an
        ' unknown msg return "".
        getMessageTypeDescription = ""
        ' TIPO DI MESSAGGIO - DESCRIZIONE----------------------------------
        Select Case message.msg
            ' For msg 13 the sub-type is in dataBytes(5). The trailing comments give the hex form
            ' of the decimal case values, for example 145 = &H91 and 169 = &HA9. A byte outside
            ' the listed cases returns "".
            Case 13 ' Parameters Read
                Select Case message.dataBytes(5)
                    Case 145 'pp 91
                        getMessageTypeDescription &= " - PROGRAMMING INFO (PARAMETERS STORED DATA)"
                    Case 153 'pp 99
                        getMessageTypeDescription &= " - PROGRAMMING CMD (PARAMETERS PROGRAM)"
                    Case 169 'PP A9
                        getMessageTypeDescription &= " - PROGRAMMING ACK (PARAMETERS ACKNOWLEDGE)"
                    Case 32
                        getMessageTypeDescription &= " - UID MODIFY RESULT (UID MANAGEMENT RESULT)"
                    Case 66
                        getMessageTypeDescription &= " - DEVICE INFO (UID MANAGEMENT INFO)"
                    Case 64
                        getMessageTypeDescription &= " - DEVICE SEARCH (UID MANAGEMENT SEARCH)"
                    Case 65
                        getMessageTypeDescription &= " - UID WRITE (UID MANAGEMENT WRITE)"
                    Case 67
                        getMessageTypeDescription &= " - DEVICE GO PROGRAM COMMAND (UID MANAGEMENT GO PROGRAM COMMAND)"
                    Case 68
                        getMessageTypeDescription &= " - UID MODIFY (UID MANAGEMENT MODIFY)"
                    Case 137
                        getMessageTypeDescription &= " - PROGRAMMING DISCOVERY (PARAMETERS DISCOVERY) Or Single CHANNEL READ"
                    Case 249
                        getMessageTypeDescription &= " - Single CHANNEL DATA (PARAMETERS)"

                End Select
            ' The analog write/read cases each add one fixed suffix, whatever the data bytes hold.
            Case 17  ' Analog Variable Write (Parameter)
                getMessageTypeDescription &= " - ANALOG VARIABLE WRITE (PARAMETER)"
            Case 23  ' Analog Variable write (Measurement)
                getMessageTypeDescription &= " - ANALOG VARIABLE WRITE (MEASUREMENT)"
            Case 2  ' Analog Variable write (Reference)
                getMessageTypeDescription &= " - ANALOG VARIABLE WRITE (REFERENCE)"
            Case 24
                getMessageTypeDescription &= " - ANALOG VARIABLE READ / COUNTER VALUE"
            Case 15 'aprocedure
                ' Uses = rather than &=, so every msg 15 label starts with " - Private MAIL". The
                ' nested cases below append the sub-type after it.
                getMessageTypeDescription = " - Private MAIL"
                ' The sub-type is read as a run of characters. Each level subtracts a base value
                ' from one byte and switches on the offset. Example: dataBytes(5)=69 and
                ' dataBytes(6)=80 give offsets 0 and 13, so the result is " - Private MAIL - ECO
                ' POWER MEASUREMENT - EP". The letter codes at the end of each label match the
                ' ASCII characters of those bytes.
                Select Case (message.dataBytes(5) - 69)
                    Case 0
                        Select Case (message.dataBytes(6) - 67)
                            Case 0
                                getMessageTypeDescription &= " - ECO CONFIG DATA RESPONSE - EC"
                            Case 13
                                getMessageTypeDescription &= " - ECO POWER MEASUREMENT - EP"
                            Case 15
                                getMessageTypeDescription &= " - ECO CONFIG DATA REQUEST - ER"
                            Case 16
                                getMessageTypeDescription &= " - ECO AVERAGE POWER MEASUREMENT - ES"
                        End Select
                    Case 1
                        Select Case (message.dataBytes(6) - 67)
                            Case 0
                                ' Three-character codes look at dataBytes(7) as well. Here 75 + 0,
                                ' 75 + 4 and 75 + 5 pick FCK, FCO and FCP.
                                Select Case (message.dataBytes(7) - 75)
                                    Case 0
                                        getMessageTypeDescription &= " - FW UPGRADE CHUNK - FCK"
                                    Case 4
                                        getMessageTypeDescription &= " - FW UPGRADE CHUNK OK - FCO"
                                    Case 5
                                        getMessageTypeDescription &= " - FW UPGRADE CHANGE PARTITION - FCP"
                                End Select
                            Case 11
                                ' This level compares dataBytes(7) with a named constant and with
                                ' the literal 82, not with an offset.
                                Select Case message.dataBytes(7)
                                    Case UABC_53ABC3S_TRIFASE
                                        getMessageTypeDescription &= " - FW UPGRADE CHUNK COUNTER REQUEST - FNA"
                                    Case 82
                                        getMessageTypeDescription &= " - FW UPGRADE CHUNK COUNTER RESPONSE - FNR"
                                End Select
                            Case 12
                                Select Case (message.dataBytes(7) - 79)
                                    Case 0
                                        ' A few labels, here and at the MS and TD cases, end with
                                        ' a vbTab that the others lack.
                                        getMessageTypeDescription &= " - FW UPGRADE Stop OK - FOO" & vbTab
                                    Case 1
                                        getMessageTypeDescription &= " - FW UPGRADE Stop - FOP"
                                End Select
                            Case 13
                                Select Case message.dataBytes(7)
                                    Case UABC_53ABC3S_TRIFASE
                                        getMessageTypeDescription &= " - FW UPGRADE PARTITION INDEX REQUEST - FPA"
                                    Case 82
                                        getMessageTypeDescription &= " - FW UPGRADE PARTITION INDEX RESPONSE - FPR"
                                End Select
                            Case 16
                                Select Case (message.dataBytes(7) - 79)
                                    Case 0
                                        getMessageTypeDescription &= " - FW UPGRADE START OK - FSO"
                                    Case 5
                                        getMessageTypeDescription &= " - FW UPGRADE START - FST"
                                End Select
                        End Select
                    Case 3
                        ' Under offset 3, dataBytes(6) is compared with 73 directly. dataBytes(7)
                        ' minus 78 then picks the card reader operation.
                        Select Case message.dataBytes(6)
                            Case 73
                                Select Case (message.dataBytes(7) - 78)
                                    Case 0
                                        getMessageTypeDescription &= " - CARD READER MATRIX REQUEST - HIN"
                                    Case 1
                                        getMessageTypeDescription &= " - CARD READER MATRIX RESPONSE - HIO"
                                    Case 2
                                        getMessageTypeDescription &= " - CARD READER MATRIX PROGRAM - HIP"
                                    Case 3
                                        getMessageTypeDescription &= " - CARD READER MATRIX ACKNOWLEDGE - HI"
                                    Case 4
                                        getMessageTypeDescription &= " - CARD READER INFO REQUEST - HIR"
                                    Case 5
                                        getMessageTypeDescription &= " -CARD READER INFO RESPONSE - HIS -"
                                        ' For the info response, dataBytes(15) carries the card or
                                        ' reader event and adds a second phrase. Some case values
                                        ' are named constants and others are literals.
                                        Select Case (message.dataBytes(15))
                                            Case 1
                                                getMessageTypeDescription &= " CARD LOCALLY ACCEPTED"
                                            Case 2
                                                getMessageTypeDescription &= " CARD LOCALLY REJECTED DUE ACCES DATA WRONG"
                                            Case 3
                                                getMessageTypeDescription &= " CARD EXTRACTED"
                                            Case 7
                                                getMessageTypeDescription &= " Do Not DISTURB On"
                                            Case 8
                                                getMessageTypeDescription &= " Do Not DISTURB OFF"
                                            Case 9
                                                getMessageTypeDescription &= " MAKE UP MY ROOM On"
                                            Case 10
                                                getMessageTypeDescription &= " MAKE UP MY ROOM OFF"
                                            Case 20
                                                getMessageTypeDescription &= " CARD CREATED"
                                            Case UABC_44xABTMSO_V2
                                                getMessageTypeDescription &= " CARD LOCALLY REJECTED DUE OUT Of TIME "
                                            Case UABC_53ECO11W
                                                getMessageTypeDescription &= " CARD LOCALLY REJECTED DUE CLIENT PRESENCE "
                                            Case 52
                                                getMessageTypeDescription &= " CARD LOCALLY REJECTED CREDIT EXHAUST "
                                            Case UABC_442TCW3MODULI
                                                getMessageTypeDescription &= " CARD LOCALLY REJECTED DUE CARD WRITING FAULT "
                                            Case UABC_442TCW2MODULI
                                                getMessageTypeDescription &= " CARD LOCALLY REJECTED DUE SUPERVISOR TIME OUT "
                                            Case 100
                                                getMessageTypeDescription &= " CARD VALIDATION REQUEST "
                                            Case 101
                                                getMessageTypeDescription &= " CARD ACCEPTED FROM SUPERVISOR "
                                            Case 102
                                                getMessageTypeDescription &= " CARD REJECTED FROM SUPERVISOR DUE ACCES DATA WRONG"
                                            Case 103
                                                getMessageTypeDescription &= " CARD REJECTED FROM SUPERVISOR DUE CARD In BLACK LIST"
                                            Case 104
                                                getMessageTypeDescription &= " CARD REJECTED FROM SUPERVISOR DUE OUT Of TIME "
                                            Case 105
                                                getMessageTypeDescription &= " CARD REJECTED FROM SUPERVISOR DUE OUT Of TIME BAND "
                                            Case 106
                                                getMessageTypeDescription &= " CARD REJECTED FROM SUPERVISOR DUE CREDIT EXHAUST "
                                            Case 250
                                                getMessageTypeDescription &= " READER DATA REFRESH With CARD INSERTED "
                                            Case 251
                                                getMessageTypeDescription &= " READER Single PROGRAMED "
                                            Case 252
                                                getMessageTypeDescription &= " READER Single RESET "
                                            Case 253
                                                getMessageTypeDescription &= " READER FAMILY RESET "
                                            Case 254
                                                getMessageTypeDescription &= " READER RESPONSE "

                                            ' Status 255 is matched but adds no text, so the label
                                            ' stops at " -CARD READER INFO RESPONSE - HIS -".
                                            Case 255
                                        End Select
                                End Select
                        End Select
                    Case 7
                        ' Sub-types L, P, R, T, U, V and Y share the same pattern: dataBytes(6)
                        ' minus 65 gives 0 for acknowledge, 2 for program/change, 3 for response
                        ' and 17 for request. Not every sub-type lists every offset.
                        Select Case (message.dataBytes(6) - 65)
                            Case 0
                                getMessageTypeDescription &= " -ECO LOADS ADDRESSES DATA ACKNOWLEDGE - LA"
                            Case 2
                                getMessageTypeDescription &= " - ECO LOADS ADDRESSES DATA PROGRAM - LC"
                            Case 3
                                getMessageTypeDescription &= " - ECO LOADS ADDRESSES DATA RESPONSE - LD"
                            Case 17
                                getMessageTypeDescription &= " - ECO LOADS ADDRESSES DATA REQUEST - LR"
                        End Select
                    Case 8
                        ' The measurement sub-type uses base 70 instead of 65. For example,
                        ' dataBytes(6)=80 gives offset 10 and " - INSTANT POWER MEASUREMENT - MP".
                        Select Case (message.dataBytes(6) - 70)
                            Case 0
                                getMessageTypeDescription &= " - THREE-PHASE POWER MEASUREMENT - MF"
                            Case 1
                                getMessageTypeDescription &= " - THREE-PHASE STATISTICS POWER MEASUREMENT - MG"
                            Case 10
                                getMessageTypeDescription &= " - INSTANT POWER MEASUREMENT - MP"
                            Case 13
                                getMessageTypeDescription &= " - STATISTICS POWER MEASUREMENT - MS" & vbTab
                            Case 14
                                getMessageTypeDescription &= " - THERMOSTAT TEMPERATURE MEASUREMENT - MT"
                        End Select
                    Case 11
                        Select Case (message.dataBytes(6) - 65)
                            Case 0
                                getMessageTypeDescription &= " - ECO LOADS POWERS DATA ACKNOWLEDGE - PA"
                            Case 2
                                getMessageTypeDescription &= " - ECO LOADS POWERS DATA PROGRAM - PC"
                            Case 3
                                getMessageTypeDescription &= " - ECO LOADS POWERS DATA RESPONSE - PD"
                            Case 17
                                getMessageTypeDescription &= " - ECO LOADS POWERS DATA REQUEST - PR"
                        End Select
                    Case 13
                        Select Case (message.dataBytes(6) - 65)
                            Case 0
                                getMessageTypeDescription &= " - ROUTINE INFO DATA ACKNOWLEDGE - RA"
                            Case 2
                                getMessageTypeDescription &= " - ROUTINE INFO DATA PROGRAM - RC"
                            Case 3
                                getMessageTypeDescription &= " - ROUTINE INFO DATA RESPONSE - RD"
                            Case 4
                                getMessageTypeDescription &= " - ROUTINE EXECUTE COMMAND - RE"
                            Case 17
                                getMessageTypeDescription &= " - ROUTINE INFO DATA REQUEST - RR"
                        End Select
                    Case 15
                        Select Case (message.dataBytes(6) - 65)
                            Case 0
                                getMessageTypeDescription &= " - THERMOSTAT THERMO PROFILES ACKNOWLEDGE - TA"
                            Case 2
                                getMessageTypeDescription &= " - THERMOSTAT THERMO PROFILES PROGRAM - TC"
                            Case 3
                                getMessageTypeDescription &= " - THERMOSTAT THERMO PROFILES RESPONSE - TD" & vbTab
                            Case 17
                                getMessageTypeDescription &= " - THERMOSTAT THERMO PROFILES REQUEST - TR"
                        End Select
                    Case 16
                        Select Case (message.dataBytes(6) - 65)
                            Case 0
                                getMessageTypeDescription &= " - THERMOSTAT USER PARAMETERS ACKNOWLEDGE - UA"
                            Case 2
                                getMessageTypeDescription &= " - THERMOSTAT USER PARAMETERS PROGRAM - UC"
                            Case 3
                                getMessageTypeDescription &= " - THERMOSTAT USER PARAMETERS RESPONSE - UD"
                            Case 17
                                getMessageTypeDescription &= " - THERMOSTAT USER PARAMETERS REQUEST - UR"
                        End Select
                    Case 17
                        Select Case (message.dataBytes(6) - 65)
                            Case 0
                                getMessageTypeDescription &= " - THERMOSTAT MODE & VIEW PARAMETERS ACKNOWLEDGE - VA"
                            Case 2
                                getMessageTypeDescription &= " - THERMOSTAT MODE & VIEW PARAMETERS PROGRAM - VC"
                        End Select
                    Case 20
                        Select Case (message.dataBytes(6) - 65)
                            Case 0
                                getMessageTypeDescription &= " - ECO LOADS PRIORITIES DATA ACKNOWLEDGE - YA"
                            Case 2
                                getMessageTypeDescription &= " - ECO LOADS PRIORITIES DATA CHANGE - YC"
                        End Select
                End Select

            Case 19
                getMessageTypeDescription = " - COMPLEX APPLICATION"
            Case 10
                getMessageTypeDescription = " - THRESHOLD STATUS/ ASSIGNED RESOURCE"
            Case 4 ' Diagnostic Request / Response
                ' Chooses between the two texts by dataBytes(1) + 1. dataBytes(1)=10 gives 11 and
                ' " - STATUS RESPONSE". Any other value, such as 7, gives " - STATUS REQUEST
                ' REPORT".
                If (message.dataBytes(1) + 1) = 11 Then
                    getMessageTypeDescription = " - STATUS RESPONSE"
                Else
                    getMessageTypeDescription = " - STATUS REQUEST REPORT"
                End If
            Case 3 ' Diagnostic Request
                ' Here a sum of 8 (dataBytes(1)=7) means request. Every other value is reported as
                ' a response.
                If ((message.dataBytes(1) + 1) = 8) Then
                    getMessageTypeDescription &= " - DIAGNOSTIC REQUEST"
                Else
                    getMessageTypeDescription &= " - DIAGNOSTIC RESPONSE"
                End If
            Case 30
                getMessageTypeDescription = " - SELF TEST"
            Case 8
                getMessageTypeDescription = " - OPERATION REFERENCE SETTING / ENGAGED RESOURCE "
            Case 11
                getMessageTypeDescription = " - TEXT TRANSFER"
            Case 12
                getMessageTypeDescription = " - CONFIDENTIAL CODE"
            Case 28
                ' Only 0 and 2 in dataBytes(5) give OFF/On. Any other value assigns the plain " -
                ' ALARM" label.
                If (message.dataBytes(5) = 0) Then
                    getMessageTypeDescription &= " - ALARM OFF"
                ElseIf (message.dataBytes(5) = 2) Then
                    getMessageTypeDescription &= " - ALARM On"
                Else
                    getMessageTypeDescription = " - ALARM"
                End If
            Case 9
                ' Dimmer commands are first split by dataBytes(1) + 1. At 8, dataBytes(5) picks
                ' off/on/toggle. At 9, dataBytes(6) = 8 or 248 picks increment or decrement. At
                ' 10, the destination decides between actuator and dimmer level. Any other value
                ' falls through to the on/off + analog label. At 8 or 9, a data byte outside the
                ' listed values leaves the result "".
                If ((message.dataBytes(1) + 1) = 8) Then
                    If message.dataBytes(5) = 193 Then
                        getMessageTypeDescription &= " - DIMMER OFF"
                    ElseIf message.dataBytes(5) = 65 Then
                        getMessageTypeDescription &= " - DIMMER On"
                    ElseIf (message.dataBytes(5) = 129) Then
                        getMessageTypeDescription &= " - DIMMER TOGGLE"
                    End If
                Else
                    If ((message.dataBytes(1) + 1) = 9) Then
                        If (message.dataBytes(6) = 8) Then
                            getMessageTypeDescription &= " - DIMMER INCREMENT"
                        ElseIf (message.dataBytes(6) = 248) Then
                            getMessageTypeDescription &= " - DIMMER DECREMENT"
                        End If
                    Else
                        ' And evaluates both sides. With dataBytes(1)=9 and message.dest=13 the
                        ' label is REGULATION ACTUATOR; the same length with any other dest gives
                        ' DIMMER Set LEVEL.
                        If ((message.dataBytes(1) + 1 = 10) And (message.dest = 13)) Then
                            getMessageTypeDescription &= " - REGULATION ACTUATOR Set LEVEL"
                        ElseIf ((message.dataBytes(1) + 1 = 10)) Then
                            getMessageTypeDescription &= " - DIMMER Set LEVEL"
                        Else
                            getMessageTypeDescription &= " - On/OFF + ANALOG CONTROL"
                        End If
                    End If
                End If
        End Select
    End Function
    ''' <summary>
    ''' Returns the current iLanguage value with no declared return type. The value is the 1-based
    ''' language number that getLanguageText reduces by one.
    ''' </summary>
    Public Function getLanguage()
        getLanguage = iLanguage
    End Function
    ''' <summary>
    ''' Looks up one localized string by index. The default defLang of 255 acts as a sentinel
    ''' meaning "use the current language".
    ''' </summary>
    Public Function getLanguageText(ByVal idx As Integer, Optional ByVal defLang As Integer = 255) As String
        Try
            If defLang = 255 Then
                ' iLanguage is 1-based while the first sLingua dimension is 0-based, so language 1
                ' reads row 0.
                getLanguageText = sLingua(iLanguage - 1, idx)
            Else
                ' An explicit defLang is used directly as the 0-based row, with no -1 adjustment.
                getLanguageText = sLingua(defLang, idx)
            End If
        Catch ex As Exception
            ' Any failure, such as an index outside sLingua, returns the literal text "Exception"
            ' instead of raising, so callers always get a string.
            getLanguageText = "Exception"
        End Try
    End Function

    ''' <summary>
    ''' Each report menu handler follows the same order: set the caption from sLingua, show
    ''' myReport, keep it on top, call manageReportMenu(False), then ask the form to load the
    ''' matching data set.
    ''' </summary>
    Private Sub DispositiviProgrammatiMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DispositiviProgrammatiMnu.Click
        myReport.Text = sLingua(iLanguage - 1, 170)    'DISPOSITIVI PROGRAMMATI"
        myReport.Show()
        myReport.TopMost = True
        manageReportMenu(False)
        myReport.reloadDevices()
    End Sub

    ''' <summary>
    ''' Handles both the menu item and the MessaggiIntercettati control, so either one opens the
    ''' captured-messages view.
    ''' </summary>
    Private Sub MessaggiIntercettatiMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessaggiIntercettatiMnu.Click, MessaggiIntercettati.Click
        myReport.Text = sLingua(iLanguage - 1, 169)    'MESSAGGI INTERCETTATI"
        myReport.Show()
        myReport.TopMost = True
        manageReportMenu(False)
        myReport.reloadMessages()
    End Sub

    ''' <summary>
    ''' Same sequence as the other report handlers, loading the plant summary with reloadPlant.
    ''' </summary>
    Private Sub RiassuntivoImpiantoMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RiassuntivoImpiantoMnu.Click
        myReport.Text = sLingua(iLanguage - 1, 180)    'RIASSUNTIVO IMPIANTO"
        myReport.Show()
        myReport.TopMost = True
        manageReportMenu(False)
        myReport.reloadPlant()
    End Sub
    ''' <summary>
    ''' Parses one captured message string into the columns of the Sniffer table and inserts it when
    ''' bSaveMsg is true. Fields are derived whether or not saving is on. The string must hold at
    ''' least 15 characters for the Mid calls that read positions 13 and 14.
    ''' </summary>
    Private Sub addMessageRecord(ByVal sDevice As String, ByVal sDate As String, ByVal sDescr As String, ByVal sMessage As String)
        Dim oOleCmd As New OleDbCommand
        Dim i As Integer, c, j As Integer, k As Integer
        Dim m, mR, s As String
        Dim oleConnection As OleDbConnection
        ' The header is the first 15 characters trimmed, and the CRC field is the last 5
        ' characters.
        Dim sIndirb As String = Trim(Strings.Left(sMessage, 15))
        Dim scrc As String = Strings.Right(sMessage, 5)
        Dim sData As String
        ' Messages longer than 20 characters get a data field of Len - 20 characters starting at
        ' position 15. A 30-character message yields characters 15–24. Shorter messages store the
        ' placeholder "---".
        If Len(sMessage) > 20 Then
            sData = Trim(Mid(sMessage, 15, Len(sMessage) - 20))
        Else
            sData = "---"
        End If
        Dim em As String
        Dim de As String
        Dim ae As String

        '[Emitter],[Destination],[EmitterA],[DestinationA]),[TipoMsg], [Lunghezza])

        'CALCOLO EMITTER TRADUZIONE FORMALE
        i = Asc(Mid(sMessage, 1, 1)) - UABC_442053STW
        If i > 9 Then i -= 7
        j = Asc(Mid(sMessage, 2, 1)) - UABC_442053STW
        If j > 9 Then j -= 7
        ' Integer division by 8 drops the low three bits of the two-character byte. A byte of &HA8
        ' (168) gives 21, written as "15". Right("00" + Hex, 2) pads to two digits.
        em = Strings.Right("00" + Hex((i * 16 + j) \ 8), 2)


        'PRELEVO EMITTER DI APPOGGIO DAL MESSAGGIO
        ae = Mid(sMessage, 7, 2)

        'PRELEVO DESTINATION DI APPOGGIO DAL MESSAGGIO
        de = Mid(sMessage, 10, 2)

        'CALCOLO DESTINATION TRADUZIONE FORMALE
        i = Asc(Mid(sMessage, 13, 1)) - UABC_442053STW
        If i > 9 Then i -= 7
        j = Asc(Mid(sMessage, 14, 1)) - UABC_442053STW
        If j > 9 Then j -= 7

        k = Asc(Mid(sMessage, 4, 1)) - UABC_442053STW
        If k > 9 Then k -= 7

        ' Bit value 4 of character 4 adds 16 to i, and bit value 2 adds 16 to j. For example, i=5
        ' with that flag set becomes 21, written as "15". The largest result, 15 + 16 = 31, still
        ' fits two hex digits.
        If ((k And 4) <> 0) Then
            i += 16
        End If
        If ((k And 2) <> 0) Then
            j += 16
        End If

        s = Strings.Right("00" + Hex(i), 2)
        mR = Strings.Right("00" + Hex(j), 2)


        ' Characters 4 and 5 are recombined into one byte, reusing i and j after the destination
        ' values were already stored in s and mR.
        i = Asc(Mid(sMessage, 4, 1)) - UABC_442053STW
        If i > 9 Then i -= 7
        j = Asc(Mid(sMessage, 5, 1)) - UABC_442053STW
        If j > 9 Then j -= 7
        c = i * 16 + j

        ' Keeps the low 5 bits, then the next step adds one. A byte of &H27 (39) gives 7 and a
        ' stored length of 8.
        c = c And &H1F

        'CALCOLO LENGHT'
        c += 1

        ' The insert runs only while bSaveMsg is set. Otherwise the parsed values are discarded.
        If bSaveMsg Then
            Try

                ' Each call opens its own Jet connection to AVEBus.mdb in the application
                ' directory and closes it after the insert.
                m = "Provider= Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\AVEBus.mdb';"
                m += "Jet OLEDB:Database Password='<database-password>';"
                oleConnection = New OleDbConnection(m)
                oOleCmd.CommandType = CommandType.Text
                oOleCmd.Connection = oleConnection
                oleConnection.Open()
                ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls
                ' must stay in the same order as this column list.
                m = "INSERT INTO Sniffer(Dispositivo,Stringa,DataOra,Header,Dati,CRC,Emitter,Destination,EmitterA,DestinationA,TipoMsg,Lunghezza) "
                m += "VALUES (?,?,?,?,?,?,?,?,?,?,?,?)"
                oOleCmd.CommandText = m
                ' If(x, "") stores an empty string instead of Nothing. By position, Emitter
                ' receives mR, Destination receives s, EmitterA receives de, DestinationA receives
                ' ae, TipoMsg receives em, and Lunghezza receives c.
                oOleCmd.Parameters.AddWithValue("@Dispositivo", If(sDescr, ""))
                oOleCmd.Parameters.AddWithValue("@Stringa", If(sMessage, ""))
                oOleCmd.Parameters.AddWithValue("@DataOra", If(sDate, ""))
                oOleCmd.Parameters.AddWithValue("@Header", If(sIndirb, ""))
                oOleCmd.Parameters.AddWithValue("@Dati", If(sData, ""))
                oOleCmd.Parameters.AddWithValue("@CRC", If(scrc, ""))
                oOleCmd.Parameters.AddWithValue("@Emitter", If(mR, ""))
                oOleCmd.Parameters.AddWithValue("@Destination", If(s, ""))
                oOleCmd.Parameters.AddWithValue("@EmitterA", If(de, ""))
                oOleCmd.Parameters.AddWithValue("@DestinationA", If(ae, ""))
                oOleCmd.Parameters.AddWithValue("@TipoMsg", If(em, ""))
                oOleCmd.Parameters.AddWithValue("@Lunghezza", c)

                oOleCmd.ExecuteNonQuery()
                oleConnection.Close()
                ' Refilling the dataset after each insert lets grids bound to
                ' AveBusDataSet.Sniffer show the new row.
                SnifferTableAdapter.Fill(Me.AveBusDataSet.Sniffer)

            Catch ex As Exception
                ' Errors are reported in a brown message box built from localized texts plus the
                ' exception message, and the record is not saved.
                newMsgBox(Color.Brown, getLanguageText(25), getLanguageText(168) & " " & getLanguageText(24) & " " & ex.Message,
                              My.Resources.iCancel, False, False)
            Finally
                ' Closing again in Finally covers the case where an exception is raised after Open
                ' but before the Close above.
                If oleConnection IsNot Nothing Then oleConnection.Close()
            End Try
        End If


    End Sub
    ''' <summary>
    ''' Resets the ProgLog entries so a new programming log starts blank. Text fields become "",
    ''' numeric fields 0, and the six parameter fields the "---" placeholder.
    ''' </summary>
    Private Sub svuotaProgLog()

        Dim i As Integer
        ' Only indexes 1 through 8 are reset. Index 0, if the array has one, is not touched by
        ' this loop.
        For i = 1 To 8
            ProgLog(i).sMsgProg = ""
            ProgLog(i).iCanale = 0
            ProgLog(i).iFunzione = 0
            ProgLog(i).iIDLog = 0
            ProgLog(i).sDevice = ""
            ProgLog(i).sFunzione = ""
            ProgLog(i).sIndirizzo = ""
            ProgLog(i).sOptDescrizione = ""

            ' Parameters use "---" rather than "", matching the placeholder addMessageRecord
            ' stores for a missing data field.
            ProgLog(i).sParametro1 = "---"
            ProgLog(i).sParametro2 = "---"
            ProgLog(i).sParametro3 = "---"
            ProgLog(i).sParametro4 = "---"
            ProgLog(i).sParametro5 = "---"
            ProgLog(i).sParametro6 = "---"

        Next i

    End Sub
    ''' <summary>
    ''' Empties the Sniffer table, reports how many rows were removed, and refills the bound
    ''' dataset.
    ''' </summary>
    Public Sub CancellaMessaggiMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancellaMessaggiMnu.Click
        Dim oOleCmd As New OleDbCommand

        Dim m As String
        Dim oleConnection As OleDbConnection
        Dim lIst As Integer

        Try
            m = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\AVEBus.mdb';"
            m += "Jet OLEDB:Database Password='<database-password>';"
            oleConnection = New OleDbConnection(m)
            oOleCmd.CommandType = CommandType.Text
            oOleCmd.Connection = oleConnection
            oleConnection.Open()
            ' DELETE * FROM is Jet syntax and removes every captured message, with no filter.
            oOleCmd.CommandText = "DELETE * FROM Sniffer"
            ' ExecuteNonQuery returns the number of deleted rows. That count goes into the
            ' confirmation text, for example 0 when the table was already empty.
            lIst = oOleCmd.ExecuteNonQuery
            oleConnection.Close()
            newMsgBox(Color.DarkGreen, getLanguageText(107),
                   getLanguageText(164) & " " & lIst & " " & getLanguageText(175), My.Resources.Info, False, False)

            ' The refill runs only after a successful delete, so bound views become empty to match
            ' the table.
            SnifferTableAdapter.Fill(Me.AveBusDataSet.Sniffer)
        Catch ex As Exception
            ' On failure the error box shows the exception text. The dataset is not refilled and
            ' keeps its previous rows.
            newMsgBox(Color.Brown, getLanguageText(25), getLanguageText(UABC_44XABR1S) & " " & getLanguageText(24) & " " & ex.Message.ToString,
                        My.Resources.iCancel, False, False)
        End Try

    End Sub
End Class
