Imports System.Threading
Imports System.Globalization ' for the CultureInfo.InvariantCulture used in String formating
Imports System.IO.Ports
Imports System.Data.OleDb
Imports System.Net.Sockets
Imports System.Text

Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

#Region "Variabili globali"

    ' this variable says if something bad happened on serial port (see details)

    ' costanti per posizioni delle finestre

    ' Flag used to signal that the program is acquiring or sending to BRALANOR a message

    ' Tipo di salvataggio se' dispositivi o MDI

#End Region

#Region "Menu"
    Private Sub EsportaLOGMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsportaLOGMnu.Click
        myView = New DataView(Me.AveBusDataSet.LogMessaggi)
        myView.RowFilter = ""
        If myView.Count = 0 Then
            newMsgBox(Color.DarkGreen, getLanguageText(107, 255), getLanguageText(158, 255), My.Resources.iDatabase, False, False)
        Else
            ' 1 goes with the .log message export, 2 with the .pln plant export below; each table
            ' is checked on its own, so an empty one does not stop the other.
            iSaveType = 1
            dlgSave.InitialDirectory = My.Application.Info.DirectoryPath
            dlgSave.FileName = "*.log"
            dlgSave.Filter = getLanguageText(157, 255) & "|*.log"
            dlgSave.ShowDialog(Me)
        End If

        myView = New DataView(Me.AveBusDataSet.LogImpianto)
        myView.RowFilter = ""
        If myView.Count = 0 Then
            newMsgBox(Color.DarkGreen, getLanguageText(107, 255), getLanguageText(186, 255), My.Resources.iDatabase, False, False)
        Else
            iSaveType = 2
            dlgSave.InitialDirectory = My.Application.Info.DirectoryPath
            dlgSave.FileName = "*.pln"
            dlgSave.Filter = getLanguageText(184, 255) & "|*.pln"
            dlgSave.ShowDialog(Me)
        End If
    End Sub

    Private Sub ImportaLOGMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportaLOGMnu.Click
        importaLogDispositivi()
        importaLogImpianto()
    End Sub

    Private Sub CancellaLOGMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancellaLOGMnu.Click
        Dim cmd As OleDbCommand = New OleDbCommand
        Dim nRows As Integer
        Dim connString As String
        Dim conn As OleDbConnection

        Try
            connString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & My.Application.Info.DirectoryPath & "\AVEBus.mdb';"
            connString &= "Jet OLEDB:Database Password='<DB_PASSWORD>';"
            conn = New OleDbConnection(connString)
            cmd.CommandType = CommandType.Text
            cmd.Connection = conn

            ' The same connection is opened and closed around each delete; if the first delete
            ' fails the second is not attempted.
            conn.Open()
            ' Jet SQL accepts the asterisk in DELETE; nRows is the count reported to the user.
            cmd.CommandText = "DELETE * FROM LogMessaggi"
            nRows = cmd.ExecuteNonQuery()
            conn.Close()
            newMsgBox(Color.DarkGreen, getLanguageText(107, 255), getLanguageText(164, 255) & " " & nRows & " " & getLanguageText(163, 255) & " " & getLanguageText(182, 255), My.Resources.iDatabase, False, False)
            ' Refilled so the bound tables show the emptied database.
            LogMessaggiTableAdapter.Fill(Me.AveBusDataSet.LogMessaggi)

            conn.Open()
            cmd.CommandText = "DELETE * FROM LogImpianto"
            nRows = cmd.ExecuteNonQuery()
            conn.Close()
            newMsgBox(Color.DarkGreen, getLanguageText(107, 255), getLanguageText(164, 255) & " " & nRows & " " & getLanguageText(165, 255) & " " & getLanguageText(183, 255), My.Resources.iDatabase, False, False)
            LogImpiantoTableAdapter.Fill(Me.AveBusDataSet.LogImpianto)
        Catch ex As Exception
            If conn IsNot Nothing Then conn.Close()
            newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(63, 255) & " " & getLanguageText(24, 255) & " " & ex.Message.ToString(), My.Resources.iCancel, False, False)
        End Try
    End Sub

    Private Sub RiposizionaMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RiposizionaMnu.Click
        serial.Location = serpos
        details.Location = detpos
        modules.Location = modpos
        economizer.Location = ecopos
        commands.Location = cmdpos
        analog.Location = anapos
        remote.Location = rempos
        lights.Location = litpos
        testOut.Location = outpos
        sequencer.Location = seqpos
        discover.Location = dispos
        progOffline.Location = prgoffpos
        messages.Size = messages.getWinDimension()
        messages.btnMaximize.Enabled = True
        messages.btnMinimize.Enabled = False
        messages.Location = msgpos
        password.Location = passwordPos
        iotNet.Location = iotNetPos
        ' Size is first reset to the minimum, then the explicit height and width set the final
        ' size.
        iotNet.Size = iotNet.MinimumSize
        iotNet.Height = 351
        iotNet.Width = 780
        fwUpgrade.Location = fwUpgradetPos
        fwUpgrade.Size = fwUpgrade.MinimumSize
        fwUpgrade.Height = 450
        fwUpgrade.Width = 810
        fwUpgradeIotLike.Location = fwUpgradeIotLikePos
        fwUpgradeIotLike.Size = fwUpgradeIotLike.MinimumSize
        fwUpgradeIotLike.Height = 542
        fwUpgradeIotLike.Width = 791

        ' These forms may not exist yet and are only moved when created; about is moved only while
        ' visible.
        If progGuidata IsNot Nothing Then
            progGuidata.Size = progGuidata.getWinDimension()
            progGuidata.Location = progGuidataPos
        End If
        If progSemplificata IsNot Nothing Then
            progSemplificata.Size = progSemplificata.getWinDimension()
            progSemplificata.Location = progSemplificataPos
        End If
        If advancedFunctions IsNot Nothing Then advancedFunctions.Location = advpos
        If about.Visible Then about.Location = abtpos
    End Sub

    Private Sub InformazioniMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformazioniMnu.Click
        about.lblNrOfDevices.Text = getLanguageText(204, 255) & " " & sManagedDevices
        about.Show()
    End Sub

    Private Sub HelpInLineaMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpInLineaMnu.Click
        Dim psi As ProcessStartInfo
        ' One .mht help file per language under the resources folder, opened by the shell's
        ' default handler.
        psi = New ProcessStartInfo("file:\\" & My.Application.Info.DirectoryPath & "\resources\help" & getLanguage() & ".mht")
        Process.Start(psi)
    End Sub
#End Region

#Region "Porta seriale"
    Public Sub clearOutBuffer()
        Me.BRALANOR232.DiscardOutBuffer()
    End Sub

    Public Sub BRALANOR232_DiscardBuffers()
        Me.BRALANOR232.DiscardInBuffer()

        Me.BRALANOR232.DiscardOutBuffer()

        ' Clears the buffered text along with both port buffers.
        SerialString = ""
    End Sub

    Public Function BRALANOR232_IsCollision() As Boolean
        Return bCollision
    End Function

    Public Function BRALANOR232_IsOpen() As Boolean
        Return Me.BRALANOR232.IsOpen
    End Function

    Public Function BRALANOR232_PortName() As String
        Return Me.BRALANOR232.PortName
    End Function

    Public Sub BRALANOR232_ClosePort()
        ' Running sequences are stopped first; the LED and label go to closed before Close, so
        ' they change even if Close throws.
        messages.bSequenceStart = False
        commands.bSequenceStart = False

        Try

            bPortOpened = False
            serial.pboxSeriale.BackgroundImage = My.Resources.LedRossoOn.ToBitmap
            serial.lblSeriale.Text = getLanguageText(51, 255)

            Me.BRALANOR232.Close()
        Catch e As Exception
            Debug.Print("Ooopss...")
        End Try
    End Sub

    Public Function BRALANOR232_OpenPort(ByVal port As String) As String
        BRALANOR232_OpenPort = ""

        ' After a latched crash the flag is cleared here, so a new open restarts serial handling.
        If bSerialCrash Then
            bSerialCrash = False
        End If

        Try
            ' Closed first so a port that is already open can be reopened, possibly under a new
            ' name; Nothing keeps the current name.
            Me.BRALANOR232.Close()

            If port <> Nothing Then
                Me.BRALANOR232.PortName = port
            End If
            Me.BRALANOR232.Open()

            serial.pboxSeriale.BackgroundImage = My.Resources.LedVerdeOn.ToBitmap
            openedPortStream = Me.BRALANOR232.BaseStream

            Me.BRALANOR232.DiscardInBuffer()
            Me.BRALANOR232.DiscardOutBuffer()

            BRALANOR232_OpenPort = ""
            bPortOpened = True
            portErr = False
        Catch e As Exception
            portErr = True
            ' On failure the exception message is returned and portErr set; bPortOpened keeps its
            ' earlier value.
            BRALANOR232_OpenPort = e.Message
        End Try
    End Function

    Public Function BRALANOR232_OpenPort(ByVal port As String, ByVal speed As Integer,
         ByVal sstop As StopBits,
         ByVal parity As Parity) As String

        ' Line settings are applied before delegating to the single-argument overload that opens
        ' the port.
        Me.BRALANOR232.Parity = parity
        Me.BRALANOR232.StopBits = sstop

        Me.BRALANOR232.BaudRate = speed

        Return BRALANOR232_OpenPort(port)
    End Function

    ' This routine handles possible collisions.
    ' If bOnlyFlag = 0  then clears the collisions, false otherwise
    ' if bOnlyFlag <> 0 just  check if the were 
    '   collisions since the last run
    Public Function BRALANOR232_ClearCollision(
         Optional ByVal bOnlyFlag As Boolean = False) As Boolean

        ' DTR is dropped for 200 ms, pumping messages until tmrCollision ends the wait, then
        ' raised again.
        If Not bOnlyFlag Then
            BRALANOR232_ClearCollision = False

            ' Sets DTR to signal to BRALANOR232 that 
            ' all collisions have been taken in account
            Me.BRALANOR232.DtrEnable = False

            tmrCollision.Interval = 200
            bEndTmrColl = False
            tmrCollision.Enabled = True

            ' two different test to see if BRALANOR232 clears the
            ' collision flag (DSR)
            Do
                Windows.Forms.Application.DoEvents()
            Loop While bEndTmrColl = False

            ' We clear the signal
            Me.BRALANOR232.DtrEnable = True

            Windows.Forms.Application.DoEvents()
        End If
        ' Only DSR held clears bCollision; the function result is True on every path, so
        ' bCollision is what reflects the outcome.
        If Me.BRALANOR232.DsrHolding Then
            BRALANOR232_ClearCollision = True
            bCollision = False
        End If

        ' If we have a "colision" in the outgoing buffer then
        ' we clean it
        Me.BRALANOR232.DiscardOutBuffer()
        BRALANOR232_ClearCollision = True
    End Function

#End Region


#Region "pool and data elaboration"
    Public Function BRALANOR232_Write(ByVal myBuff() As Byte,
                ByVal offset As Integer,
                ByVal buffLen As Integer,
                Optional ByVal isProg As Boolean = False,
                Optional ByVal useDoEvents As Boolean = True) As Boolean

        ' Used in Loop to dectect CTS passing High
        Dim i As Integer
        Dim curTime As Integer
        Dim timeOut As Integer

        Dim bOk As Boolean = False
        Dim j As Integer

        ' connectType 1 is the serial adapter, 2 TCP, 3 WebSocket; any other value returns False
        ' without sending.
        If connectType = 1 Then
            If Not BRALANOR232.IsOpen Then
                Return (False)
            End If

            ' obtained with this batch of code that mimic the "Collision"
            ' procedure of GreenBoss (in Delphi wev've seen that  this batch
            ' obtain that CTS is normally low)
            pendingBRALANOR232Calls += 1

            If pendingBRALANOR232Calls <= 20 Then
                ' sleepTime is a divisor here and below, so it must be nonzero; with sleepTime 1
                ' the CTS wait lasts 500 passes, about half a second.
                timeOut = CInt(500 / sleepTime)
                For i = 1 To timeOut

                    ' check if ever CTS goes Low
                    curTime = numMinimo + CInt(waitMs / sleepTime)
                    ' The frame is written only if CTS stays held for curTime samples of sleepTime
                    ' ms (numMinimo plus waitMs / sleepTime); dropping earlier restarts the outer
                    ' wait.
                    If BRALANOR232.CtsHolding Then
                        ' yes? so wait to see if it is steady at the right
                        ' low level (test)
                        ' If it is high by a certain extent, then test again
                        ' later (end test)
                        Dim count As Integer = 0
                        Do
                            count += 1
                            Thread.Sleep(sleepTime)
                        Loop While BRALANOR232.CtsHolding And count < curTime

                        BRALANOR232_Write = False

                        If BRALANOR232.CtsHolding And count >= curTime Then
                            Console.ForegroundColor = ConsoleColor.Green
                            Console.WriteLine("CTS OK for 22ms.")
                            BRALANOR232.Write(myBuff, offset, buffLen)

                            BRALANOR232_Write = True
                            bOk = True
                            Exit For
                        Else
                            Console.ForegroundColor = ConsoleColor.Yellow
                            Console.WriteLine("CTS NOT OK fo 22ms.")
                        End If
                    End If

                    ' This is used to process the user interface input queue only
                    ' 1/10th of a second, avoiding to freeze the interface
                    ' in case CTS keeps HIGH
                    If i Mod CInt(10 / sleepTime) = 0 Then
                        ' With sleepTime 2 this runs every 5th pass, about every 10 ms of
                        ' sleeping.
                        If useDoEvents Then
                            Windows.Forms.Application.DoEvents()
                        End If
                    End If

                    Thread.Sleep(sleepTime)
                Next
            Else
                Console.ForegroundColor = ConsoleColor.Red
                Console.WriteLine("MAX BRALANOR232 pending calls value reached")
                Console.ForegroundColor = ConsoleColor.Gray
            End If

            ' Decremented on every path through the serial branch, including the over-limit one,
            ' so the count returns to its earlier value.
            pendingBRALANOR232Calls -= 1

            ' Reached when CTS never stayed held long enough or the call limit was hit; the status
            ' label reports the unsent message.
            If bOk = False Then
                ' Il segnale CTS e' sempre alto. Probabilmente il BRALANOR485 o l'impianto sono bloccati
                ' o la linea non e' correttamente chiusa
                bRefreshLabel3 = False
                tmrLabel3.Enabled = True
                StripLabel3.ForeColor = Color.Red
                StripLabel3.Image = My.Resources.storeMsgNO
                StripLabel3.Text = getLanguageText(211, 255)

                Console.ForegroundColor = ConsoleColor.Red
                Console.WriteLine("MESSAGE NOT SENT")

            End If
            Console.ForegroundColor = ConsoleColor.Gray

            Return (bOk)
        ElseIf connectType = 2 Then
            ' Utilizzo di USR per invio dati su TCP-IP
            ' The lamp is lit on the window's thread, also when a worker thread sends.
            Dim txLamp As MethodInvoker = Sub()
            serial.pboxBSAtx.BackgroundImage = My.Resources.LedGialloOn.ToBitmap
            serial.lblBSAtx.Text = getLanguageText(379, 255)
            serial.ledTX = 15
                                          End Sub
            If InvokeRequired Then BeginInvoke(txLamp) Else txLamp()

            ' Elaborazione dati da trasmettere
            ' Formatto data e ora per scriverli su console se debug attivo
            Dim strDate As String = DateTime.UtcNow.ToString("yyyy-MM-dd HH:mm:ss.fff ", CultureInfo.InvariantCulture)

            ' Imposto colori console
            Console.ForegroundColor = ConsoleColor.Yellow

            ' Converto buffer in stringa esadecimale per scriverel la su finestra console se debug attivo
            Dim strExaMessaggioInviato As String = ""
            For j = 0 To buffLen - 1
                ' Xor &HFF equals 255 minus the byte, so this dump shows the same hex digits
                ' buffToString sends when bConv is True.
                Dim myI As Integer = myBuff(j) Xor &HFF
                Dim strNum1 As String = myI.ToString("X2")
                strExaMessaggioInviato = strExaMessaggioInviato & strNum1
            Next

            Console.WriteLine(strDate & "MESSAGGIO INVIATO: " & strExaMessaggioInviato)
            Console.ForegroundColor = ConsoleColor.White

            ' Invio strem su connessione TCP-IP
            If isProg Then
                ' ABP goes with programming traffic (isProg), ABM with ordinary messages; the
                ' WebSocket path uses the same prefixes.
                Return sendTCPstream("ABP", myBuff, offset, buffLen, True, True)
            Else
                Console.ForegroundColor = ConsoleColor.Yellow
                Return sendTCPstream("ABM", myBuff, offset, buffLen, True, True)
            End If
        ElseIf connectType = 3 Then
            ' Utilizzo di Websocket per invio dati su TCP-IP
            ' Invio dati
            If isProg Then
                Return sendWebSocketMessage("ABP", myBuff, offset, buffLen, True, True)
            Else
                Return sendWebSocketMessage("ABM", myBuff, offset, buffLen, True, True)
            End If
        End If

        BRALANOR232_Write = False
    End Function

    Public Function sendTCPstream(ByVal cmd As String, ByVal pay() As Byte, ByVal offset As Integer, ByVal len As Integer, Optional ByVal bConv As Boolean = True, Optional ByVal grpSep As Boolean = True) As Boolean
        Dim i As Integer
        Dim tcpCRC As Byte = 0

        ' Frame layout: STX, three-letter command, optional GS (0x1D), payload text, ETX,
        ' checksum, EOT.
        Dim toAsciiPayload As String = Chr(2) & cmd
        If grpSep Then toAsciiPayload &= Chr(29)
        toAsciiPayload &= buffToString(pay, offset, len, bConv) & Chr(3)

        ' Calcolo CRC2 (checksum 1 byte)
        For i = 1 To toAsciiPayload.Length
            ' The checksum is the XOR of every character from STX through ETX, including the
            ' command and the group separator.
            tcpCRC = tcpCRC Xor Byte.Parse(Asc(Mid(toAsciiPayload, i, 1)))
        Next

        ' The trailer is 0xFF minus the XOR as two hex digits, then EOT; an XOR of 0x3A gives
        ' "C5".
        toAsciiPayload &= Convert.ToByte(&HFF - tcpCRC).ToString("X2") & Chr(4)

        ' Check connessione
        If IsNothing(serial.client) Then Return False
        ' Returns False when there is no client or it is not connected; a send exception also
        ' unticks chkRete and shows the network LED off.
        If serial.client.Connected Then
            Try
                ' Translate the passed message into ASCII and store it as a Byte array.
                Dim outbuffer As Byte() = Encoding.ASCII.GetBytes(toAsciiPayload)

                ' Send the message
                If serial.client.Connected Then
                    ' Get a client stream for reading and writing.
                    Dim stream As NetworkStream = serial.client.GetStream
                    stream.Write(outbuffer, 0, outbuffer.Length)
                    Return True
                End If

            Catch
                ' A worker thread that finds the link broken has it shown and unticked on the window's thread.
                serial.Invoke(Sub()
                serial.pBoxRete.BackgroundImage = My.Resources.SmallLedGialloOff.ToBitmap
                serial.chkRete.Checked = False
                              End Sub)
                Console.WriteLine(" CHECK CONNESSIONE = FALSE Eccezione in trasmissione riga 4181 frmain ")
                Return False
            End Try
        End If
        Return False
    End Function

    Public Function sendWebSocketMessage(ByVal cmd As String, ByVal pay() As Byte, ByVal offset As Integer, ByVal len As Integer, Optional ByVal bConv As Boolean = True, Optional ByVal grpSep As Boolean = True) As Boolean
        Dim i As Integer
        Dim tcpCRC As Byte = 0

        Dim toAsciiPayload As String = Chr(2) & cmd
        If grpSep Then toAsciiPayload &= Chr(29)
        toAsciiPayload &= buffToString(pay, offset, len, bConv) & Chr(3)

        ' Calcolo CRC2 (checksum 1 byte)
        For i = 1 To toAsciiPayload.Length
            tcpCRC = tcpCRC Xor Byte.Parse(Asc(Mid(toAsciiPayload, i, 1)))
        Next

        toAsciiPayload &= Convert.ToByte(&HFF - tcpCRC).ToString("X2") & Chr(4)

        ' No connection check here; any exception from webSocketSendData is reported only as
        ' False.
        Try
            ' Translate the passed message into ASCII and store it as a Byte array.
            Dim outbuffer As Byte() = Encoding.ASCII.GetBytes(toAsciiPayload)

            ' Send the message
            serial.webSocketSendData(outbuffer)
            Return True
        Catch
            Return False
        End Try
    End Function
#End Region

#Region "Data conversion functions"
    Private Function buffToString(buf() As Byte, os As Integer, blen As Integer, bConv As Boolean) As String
        buffToString = ""
        For i = os To os + blen - 1
            If bConv Then
                ' (es. 0x8C va INVERTITO (73) e SEPARATO (7, 3) e diventa "73".)
                Dim myI As Byte
                Dim myCh As Byte
                ' Each byte is inverted and written as two uppercase hex digits: 0x8C becomes 0x73
                ' and "73", 0x05 becomes 0xFA and "FA".
                myI = 255 - buf(i)
                myCh = CByte(((myI And &HF0) >> 4) + 48)
                ' Nibbles 10..15 give 58..63 after adding 48; adding 7 moves them to 65..70, the
                ' letters A..F.
                If myCh > 57 Then myCh += &H7
                buffToString &= Chr(myCh)
                myCh = CByte((myI And &HF) + 48)
                If myCh > 57 Then myCh += &H7
                buffToString &= Chr(myCh)
            Else
                ' Without conversion each byte goes out as one character with its raw value.
                buffToString &= Chr(buf(i))
            End If
        Next
    End Function

    Private Sub BRALANOR232_PinChanged(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialPinChangedEventArgs) Handles BRALANOR232.PinChanged
        Dim newMsgByte As Byte
        Dim sw As Stopwatch = New Stopwatch

        If bSerialCrash Then
            Exit Sub
        End If

        ' bMsgStart is held while a frame is read with DoEvents loops, so a pin event arriving
        ' during that time is dropped instead of starting a second read.
        If Me.bMsgStart Then
            Exit Sub
        End If
        sw.Restart()

        Try
            Select Case e.EventType
                Case SerialPinChange.CDChanged
                    ' Caso in cui viene rilevata una variazione  dell'impulso RFR
                Case SerialPinChange.CtsChanged
                    ' CASO in cui viene rilevata la variazione dell'impulso TX o Break
                    If Not BRALANOR232.CtsHolding Then
                        ' Restart the stopwatch to calculate BRALANOR timings
                        sw.Restart()

                        serial.pboxBRALANORTraffic.BackgroundImage = My.Resources.LedGialloOn.ToBitmap
                        serial.lblBRALANOROk.Text = getLanguageText(58, 255)

                        ' The messages may have a different format:
                        ' 1) Sync string -> CA AA AA AA AA AA AA AA AA AA AA AA AA AA AA AA 62 (17 char.)
                        ' 2) “B” or “b” (one byte)
                        ' 3) Variable length (0=3 bytes protocol, 1= 32 byte protocol)
                        ' 5) Hardware address (0x0 to Ox1e)
                        ' 6) From 0 to 2x30 alarms
                        ' 7) CRC1
                        ' 8) CRC2
                        ' N.B.: The length can vary (es. "ca aa aa aa aa "f3" or even "ca aa aa "63" ). Thus
                        '       We solve the problem counting how many BX received there were since last time
                        '       we re-sync ourselves

                        ' for the point 1) above
                        sLastMsg = ""

                        bMsgStart = True

                        ' We start with the Header
                        busMode = 1

                        ' Wait for CTS to go high again or for the 500 ms timeout
                        Do
                            Application.DoEvents()
                        Loop While Not BRALANOR232.CtsHolding And sw.ElapsedMilliseconds <= 500

                        ' Wait for the end of the message
                        sw.Restart()
                        Do
                            Application.DoEvents()
                        Loop While sw.ElapsedMilliseconds <= 20

                        sw.Restart()
                        ' CA sempre due  bytes seguiti da 11111100 or 11111101)
                        While Me.BRALANOR232.BytesToRead > 0
                            ' Bus bytes arrive inverted; 255 minus the raw byte restores the value
                            ' that is stored, hex-logged in sLastMsg and summed for the CRC.
                            newMsgByte = 255 - Me.BRALANOR232.ReadByte
                            sLastMsg &= Microsoft.VisualBasic.Right("00" & Hex(newMsgByte).ToString(), 2)

                            ' Reset the Timeout Stopwach to detect awry situations
                            sw.Restart()

                            ' Finally the State Machine
                            Select Case busMode
                                Case 0

                                Case 1
                                    rxMessage(idxPtrIN, 2) = newMsgByte
                                    rxErrMessage(idxPtrErrIN, 2) = newMsgByte

                                    ' Not on a Byte gives its 0..255 complement, so calcCRC is a
                                    ' plain sum of complemented bytes, not a bitwise CRC.
                                    calcCRC = Not newMsgByte
                                    busMode = 2

                                Case 2
                                    ' Salvo il byte numero 3 (send: Modo o Lunghezza infoset,
                                    ' ack: 0xf0 o 0xf1)
                                    rxMessage(idxPtrIN, 3) = newMsgByte
                                    ' Column 1 holds the low five bits plus one, so it ranges
                                    ' 1..32; with 0x07 it is 8, one data byte is read at column 7
                                    ' and the CRC lands at columns 8 and 9. Both arrays need at
                                    ' least 34 columns.
                                    rxMessage(idxPtrIN, 1) = (newMsgByte And &H1F) + 1

                                    rxErrMessage(idxPtrErrIN, 3) = newMsgByte
                                    rxErrMessage(idxPtrErrIN, 1) = (newMsgByte And &H1F) + 1

                                    ' Frames whose low five bits are below 6 carry no body or CRC;
                                    ' the state machine goes back to the header for the next byte.
                                    If (newMsgByte And &H1F) < 6 Then
                                        busMode = 1
                                    Else
                                        calcCRC += Not newMsgByte
                                        busMode = 3
                                    End If

                                Case 3
                                    ' Salvo il byte numero 4
                                    rxMessage(idxPtrIN, 4) = newMsgByte
                                    rxErrMessage(idxPtrErrIN, 4) = newMsgByte
                                    calcCRC += Not newMsgByte
                                    busMode = 4

                                Case 4
                                    ' Salvo il byte numero 5
                                    rxMessage(idxPtrIN, 5) = newMsgByte
                                    rxErrMessage(idxPtrErrIN, 5) = newMsgByte
                                    calcCRC += Not newMsgByte
                                    busMode = 5

                                Case 5
                                    ' Salvo il byte numero 6
                                    rxMessage(idxPtrIN, 6) = newMsgByte
                                    rxErrMessage(idxPtrErrIN, 6) = newMsgByte
                                    calcCRC += Not newMsgByte

                                    drvPointer = 1
                                    ' Length 7 or less has no driver bytes, so the CRC follows
                                    ' byte 6 directly.
                                    If rxMessage(idxPtrIN, 1) > 7 Then
                                        busMode = 6
                                    Else
                                        rcvdCRC = 0
                                        crcPointer = 1
                                        busMode = 7
                                    End If

                                Case 6
                                    ' Salvo il byte n 6+drvPointer
                                    rxMessage(idxPtrIN, 6 + drvPointer) = newMsgByte
                                    rxErrMessage(idxPtrErrIN, 6 + drvPointer) = newMsgByte
                                    calcCRC += Not newMsgByte

                                    drvPointer += 1
                                    ' drvPointer starts at 1 and first reaches this test at 2, so
                                    ' any length of 8 or more is met exactly.
                                    If rxMessage(idxPtrIN, 1) = 6 + drvPointer Then
                                        rcvdCRC = 0
                                        crcPointer = 1
                                        busMode = 7
                                    End If

                                Case 7
                                    ' Salvo il byte n. 7+numero di driver letti
                                    rxMessage(idxPtrIN, 6 + drvPointer) = newMsgByte
                                    rxErrMessage(idxPtrErrIN, 6 + drvPointer) = newMsgByte

                                    ' Aggiorno CRC ricevuto
                                    rcvdCRC = rcvdCRC * &H100
                                    rcvdCRC = rcvdCRC + newMsgByte

                                    drvPointer += 1
                                    If crcPointer = 2 Then
                                        ' The frame CRC is 0xFFFF minus the sum of the
                                        ' complemented bytes from byte 2 on; a sum of 0x0123 means
                                        ' the sender must have sent FE DC.
                                        calcCRC = &HFFFF - calcCRC
                                        If rcvdCRC = calcCRC Then
                                            ' Incremento indice puntataore messaggio ricevuto
                                            idxPtrIN += 1
                                            If idxPtrIN > 49 Then
                                                idxPtrIN = 0
                                            End If
                                            rxErrMessage(idxPtrErrIN, 1) = 0
                                        Else
                                            ' Incremento puntatore messaggio Errato
                                            idxPtrErrIN += 1
                                            If idxPtrErrIN > 49 Then idxPtrErrIN = 0
                                            rxErrMessage(idxPtrErrIN, 1) = 0

                                            Me.BRALANOR232.DiscardInBuffer()
                                        End If

                                        busMode = 1
                                    Else
                                        If crcPointer < 2 Then crcPointer += 1
                                    End If

                                Case Else
                                    busMode = 0
                            End Select

                        End While

                        ' Resets "Message End" flag 
                        bMsgStart = False

                        ' se c'e' un messaggio errato incremento il puntatore agli errori
                        If rxErrMessage(idxPtrErrIN, 1) > 0 Then
                            idxPtrErrIN += 1
                            If idxPtrErrIN > 49 Then
                                idxPtrErrIN = 0
                            End If
                        End If
                    Else
                        If Not bDriverStart Then
                            bDriverStart = True
                        End If

                    End If

                Case SerialPinChange.DsrChanged
            End Select
        Catch ex As UnauthorizedAccessException
            bMsgStart = False
            ' Any exception latches bSerialCrash; from then on this handler returns at once, until
            ' BRALANOR232_OpenPort or destroyCOMsettings clears it.
            bSerialCrash = True
            busMode = 1
        Catch ex As Exception
            bMsgStart = False
            bSerialCrash = True
            busMode = 1
        End Try
    End Sub

#End Region

#Region " Timer ticks "
    ' Timer to simulate the clearing of a collision

    Private Sub tmrCollision_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCollision.Tick
        ' One-shot: the timer disables itself so the wait loop in BRALANOR232_ClearCollision is
        ' released once.
        tmrCollision.Enabled = False
        bEndTmrColl = True
    End Sub

#End Region

End Class
