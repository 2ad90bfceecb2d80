Imports LibScralb
Imports VALLATO.SupportFunctionsClass
Imports LibFileFirmwareMerger


Partial Public Class frmProgSemplificata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' UID da ricevere in formato stringa utile a comparazioni
    ''' </summary>
    ''' <remarks></remarks>
    ''' 

    ''' <summary>
    ''' GESTIONE: CORRETTO IL MSG RICEVUTO COME ATTESO E RICHIESTO A SEGUITO DI PRECEDENTE INVIO DI TIPO GO,SW,UPDATE,UID NEW ETC ETC 
    ''' </summary>
    ''' <param name="aveProgramMsgReceived"></param>
    ''' <remarks></remarks>
    Public Sub newProgramMessageFromBus(ByVal aveProgramMsgReceived As Byte(), ByVal aveProgramMsgReceivedAscii As String)

        ''' <summary>
        ''' RICEZIONE DEL NUOVO MESSAGGIO IN FORMATO ASCII CONVERSIONE IN FORMATO BYTE E ASCII
        ''' </summary>
        ''' 
        aveBusProgramMessageReceivedByteBuf = aveProgramMsgReceived

        ''' <summary>
        ''' 		'Lancia la checkReceivedMessage, che esegue una serie di controlli e restituisce 0 in caso di
        ''' 		'errore, altrimenti 1
        ''' </summary>
        ''' 
        If (Not deviceUidDiscoveryActive) Then

            ' Outside discovery every reply is validated against the current phase. The result
            ' decides below whether the ASCII copy is kept, while the byte buffer has already been
            ' replaced whatever the outcome.
            MessageReceivedCheckErrValue = checkReceivedMessage()

        Else            ' 'deviceUidDiscoveryActive = true

            ' Discovery replies come from any device, so none can be held to an expected ID.
            ' Forcing 1 also makes the ASCII copy below update.
            MessageReceivedCheckErrValue = 1 ''forzo il valore a uno per bypassre il check e permettere l'aggiornamrntoin fase di devce uid discovery

            ' The counter is incremented before the insert and is also the list position, so
            ' positions stay contiguous with the items already shown. The label number is the
            ' counter plus one, padded to four digits.
            listDeviceDiscoveryIndex += 1
            aveBusProgramMessageReceivedAscii = aveProgramMsgReceivedAscii

            ' The reply is the device info (0x42): UID in bytes 6-7 and UABC in 8-9, as the other
            ' readers of that frame take them. Bytes 0x12, 0x34 at 6-7 print as "UID VALUE: 0x1234".
            Me.IndirectRefreshListView(Me.lvwDeviceDiscovery, listDeviceDiscoveryIndex, Trim(Now.ToString) + " DEVICE N " + (listDeviceDiscoveryIndex + 1).ToString("D04") + " UID VALUE: 0x" + aveBusProgramMessageReceivedByteBuf(6).ToString("X02") + _
                 aveBusProgramMessageReceivedByteBuf(7).ToString("X02") + " UABC VALUE: " + aveBusProgramMessageReceivedByteBuf(8).ToString("X02") + aveBusProgramMessageReceivedByteBuf(9).ToString("X02") + " MESSAGE: " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii), Color.DarkOrange)

        End If

        ' Outside discovery the ASCII copy only advances on an accepted reply. After a rejection
        ' it still holds the last accepted frame, while the byte buffer holds the rejected one.
        If (MessageReceivedCheckErrValue = 1) Then aveBusProgramMessageReceivedAscii = aveProgramMsgReceivedAscii

    End Sub
    ''' <summary>
    ''' ROUTINE DI DETERMINAZIONE DI UN ERRORE RICEVUTO A SEGUITO DI UN INVIO.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' 
    Public Function checkReceivedMessage() As Integer
        ' Results are 1 accepted, 0 waiting for a sub-device button press, 2 wrong namespace, 3
        ' reply type not expected in this phase, 4 device type mismatch, 5 ID or sub-index
        ' mismatch in phase 2 or 5, and 6 CRC mismatch. actualMessageStruct, the last sent frame
        ' and the received buffer must all be set before the call.
        Dim where As Integer = (aveBusProgramMessageToSendByteBuf(0) And &HF8) >> 3
        Dim subIdx As Integer = aveBusProgramMessageToSendByteBuf(5)

        Dim devTypeRevision As Integer = aveBusProgramMessageToSendByteBuf(2)

        ' The expected sub-index is the high nibble of file byte 4, and the received one is the
        ' low nibble of reply byte 4. File 0x30 and reply 0xF3 both give 3.
        Dim _subIdxAtteso As Integer = (actualMessageStruct.fileProgramFrame(4) And &HF0) >> 4
        ' The details sub-index is one-based in the control. This keeps it zero-based as text for
        ' the comparison below.
        Dim _aveBusAsciiMessage As String = Convert.ToString(Convert.ToInt32(globalForm.details.txbSubIdx.Value) - 1)
        Dim _uidAtteso As Integer

        Dim uidVal1 As Integer = actualMessageStruct.fileProgramFrame(6)
        Dim uidVal2 As Integer = actualMessageStruct.fileProgramFrame(7)
        ' For example, file bytes 6-7 of 0x12, 0x34 give 4660. The received ID below is built the
        ' same way, so the two compare directly.
        _uidAtteso = uidVal1 * 256 + uidVal2

        Dim whereReceived As Integer = (aveBusProgramMessageReceivedByteBuf(0) And &HF8) >> 3
        ' The low five bits of byte 1 plus one give the total frame length, including the two CRC
        ' bytes, so frames are at most 32 bytes. Byte 1 of 0x0B means 12 bytes with CRC at 10 and
        ' 11. The received buffer must hold at least that many bytes.
        Dim lengthReceived As Integer = (aveBusProgramMessageReceivedByteBuf(1) And &H1F) + 1
        Dim typeReceived As Integer = aveBusProgramMessageReceivedByteBuf(5)

        Dim _uidRevsd As Integer

        Dim devTypeRevisionRevsd As Integer = aveBusProgramMessageReceivedByteBuf(3)
        Dim _subIdxRicevuto As Integer = aveBusProgramMessageReceivedByteBuf(4) And &HF

        Dim crcCalcReceived() As Byte = New Byte(1) {} ''NOTA BENE !!!!! IN VB L'IMPOSTAZIONE DELLE LUNGHEZZE DEGLI ARRAY DEVE ESSERE UNO IN MENO RISPETTO AI CORRISPONDENTI IN C#
        Dim crcCalcLetto() As Byte = New Byte(1) {}

        crcCalcReceived(0) = aveBusProgramMessageReceivedByteBuf(lengthReceived - 2)
        crcCalcReceived(1) = aveBusProgramMessageReceivedByteBuf(lengthReceived - 1)
        crcCalcLetto = SupportFunctionsClass.crcCalc(aveBusProgramMessageReceivedByteBuf, lengthReceived)
        Dim uidError As Byte = &H0

        Dim uniqueDevId3 As Integer
        Dim uniqueDevId4 As Integer

        ' Where the ID sits depends on reply type: bytes 6-7 for 0x91 and 0xA9, bytes 8-9 for 0x42
        ' and 0x20. Any other type leaves the ID at 0, but such replies are rejected with 3
        ' anyway.
        If typeReceived = &H91 Or typeReceived = &HA9 Then

            uniqueDevId3 = aveBusProgramMessageReceivedByteBuf(6)
            uniqueDevId4 = aveBusProgramMessageReceivedByteBuf(7)

        End If

        If typeReceived = &H42 Or typeReceived = &H20 Then


            uniqueDevId3 = aveBusProgramMessageReceivedByteBuf(8)
            uniqueDevId4 = aveBusProgramMessageReceivedByteBuf(9)

            Dim busIdValue1 As Byte
            Dim busIdValue2 As Byte


            busIdValue1 = aveBusProgramMessageReceivedByteBuf(6)
            busIdValue2 = aveBusProgramMessageReceivedByteBuf(7)

            ' The bus ID is kept as four uppercase hex digits for string comparison, e.g. 0x0A,
            ' 0x1F gives "0A1F".
            uidReceivedStringFormat = busIdValue1.ToString("X02") + busIdValue2.ToString("X02")

        End If


        _uidRevsd = uniqueDevId3 * 256 + uniqueDevId4

        ' A received ID of 0x0035, 0x0036 or 0x0030 takes the expected sub-index, so for those
        ' devices only the ID bytes are compared.
        If (uniqueDevId3 = 0 And (uniqueDevId4 = 53 Or uniqueDevId4 = 54 Or uniqueDevId4 = 48)) Then _subIdxRicevuto = _subIdxAtteso


        ' The namespace is the top five bits of byte 0, and 13 means byte 0 lies in 0x68-0x6F.
        ' This is checked before reply type, so a foreign frame returns 2 regardless of phase.
        If Not (whereReceived = 13) Then    ' Controlla se risponde da namespace giusto (13)

            Return 2

        End If

        ' And binds tighter than Or, so this reads as four phase/type pairs. Phases 1 and 3 expect
        ' reply type 0x91, phase 2 expects 0xA9, phase 4 expects 0x42 and phase 5 expects 0x20.
        ' Any other pairing returns 3.
        If Not ((faseDiProgrammazione = 1 Or faseDiProgrammazione = 3) And typeReceived = &H91 Or (faseDiProgrammazione = 2 And typeReceived = &HA9) Or (faseDiProgrammazione = 4 And typeReceived = &H42) Or (faseDiProgrammazione = 5 And typeReceived = &H20)) Then      ' Controlla se ho selezionato una periferica

            Return 3

        End If

        If ((faseDiProgrammazione = 1 Or faseDiProgrammazione = 3 Or faseDiProgrammazione = 4) And (Not (_subIdxAtteso = _subIdxRicevuto) Or Not (uidVal1 = uniqueDevId3) Or Not (uidVal2 = uniqueDevId4))) Then

            checkReceivedMessage = 4

            ' An expected or received ID with no row in qPannelli gets an empty name. These
            ' lookups run before the 33810 exemption below.
            Dim dtNome As DataTable = globalForm.modules.AveBus.qPannelli
            Dim dvNome = New DataView(dtNome)
            dvNome.RowFilter = "CodAVEBusDec = " & _uidAtteso
            Dim devTypeNameWaited As String = If(dvNome.Count > 0, CStr(dvNome(0)("CodiceAVE")), "") ''usato per creare etichetta di errore

            dtNome = globalForm.modules.AveBus.qPannelli
            dvNome = New DataView(dtNome)
            dvNome.RowFilter = "CodAVEBusDec = " & _uidRevsd
            Dim devTypeNameDetected As String = If(dvNome.Count > 0, CStr(dvNome(0)("CodiceAVE")), "") ' usato per creare etichetta di errore

            ' Assigning the function name does not return. With received 33810 and expected 1060
            ' or 1061, execution goes on to the CRC check and the sub-device check below, and the
            ' final Return 1 applies if they pass.
            If (_uidRevsd = 33810 And (_uidAtteso = 1061 Or _uidAtteso = 1060)) Then

                checkReceivedMessage = 0

            Else

                checkReceivedMessage = 4

                If globalForm.iLanguage = 1 Then

                    setPnlPrgLayout("Errore! Tipo dispositivo in programmazione non coerente con quello atteso  ", "Atteso dispositivo tipo: " + devTypeNameWaited + "-" + Hex(_uidAtteso) + ". Rilevato dispositivo tipo: " + devTypeNameDetected + "-" + Hex(_uidRevsd), "OK", "", False, True, Color.Red)
                    listDetailsIndex += 1
                    Me.IndirectRefreshListView(Me.lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) + ": Errore! Tipo dispositivo in programmazione non coerente con quello atteso ", Color.Red)

                    listDetailsIndex += 1
                    Me.IndirectRefreshListView(Me.lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) + ": Atteso dispositivo tipo: " + devTypeNameWaited + "-" + Hex(_uidAtteso) + ". Rilevato dispositivo tipo: " + devTypeNameDetected + "-" + Hex(_uidRevsd), Color.Red)

                Else

                    setPnlPrgLayout("Error! Device type in programming dosn't match with the type in file ", "Device type waited: " + devTypeNameWaited + "-" + Hex(_uidAtteso) + ". Device type detected " + devTypeNameDetected + "-" + Hex(_uidRevsd), "OK", "", False, True, Color.Red)
                    listDetailsIndex += 1
                    Me.IndirectRefreshListView(Me.lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) + ": Error! Device type in programming dosn't match with the type waited ", Color.Red)

                    listDetailsIndex += 1
                    Me.IndirectRefreshListView(Me.lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) + ": Device type waited: " + devTypeNameWaited + "-" + Hex(_uidAtteso) + ". Device type detected " + devTypeNameDetected + "-" + Hex(_uidRevsd), Color.Red)

                End If

                ' On the UI thread this processes pending messages, letting the queued label and
                ' list updates appear before returning.
                Application.DoEvents()

                Return 4

            End If

        End If

        If ((faseDiProgrammazione = 2 Or faseDiProgrammazione = 5) And (Not (_subIdxAtteso = _subIdxRicevuto) Or Not (uidVal1 = uniqueDevId3) Or Not (uidVal2 = uniqueDevId4))) Then

            ' Qui si errore solo se ricevo una risposta da uid diverso dall'uid ricevuto o subIdx diverso. 
            ' Due casi particolari: 40
            ' 1) Dispositivi di audio e di termoregolazione, in ogni caso il subIdx è sempre 0, per lo scenario sia il
            '    form in alto che quello in basso usano subIdx 0
            ' Dispositivi in channellino, rispondono sempre 4101 per qualsiasi canale digitato. Quindi qua
            ' se la risposta è diversa dal canale selezionato, non devo interrompere ma visualizzare
            ' 	la risposta.

            If (faseDiProgrammazione = 5 And (_uidRevsd = 40 And _uidAtteso = 41) Or _uidRevsd = 41 And _uidAtteso = 40) Then

                checkReceivedMessage = 0

            Else

                Return 5

            End If

        End If

        ' Controlla che il checkSum ricevuto sia diverso dal nostro calcolo (bug 25040101)
        ' Purtroppo se la sequenza ricevuta di due crcByte è simmetrica(ad esempio 12 0C)
        ' il test posteriore sull'intero non intercetta l'errore in questione
        ' mentre con questo test lo prendiamo

        If Not (crcCalcReceived(0) = crcCalcLetto(0) And crcCalcReceived(1) = crcCalcLetto(1)) Then
            Return 6
        End If

        ' This applies only in phase 1, only for received IDs 40 and 41, and only after the CRC
        ' has matched.
        If (faseDiProgrammazione = 1 And (_uidRevsd = 40 Or _uidRevsd = 41)) Then

            ' This compares text: the field value against the details sub-index minus one. A
            ' control value of 3 gives "2", and the prompt asks for button 3. A mismatch returns
            ' 0, so the reply is not accepted while the operator is asked to press that button.
            If (Not (globalForm.actUidInfoSubIdxvalueFromField = _aveBusAsciiMessage)) Then
                If globalForm.iLanguage = 1 Then
                    setPnlPrgLayout("Attesa pressione pulsante sottodispositivo " + CStr(CDbl(_aveBusAsciiMessage) + 1), "", "OK", "", False, False, Color.DodgerBlue)
                    listDetailsIndex += 1
                    Me.IndirectRefreshListView(Me.lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) + ": Attesa pressione pulsante sottodispositivo " + CStr(CDbl(_aveBusAsciiMessage) + 1), Color.DodgerBlue)
                Else
                    setPnlPrgLayout("Waiting for the sub-device button " + CStr(CDbl(_aveBusAsciiMessage) + 1) + "to be pressed", "", "OK", "", False, False, Color.DodgerBlue)
                    listDetailsIndex += 1
                    Me.IndirectRefreshListView(Me.lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) + ": Waiting for the sub-device button " + CStr(CDbl(_aveBusAsciiMessage) + 1) + "to be pressed", Color.DodgerBlue)
                End If
                Application.DoEvents()
                Return 0

            End If
        End If

        Return 1

    End Function

    ''' <summary>
    ''' COSTRUZIONE DEL FRAME DI PROGRAMMAZIONE BASEDO SUL CONTENUTO FILE UID E SUBIDX
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' 
    Private Function buildGoProgramFrame(ByVal fileProgramFrame() As Byte, ByVal fileUid() As Byte, ByVal subIdx As Integer) As Byte()
        If (nuoviFrame) Then    '   Invio nuova struttura frame bus
            Dim uabc As String

            ''controllo se occorre mettere 0xff nei frame di uabc alla luce della thecniclal sheet 9551 kronos per i channellini

            uabc = fileProgramFrame(6).ToString("X2") + fileProgramFrame(7).ToString("X2")

            ' Twelve bytes, with payload in 0-9 and CRC in 10-11. Byte 1 is set to 11 so a
            ' receiver taking (byte 1 And 0x1F) + 1 gets 12. Every builder here keeps byte 1 equal
            ' to the array length minus one.
            Dim returnFrame(11) As Byte '    Putroppo il msg vuole anche la lunghezza del messaggio prima del CRC (SUCC)

            returnFrame(0) = fileProgramFrame(0)
            returnFrame(1) = 11
            ' uabc is file bytes 6-7 as four uppercase hex digits, e.g. 0x01, 0x9B gives "019B".
            ' Listed codes keep the file's device-type byte, and all others send 0xFF.
            If (globalForm.iotDeviceUabcCodes.Contains(uabc)) Then
                returnFrame(2) = fileProgramFrame(2)    ''' 198B e le logiche sono da trattare separatamente come traci per cui forzo come segue, gi frame da inviare vanno cambiati
            Else
                returnFrame(2) = 255
            End If
            returnFrame(3) = 1  '   Il numero di caratteri che seguono dopo il length, il CRC NON è escluso
            returnFrame(4) = &HF0      '   Inutile sommare subIdx a fileprogramFrame(4), e' sempre zero!!! "0" + subIdx
            returnFrame(5) = &H43       ' Go (C tutto maiuscolo)
            returnFrame(6) = subIdx

            returnFrame(7) = fileUid(0)
            returnFrame(8) = fileUid(1)
            returnFrame(9) = &H0
            Dim _aveBusByteBufferCrc As Byte()

            ' The CRC must be computed after every other byte is set, since it covers bytes 0 to
            ' Length-3.
            _aveBusByteBufferCrc = crcCalc(returnFrame)

            returnFrame(returnFrame.Length - 2) = _aveBusByteBufferCrc(0)
            returnFrame(returnFrame.Length - 1) = _aveBusByteBufferCrc(1)

            buildGoProgramFrame = returnFrame

        Else    '   Anche abc si sdoppia e gestisce i due receipt in base a subIdx

            ' Thirteen bytes with byte 1 = 12, payload in 0-10 and CRC in 11-12.
            Dim returnFrame(12) As Byte
            Dim _aveBusByteBufferCrc As Byte()

            returnFrame(0) = fileProgramFrame(0)
            returnFrame(1) = 12
            returnFrame(2) = &HFF
            returnFrame(3) = fileProgramFrame(3)    '   rev & length
            returnFrame(4) = fileProgramFrame(4)    '   subIdx
            returnFrame(5) = &H43       ' Go (C tutto maiuscolo)
            returnFrame(6) = &H58   'Canc. e incr.
            returnFrame(7) = fileUid(0)
            returnFrame(8) = fileUid(1)
            returnFrame(9) = fileProgramFrame(6)
            returnFrame(10) = fileProgramFrame(7)

            _aveBusByteBufferCrc = crcCalc(returnFrame)
            returnFrame(returnFrame.Length - 2) = _aveBusByteBufferCrc(0)
            returnFrame(returnFrame.Length - 1) = _aveBusByteBufferCrc(1)

            buildGoProgramFrame = returnFrame
        End If
    End Function

    ''' <summary>
    ''' COSTRUZIONE FRAME DI READ UID DA INVIARE IN AVE BUS
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function buildUIDMngmReadFrame() As Byte()

        Dim returnFrame(8) As Byte
        Dim _aveBusByteBufferCrc As Byte()

        ' 0x68 puts namespace 13 in the top five bits, since (0x68 And 0xF8) >> 3 = 13. Nine
        ' bytes, with byte 1 = 8 and CRC in 7-8.
        returnFrame(0) = &H68
        returnFrame(1) = 8
        returnFrame(2) = &HFF
        returnFrame(3) = 1  '   Il numero di caratteri che seguono dopo il length, il CRC NON è escluso
        returnFrame(4) = &HF0     '   Inutile sommare subIdx a fileprogramFrame(4), e' sempre zero!!! "0" + subIdx
        returnFrame(5) = &H40
        returnFrame(6) = &H58

        _aveBusByteBufferCrc = crcCalc(returnFrame)
        returnFrame(returnFrame.Length - 2) = _aveBusByteBufferCrc(0)
        returnFrame(returnFrame.Length - 1) = _aveBusByteBufferCrc(1)

        buildUIDMngmReadFrame = returnFrame

    End Function

    ''' <summary>
    ''' COSTRUZIONE DEL FRAME DI PROGRAMMAZIONE BASEDO IN TIPO & LEN (DEVTYPE REV E LENGTH)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function buildProgramFrame(ByVal fileProgramFrame() As Byte, ByVal ReceivedByteBuf() As Byte) As Byte()
        Dim _aveBusByteBufferCrc As Byte()
        Dim returnFrame(fileProgramFrame.Length) As Byte

        ' Arrays are reference types, so this overwrites byte 2 and the CRC in the caller's own
        ' array, and the returned frame is that same instance. Byte 2 must change before the CRC
        ' is computed.
        fileProgramFrame(2) = ReceivedByteBuf(3) ' metto tipo periferica ricevuta

        _aveBusByteBufferCrc = crcCalc(fileProgramFrame)
        fileProgramFrame(fileProgramFrame.Length - 2) = _aveBusByteBufferCrc(0)
        fileProgramFrame(fileProgramFrame.Length - 1) = _aveBusByteBufferCrc(1)

        returnFrame = fileProgramFrame
        buildProgramFrame = returnFrame

    End Function

    ''' <summary>
    ''' COSTRUZIONE DEL FRAME DI PROGRAMMAZIONE UID DEVICE IN BASE A UID RICEVUTO E UNO DESIDERATO
    ''' </summary>
    ''' <param name="fileProgramFrame"></param>
    ''' <param name="ReceivedByteBuf"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function buildUidProgramFrame(ByVal fileProgramFrame() As Byte, ByVal ReceivedByteBuf() As Byte, ByVal fileUid() As Byte) As Byte()
        Dim _aveBusByteBufferCrc As Byte()

        If (nuoviFrame) Then    '   Invio con 0xF0 e 0xF0_subIdx
            ' Eleven bytes, with byte 1 = 10 and CRC in 9-10. The device-type byte comes from byte
            ' 3 of a reply already received.
            Dim returnFrame(10) As Byte    '    Putroppo il msg vuole anche la lunghezza del messaggio prima del CRC (SUCC)

            returnFrame(0) = fileProgramFrame(0)
            returnFrame(1) = 10
            returnFrame(2) = ReceivedByteBuf(3) ' metto tipo periferica ricevuta
            returnFrame(3) = 1  '   Il numero di caratteri che seguono dopo il length, il CRC NON è escluso
            returnFrame(4) = fileProgramFrame(4)     '   0xF0_subIdx
            returnFrame(5) = &H41       ' Uid-Update ( A tutto maiusolo )

            returnFrame(6) = fileUid(0)
            returnFrame(7) = fileUid(1)
            returnFrame(8) = &H0

            _aveBusByteBufferCrc = crcCalc(returnFrame)

            returnFrame(returnFrame.Length - 2) = _aveBusByteBufferCrc(0)
            returnFrame(returnFrame.Length - 1) = _aveBusByteBufferCrc(1)

            buildUidProgramFrame = returnFrame

        Else    '   Invio con 0xFF e subIdx
            ' Fifteen bytes, with byte 1 = 14 and CRC in 13-14. Bytes 11-12 are copied from the
            ' reply, which therefore needs at least 13 bytes.
            Dim returnFrame(14) As Byte

            returnFrame(0) = fileProgramFrame(0)
            returnFrame(1) = 14
            returnFrame(2) = ReceivedByteBuf(3) ' metto tipo periferica ricevuta
            returnFrame(3) = fileProgramFrame(3)    '   rev & length
            returnFrame(4) = fileProgramFrame(4)    '   subIdx
            returnFrame(5) = &H41       ' Uid-Update ( A tutto maiusolo )
            returnFrame(6) = &H58
            returnFrame(7) = fileUid(0)
            returnFrame(8) = fileUid(1)
            returnFrame(9) = fileProgramFrame(6)
            returnFrame(10) = fileProgramFrame(7)
            returnFrame(11) = ReceivedByteBuf(11)
            returnFrame(12) = ReceivedByteBuf(12)

            _aveBusByteBufferCrc = crcCalc(returnFrame)

            returnFrame(returnFrame.Length - 2) = _aveBusByteBufferCrc(0)
            returnFrame(returnFrame.Length - 1) = _aveBusByteBufferCrc(1)

            buildUidProgramFrame = returnFrame

        End If

    End Function

    ''' <summary>
    ''' IN CASO DI CRC NON VALIDO PROPONE SOSTITUZIONE CON QUELLO CALOCLATO
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function modifyCRC(ByVal _aveBusByteBuffer() As Byte, ByVal _aveBusByteBuffeCrc() As Byte) As UInteger
        ' Console-driven. Y writes the supplied CRC into the buffer's last two bytes in place and
        ' returns 1, N returns 2, E returns 3, and any other key returns 0.
        Dim keyPressed As System.ConsoleKeyInfo

        Console.WriteLine("Premere Y per sostituire CRC con quello corretto, N per proseguire E per uscire dalla programmazione")
        Console.WriteLine("")
        keyPressed = Console.ReadKey(True)

        Select Case keyPressed.Key
            Case ConsoleKey.Y
                _aveBusByteBuffer(_aveBusByteBuffer.Length - 2) = _aveBusByteBuffeCrc(0)
                _aveBusByteBuffer(_aveBusByteBuffer.Length - 1) = _aveBusByteBuffeCrc(1)
                Console.WriteLine("CRC sostituito")
                modifyCRC = 1
            Case ConsoleKey.N
                Console.WriteLine("CRC non sostiuito")
                modifyCRC = 2
            Case ConsoleKey.E
                modifyCRC = 3
        End Select
        Console.WriteLine("")
    End Function

    ''' <summary>
    ''' CALCOLO DEL CRC SUL MESSAGGIO DA TRASMETTERE
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function crcCalc(ByVal _aveBusByteBuffer() As Byte) As Byte()
        Dim _aveBusByteBufferCrc(1) As Byte ' NB IN VB BISOGNA DICHIARARE ARRAY MONODIMENSIONALI E BIDIMENSIONALI CON UNA CELLA IN MENO IN QUINUNQUE DIMENSIONE NEL SENSO QUINDI CHE UN C# ARRAY[9] MI GENERA UN VB ARRAY(8)
        Dim crc As Integer

        ' Sums the one's complement of every byte except the last two, which are the CRC slots and
        ' may hold anything beforehand. Each half of the sum is then inverted. For payload 0x68,
        ' 0x08 the sum is 0x97 + 0xF7 = 0x18E, giving CRC bytes 0xFE and 0x71. A buffer of two
        ' bytes or fewer yields 0xFF, 0xFF.
        For i As Integer = 0 To _aveBusByteBuffer.Length - 3
            crc = crc + (Not _aveBusByteBuffer(i))
        Next

        _aveBusByteBufferCrc(0) = crc >> 8
        _aveBusByteBufferCrc(0) = Not _aveBusByteBufferCrc(0)
        _aveBusByteBufferCrc(1) = crc And &HFF
        _aveBusByteBufferCrc(1) = Not _aveBusByteBufferCrc(1)

        crcCalc = _aveBusByteBufferCrc
    End Function

    ''' <summary>
    ''' CONTROLLO VALIDITA DEL MESSAGGIO DA TRASMETTERE E RICEVERE
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function chekMessage(ByVal _aveBusAsciiMessage As String, ByVal _aveBusByteBuffer() As Byte) As Integer
        Dim _aveBusAsciiLenght As Integer
        Dim _aveBusByteLenght As Integer
        Dim _checkMessage As Integer = 0

        Dim lengthErrorAscii As Boolean
        Dim lengthErrorAsciiEven As Boolean
        Dim lengthErrorByte As Boolean
        Dim lengthHeaderDeclared As Boolean
        Dim isAprogrammingFrame As Boolean

        ''' <summary>
        ''' UN MESSAGGIO VALIDO AVE-BUS  PREVISTA UNA DIMENSIONE MINIMA IN ASCII E BYTE NONCHE LA COSTANZA INTRODOTTA DELL' HEADER CON LA LUNGHEZZA DICHIARATA INIZIALE .qui le verifiche in tal senso
        ''' </summary>
        ''' <remarks></remarks>

        _aveBusAsciiLenght = _aveBusAsciiMessage.Length
        ' 16 hex characters are 8 bytes, the minimum accepted, as bytes 6 and 7 hold the device
        ' code. Checks run in order and the first failure returns its code: 1 too short, 2 odd
        ' length, 3 length differs from header, 4 namespace not 13, 5 byte 5 not 0x99. 0 means all
        ' passed.
        If (_aveBusAsciiLenght >= 16) Then
            lengthErrorAscii = True
        Else
            _checkMessage = 1
            chekMessage = _checkMessage
            Return _checkMessage
        End If

        If ((_aveBusAsciiLenght Mod 2 = 0)) Then
            lengthErrorAsciiEven = True
        Else
            _checkMessage = 2
            chekMessage = _checkMessage
            Return _checkMessage
        End If

        _aveBusByteLenght = _aveBusByteBuffer.Length

        ' For example, byte 1 of 0x08 declares 9 bytes, so the buffer must be exactly 9 long.
        If (_aveBusByteLenght = ((_aveBusByteBuffer(1) And &H1F) + 1)) Then
            lengthErrorByte = True
        Else
            _checkMessage = 3
            chekMessage = _checkMessage
            Return _checkMessage
        End If
        If ((_aveBusByteBuffer(0) And &HF8) >> 3 = 13) Then
            lengthHeaderDeclared = True
        Else
            _checkMessage = 4
            chekMessage = _checkMessage
            Return _checkMessage
        End If

        If (_aveBusByteBuffer(5) = &H99) Then
            isAprogrammingFrame = True
        Else
            _checkMessage = 5
            chekMessage = _checkMessage
            Return _checkMessage
        End If
        chekMessage = _checkMessage
        Return _checkMessage
    End Function

    ''' <summary>
    ''' FUNZIONE DI CONVERSIONE DEL CODICE DI ERRORE IN FRASE DA INSERIRE IN UNA ETICHETTA IN CASO DI FINESTRA MODALE
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function errorPhrase(ByVal _checkMessage As Integer) As String
        Dim stringErrorPhrase As String = ""
        ' Codes 0-5 match those returned by chekMessage, and any code outside 0-7 returns an empty
        ' string. Only the Italian texts are also written to the console.
        Select Case _checkMessage
            Case 0
                If globalForm.iLanguage = 1 Then
                    Console.WriteLine("Frame letto da file valido ")
                    stringErrorPhrase = "Frame letto da file valido "
                Else
                    stringErrorPhrase = "Frame from file valid  "
                End If

            Case 1
                If globalForm.iLanguage = 1 Then
                    Console.WriteLine("Errore!! Dimensione minima frame non rispettata ")
                    stringErrorPhrase = "Errore!! Dimensione minima frame non rispettata "
                Else
                    stringErrorPhrase = "Error!! Minimum frame size not respected "
                End If

            Case 2
                If globalForm.iLanguage = 1 Then
                    Console.WriteLine("Errore!! Il numero di carattteri del frame non può essere dispari ")
                    stringErrorPhrase = "Errore!! Il numero di carattteri del frame non può essere dispari "
                Else
                    stringErrorPhrase = "Error !! The number of characters in the frame cannot be odd"
                End If

            Case 3
                If globalForm.iLanguage = 1 Then
                    Console.WriteLine("Errore!! Lunghezza dichiarata nel header non rispettata ")
                    stringErrorPhrase = "Errore!! Lunghezza dichiarata nel header non rispettata "
                Else
                    stringErrorPhrase = "Error!! Length declared in header not respected"
                End If

            Case 4
                If globalForm.iLanguage = 1 Then
                    Console.WriteLine(" Errore!! Tipo frame non di programmazione ")
                    stringErrorPhrase = "Errore!! Tipo frame non di programmazione "
                Else
                    stringErrorPhrase = "Error!! Frame is not a programming frame"
                End If

            Case 5
                If globalForm.iLanguage = 1 Then
                    Console.WriteLine("'Errore!! Tipo frame di programmazione non valido ")
                    stringErrorPhrase = "Errore!! Tipo frame di programmazione non valido "
                Else
                    stringErrorPhrase = "Error!! Invalid programming frame type"
                End If

            Case 6
                If globalForm.iLanguage = 1 Then
                    Console.WriteLine("'Errore!! CRC calcolato non coerente con quello contenuto nel frame ")
                    stringErrorPhrase = "Errore!! CRC calcolato non coerente con quello contenuto nel frame "
                Else
                    stringErrorPhrase = "Error!! CRC calculated inconsistent with that contained in the frame"
                End If

            Case 7
                If globalForm.iLanguage = 1 Then
                    Console.WriteLine("'Errore!! UID non valido")
                    stringErrorPhrase = "Errore!! UID non valido "
                Else
                    stringErrorPhrase = "Error!! UID not allowed"
                End If


        End Select
        Console.WriteLine("===========================================================================")
        Console.WriteLine("")

        errorPhrase = stringErrorPhrase

    End Function

    ''' <summary>
    ''' CONVERSIONE DA ASCII AVE BUS IN BYTE AVE-BUS
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function convertAsciiBufferToByteBuffer(ByVal AsciiBuffer() As Char) As Byte()

        Dim AsciiBufferLength As Integer = AsciiBuffer.Length
        ' The / here is floating-point division. For an even length it is exact: 18 characters
        ' give upper bound 8, a 9-byte array. An odd length leaves the array all zeros, since the
        ' loop is skipped.
        Dim aveBusByteLenght As Integer = ((AsciiBufferLength / 2) - 1)
        Dim byteBuffer(aveBusByteLenght) As Byte


        If (AsciiBufferLength Mod 2 = 0) Then

            Dim c As Integer = 0
            Dim offsetEven As Integer = 0
            Dim flagOdd As Boolean = False
            Dim myChar As Char
            Dim myAsciiValue As UInt32
            Dim myHexValue As Integer
            Dim oddLowNibbleInt As Integer
            Dim evenHighNibbleInt As Integer
            Dim byteValue As Byte

            For nLetture As Integer = 0 To AsciiBufferLength - 1

                myChar = AsciiBuffer(nLetture)
                myAsciiValue = Convert.ToInt32(myChar)
                ' Only 0-9 and uppercase A-F are decoded. Any other character leaves myHexValue at
                ' the previous digit's value.
                If (myAsciiValue >= Asc("0") And myAsciiValue <= Asc("9")) Then
                    myHexValue = myAsciiValue - Asc("0")
                ElseIf (myAsciiValue >= Asc("A") And myAsciiValue <= Asc("F")) Then
                    myHexValue = myAsciiValue - Asc("A") + 10
                End If

                offsetEven = (nLetture + 1) Mod 2

                If (offsetEven = 0) Then
                    evenHighNibbleInt = myHexValue
                    flagOdd = True
                Else
                    oddLowNibbleInt = myHexValue
                End If

                If (flagOdd = True) Then
                    flagOdd = False
                    ' The first character of each pair lands in oddLowNibbleInt and is shifted
                    ' into the high nibble, so "3C" becomes 0x3C despite the variable names.
                    byteValue = evenHighNibbleInt Or (oddLowNibbleInt << 4)
                    byteBuffer(c) = byteValue
                    c = c + 1
                End If
            Next
        End If

        convertAsciiBufferToByteBuffer = byteBuffer
    End Function

    ''' <summary>
    ''' CONVERSIONE DAA BUS-AVE IN ASCII AVE-BUS
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Sub convertAveBusByteToAveBusAscii(ByVal byteBuffer() As Byte, ByRef asciiBuffer() As Char)
        ' asciiBuffer must already hold at least twice as many chars as byteBuffer. It is filled,
        ' not resized.
        Dim byteBufferLength As Integer = byteBuffer.Length
        Dim asciiBufferLength As Integer = byteBufferLength * 2
        Dim asciiBufferIndex As Integer = 0
        For index As Integer = 0 To byteBufferLength - 1
            Dim byteBufferHighDigit = byteBuffer(index) And &HF0
            Dim byteBufferHighDigitAfterShift = byteBufferHighDigit >> 4
            Dim byteBufferLowDigitAfterShift = byteBufferHighDigitAfterShift And &HF
            ' The high nibble comes first, in lowercase: 0x3C gives '3', 'c'.
            Dim myAsciiCharHighDigit = Chr(toASCII(byteBufferLowDigitAfterShift))
            asciiBuffer(asciiBufferIndex) = myAsciiCharHighDigit
            asciiBufferIndex += 1

            Dim byteBufferLowDigit = byteBuffer(index) And &HF
            Dim byteBufferLowDigitAfterAnd = byteBufferLowDigit And &HF
            Dim myAsciiCharLowDigit = Chr(toASCII(byteBufferLowDigitAfterAnd))
            asciiBuffer(asciiBufferIndex) = myAsciiCharLowDigit
            asciiBufferIndex += 1
        Next
    End Sub

    Public Function toASCII(ByVal Value As Integer) As Integer
        Dim myAsciiValue As Integer
        ' Values outside 0-15 return 0.
        If (Value >= 0 And Value <= 9) Then
            myAsciiValue = Value + Asc("0")
        ElseIf (Value >= 10 And Value <= 15) Then
            myAsciiValue = Value - 10 + Asc("a")
        End If

        toASCII = myAsciiValue
    End Function

    ''' <summary>
    ''' Upper-cases the text and adds a space after every second character, so "683c" gives "68 3C
    ''' ".
    ''' </summary>
    Public Function AveBusASCIIFrameToPrint(ByVal asciiBuffer() As Char)
        Dim myStringBuffer As String = ""
        For Index As Integer = 0 To asciiBuffer.Length - 1
            myStringBuffer = myStringBuffer + asciiBuffer(Index)
            If (Index Mod 2 <> 0) Then
                myStringBuffer = myStringBuffer + " "
            End If
        Next
        AveBusASCIIFrameToPrint = myStringBuffer.ToUpper
    End Function

    ''' <summary>
    ''' Other keys leave keyPressed at its previous value.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Y
                keyPressed = "Y"
            Case Keys.N
                keyPressed = "N"
        End Select
    End Sub

    ''' <summary>
    ''' GESTIONE PANNELLO DETAILS
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOpenPrgDetails_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.lvwPrgSemplifDetails.Visible = Not (Me.lvwPrgSemplifDetails.Visible)
    End Sub

    ''' <summary>
    ''' GESTIONE CONTENUTI E PULSANTI IN BASE ALLE NECESSITA
    ''' </summary>
    ''' <param name="stringToPrintTop"></param>
    ''' <remarks></remarks>
    Public Sub setPnlPrgLayout(ByVal stringToPrintTop As String, ByVal stringToPrintBottom As String, ByVal btnRightText As String, ByVal btnLeftText As String, ByVal btnLeftVis As Boolean, ByVal btnRightVis As Boolean, ByVal color As Color)

        ' Every update goes through BeginInvoke and returns without waiting. The controls change
        ' later on their own thread, in the order queued.
        Me.IndirectRefreshLabel(Me.txtPrgGuidataTop, stringToPrintTop, color, True)
        Me.IndirectRefreshLabel(Me.txtPrgGuidataBottom, stringToPrintBottom, color, True)

        ' Calls are queued in order, so the call just below decides the right button's final
        ' visibility.
        Me.IndirectRefreshButton(btnRight, btnRightText, color, True)
        If btnRightVis Then
            Me.IndirectRefreshButton(Me.btnRight, btnRightText, color, True)
        Else
            Me.IndirectRefreshButton(Me.btnRight, btnRightText, color, False)
        End If
        If btnLeftVis Then
            Me.IndirectRefreshButton(Me.btnLeft, btnLeftText, color, True)
        Else
            Me.IndirectRefreshButton(Me.btnLeft, btnLeftText, color, False)
        End If

    End Sub

    ''' <summary>
    '''GESTIONE PRESSIONE PULSANTE RIGHT
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight.Click
        btnRightPressed = True
    End Sub

    ''' <summary>
    ''' GESTIONE PRESSIONE PULSANTE  Left.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft.Click
        btnLeftPressed = True
    End Sub

    Private Sub btnDetailsView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPgrDetailsView.Click
        Me.lvwPrgSemplifDetails.Visible = Not (Me.lvwPrgSemplifDetails.Visible)

    End Sub

#Region "REFRESH DI CONTOLLI FINESTRA"

    ''' <summary>
    ''' GENERAZIONE LOG IN LISTVIEW
    ''' </summary>
    ''' <param name="LV"></param>
    ''' <param name="index"></param>
    ''' <param name="str"></param>
    ''' <param name="foreColor"></param>
    ''' <remarks></remarks>
    Private Sub IndirectRefreshListView(ByVal LV As ListView, ByVal index As Integer, ByVal str As String, ByVal foreColor As Color)

        ' BeginInvoke runs the insert on the list's thread without waiting. Callers increment the
        ' index before each call so positions stay in order.
        LV.BeginInvoke(New RefreshListView(AddressOf RealRefreshListView), New Object() {LV, index, str, foreColor})

    End Sub


    Private Sub RealRefreshListView(ByVal LV As ListView, ByVal index As Integer, ByVal str As String, ByVal foreColor As Color)

        ' index must not exceed the current item count, or Insert throws.
        LV.Items.Insert(index, str)
        LV.Items(index).ForeColor = foreColor

    End Sub
    ''' <summary>
    ''' GESTIONE ACRNONI PROGRESS BAR
    ''' </summary>
    ''' <param name="PB"></param>
    ''' <remarks></remarks>
    Private Sub IndirectRefreshProgressBar(ByVal PB As ProgressBar, ByVal value As Integer)

        PB.BeginInvoke(New RefreshProgressBarDelegate(AddressOf RealRefreshProgressBar), New Object() {PB, value})

    End Sub

    Private Sub RealRefreshProgressBar(ByVal PB As ProgressBar, ByVal value As Integer)

        PB.Value = value

    End Sub
    ''' <summary>
    ''' GESTIONE PANNELLI: AGGIUNGERE LE PANNELLI DA GESTIRE
    ''' </summary>
    ''' <param name="P"></param>
    ''' <param name="visibleStatus"></param>
    ''' <remarks></remarks>
    Private Sub IndirectRefreshPanel(ByVal P As Panel, ByVal visibleStatus As Boolean)

        P.BeginInvoke(New RefreshPanelDelegate(AddressOf RealRefreshPanel), New Object() {P, visibleStatus})

    End Sub

    Private Sub RealRefreshPanel(ByVal P As Panel, ByVal visibleStatus As Boolean)

        P.Visible = visibleStatus

    End Sub

#Region "GESTIONE LABELER BUTTON SU FORM"
    '"""""""""""""""""""""""GESTIONE LABELER SU FORM"""""""""""""""""""""""""""""""""""
    Private Sub IndirectRefreshLabel(ByVal lbl As Label, ByVal text As String, ByVal foreColore As Color, ByVal visibleFlag As Boolean)

        lbl.BeginInvoke(New RefreshLabelDelegate(AddressOf RealRefreshLabelDelegate), New Object() {lbl, text, foreColore, visibleFlag})

    End Sub

    Private Sub RealRefreshLabelDelegate(ByVal lbl As Label, ByVal text As String, ByVal foreColor As Color, ByVal visibleFlag As Boolean)

        lbl.Text = text
        lbl.ForeColor = foreColor
        lbl.Visible = visibleFlag

    End Sub
    '"""""""""""""""""""""""GESTIONE BUTTON SU FORM"""""""""""""""""""""""""""""""""""
    Private Sub IndirectRefreshButton(ByVal btn As Button, ByVal text As String, ByVal foreColore As Color, ByVal visibleFlag As Boolean)

        btn.BeginInvoke(New RefreshButtonlDelegate(AddressOf RealRefreshButtonDelegate), New Object() {btn, text, foreColore, visibleFlag})

    End Sub

    Private Sub RealRefreshButtonDelegate(ByVal btn As Button, ByVal text As String, ByVal foreColor As Color, ByVal visibleFlag As Boolean)

        btn.Text = text
        btn.ForeColor = foreColor
        btn.Visible = visibleFlag

    End Sub
#End Region

#End Region

    ''' <summary>
    ''' GESTIONE AUTO RETRY
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ChkBoxAutoRetryEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkBoxAutoRetryEnable.CheckedChanged

        ' This toggles instead of reading Checked, so autoRetry follows the box only if both start
        ' in the same state.
        autoRetry = Not (autoRetry)

    End Sub

End Class
