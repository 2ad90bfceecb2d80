Imports System.Data.OleDb
Imports System.Threading
Imports System.Globalization
Imports VALLATO.frmMainMDI
Imports System.Management

Partial Public Class frmMainMDI
    Inherits Form

    '-----------------------------------------------------------------------------------------------------
    ' Funzione readMsg
    ' Processa il messaggio AVEBus pronto a leggere da SerialString e poi lo scrive sulla grid
    '-----------------------------------------------------------------------------------------------------

    Sub readMsg()
        Dim tmpVar As Integer
        Dim i As Integer
        Dim j As Integer
        Dim u As Integer
        Dim h As Integer
        Dim l As Integer
        Dim m As Integer
        Dim s As String = ""
        Dim f As String = ""
        Dim mask As Integer
        Dim data As String

        Dim fwVersione As Integer 'versione firmware letta dal campo
        Dim newmsgstring As String 'messaggio che contiene la stringa in esadecimale
        Dim ecoMsg As String 'valori delle tabelle eco da visualizzare
        Dim intestazione0 As String 'messaggio che contiene i primi 9 caratteri quindi indica contenuto, bytes utilizzati, parita
        Dim ecoerr As Integer
        Dim verificaUid As String
        Dim verificaUidRisposta As String
        Dim myView As DataView
        Dim nrp As Integer
        Dim nrf As Integer
        Dim NewMsgStr As String

        Dim i_CODAVEBus As Integer

        'Inizializzo in questo modo evito Nothing in lettura fatta prima della scrittura
        ReDim AveMsg.ChAddress(7)
        ' The channel arrays have eight slots (0 to 7), and ChParam has six parameter columns per
        ' channel, so a frame reporting more than eight channels or more than six parameter bytes
        ' per channel raises IndexOutOfRangeException in the decoding loops and ends in the Catch
        ' block. dataBytes is bounded by UABC_44xABTM03B - 1, which limits how many raw bytes the
        ' copy loop can take.
        ReDim AveMsg.ChFunction(7)
        ReDim AveMsg.ChParam(7, 5)
        ReDim AveMsg.dataBytes(UABC_44xABTM03B - 1)

        ' AveAnswerPrgMsg gets the same empty arrays on every call, even when no programming
        ' answer arrives; when one does, it is overwritten further down by the assignment from
        ' AveMsg and then receives its own destAdd and pwrActuator arrays.
        ReDim AveAnswerPrgMsg.ChAddress(7)
        ReDim AveAnswerPrgMsg.ChFunction(7)
        ReDim AveAnswerPrgMsg.ChParam(7, 5)
        ReDim AveAnswerPrgMsg.dataBytes(UABC_44xABTM03B - 1)

        Try
            ' Element 1 of the current ring slot holds the number of frame bytes, and the bytes
            ' themselves start at element 2; adding one gives the index of the last byte, e.g. a
            ' count of 10 makes the loop read elements 2 to 11.
            i_CODAVEBus = rxMessage(idxPtrOUT, 1) + 1

            For u = 2 To i_CODAVEBus
                ' Each byte becomes exactly two upper-case hex digits (Hex of 10 is "A", padded to
                ' "0A"), so in s byte k always occupies characters 2k+1 and 2k+2, and in f, where
                ' a space follows every pair, it starts at character 3k+1. Every Mid position used
                ' later on msgString and newmsgstring relies on this fixed layout.
                s &= Microsoft.VisualBasic.Right("00" & Hex(rxMessage(idxPtrOUT, u)), 2)
                f = f & Microsoft.VisualBasic.Right("00" & Hex(rxMessage(idxPtrOUT, u)), 2)
                f = f & " "
            Next

            '19-01-2009
            '----------
            If bDiscoverPlant And (Microsoft.VisualBasic.Left(s, 2) = "18" And Mid(s, 10, 1) <> "0" Or Microsoft.VisualBasic.Left(s, 2) = "20" And Mid(s, 10, 1) <> "0") Then
                ' Characters 1-2 of s are byte 0 and character 10 is the low hex digit of byte 4,
                ' the sender nibble, so during plant discovery the report is made for frames whose
                ' byte 0 is 18h or 20h and whose sender is not 0. And binds tighter than Or, which
                ' pairs each byte 0 value with its own sender test inside the parentheses.
                discover.diagnosticReport(s)
            End If

            ' Every frame is echoed to the console as its compact hex string before any field
            ' decoding, so frames that later raise an exception are still printed.
            Console.WriteLine("Msg received form bus: " & s)

            '07-01-2010
            '----------
            If discover.doSearchUidAbil And (Microsoft.VisualBasic.Left(s, 2) = PARAMETERS_FRAME And Mid(s, 11, 2) = "42") Then
                ' Characters 11-12 of s are byte 5, so this matches frames whose byte 0 equals
                ' PARAMETERS_FRAME and whose byte 5 is 42h, and only while the discover object has
                ' its UID search enabled.
                discover.UidDiagnosticReportUid(s)
            End If

            ' Removes the space appended after the last pair, so msgText, and newmsgstring taken
            ' from it later, end on a hex digit and the final byte has no separator after it.
            f = Trim(f)

            With AveMsg

                .time = Now
                .msgText = f
                .msgString = s
                ' msgLen first gets the raw byte count of the ring slot; a few lines down it is
                ' replaced by the length encoded in byte 1, and all later offsets use that second
                ' value.
                .msgLen = rxMessage(idxPtrOUT, 1)

            End With

            'elimino i byte 1=CODE BUS e  2=LUNGH.
            '------------------------------------------------
            For u = 2 To rxMessage(idxPtrOUT, 1) + 1
                data = Mid(s, u, 1)
                ' dataBytes(u - 2) maps slot element 2 to index 0, so dataBytes(k) is frame byte k
                ' in all decoding below. A count above the dataBytes bound raises
                ' IndexOutOfRangeException here, which reaches the Catch block before the ring
                ' pointer has been advanced.
                AveMsg.dataBytes(u - 2) = rxMessage(idxPtrOUT, u)
            Next

            ' The read pointer moves on before decoding starts, so an exception in any later step
            ' still leaves this slot consumed and the next call reads the following slot.
            idxPtrOUT += 1

            ' Wraps after slot UABC_44xABTMSO, so the reader cycles through positions 0 to
            ' UABC_44xABTMSO inclusive.
            If idxPtrOUT > UABC_44xABTMSO Then idxPtrOUT = 0

            ' Keeps the upper five bits of byte 0. tmpVar is the value compared with 104 in the
            ' checks below, so those checks ignore the three routing bits. Example: byte 0 = 6Bh
            ' (107) gives tmpVar 68h = 104, msg 13 and rout 3.
            tmpVar = AveMsg.dataBytes(0) And &HF8

            'arriverebbe il byte comprensivo di Priorita e momento
            '-----------------------------------------------------
            mask = tmpVar
            ' msg is tmpVar shifted down three bits; intestazione0 later multiplies it by 8 again
            ' to rebuild byte 0 without the routing bits.
            AveMsg.msg = tmpVar / 8
            AveMsg.rout = AveMsg.dataBytes(0) And &H7
            ' level is bits 5-6 and ext is bit 7 of byte 1, while the low five bits plus one give
            ' msgLen, the frame length in bytes used for the CRC position and the myData slice.
            ' Example: byte 1 = 9Eh gives ext 1, level 0 and msgLen 31.
            AveMsg.level = (AveMsg.dataBytes(1) And &H60) >> 5
            AveMsg.ext = AveMsg.dataBytes(1) >> 7
            AveMsg.msgLen = (AveMsg.dataBytes(1) And &H1F) + 1

            'ricavo il mittente e il destinatario corrente
            '---------------------------------------------
            AveMsg.emet = AveMsg.dataBytes(4) And &HF
            ' Byte 4 packs both four-bit addresses, low nibble sender (emet) and high nibble
            ' receiver (dest); e.g. 31h gives emet 1 and dest 3. These two values are the keys of
            ' the device type lookups that build the grid text.
            AveMsg.dest = (AveMsg.dataBytes(4) And &HF0) >> 4

            'gestione temporanea degli indirizzi per identificare gli impianti senza variare la struttura del messaggio
            '-----------------------------------------------

            AveMsg.emetA = AveMsg.dataBytes(3)
            ' The full bytes 2 and 3 are kept separately as destA and emetA; emetA is what
            ' messages.addMessage receives near the end of the method.
            AveMsg.destA = AveMsg.dataBytes(2)

            'qui è meglio posizionare il CRC e Lenght Control
            '-----------------------------------------------
            AveMsg.crc = Hex((AveMsg.dataBytes(AveMsg.msgLen - 2) * 256 + AveMsg.dataBytes(AveMsg.msgLen - 1)))
            AveMsg.crcOK = True
            ' Both flags are set True for every frame that reaches this point. The next step takes
            ' myData from character 11 (byte 5) with msgLen*2 - 14 characters, i.e. bytes 5
            ' through msgLen-3, leaving out the two CRC bytes; msgLen 10 gives 6 characters, bytes
            ' 5 to 7, and a msgLen below 7 makes the length negative so Mid throws.
            AveMsg.lenOK = True

            '----------------------------
            AveMsg.myData = Mid(AveMsg.msgString, 11, (AveMsg.msgLen * 2) - 14)

            'verifica risposta a richiesta progrmma remoto
            '---------------------------------------------
            ' Verifica che il messaggio ricevuto sia proprio quello che avevamo chiesto e verifichiamo che sia una risposta di programma.

            If tmpVar = 104 And AveMsg.dataBytes(5) = 169 And progOffline.askRemoteProg = 1 Then

                'verifico il mittente ma ora includo l'uid e lo comparo ... 
                'Così lo schedario viene individuato senza tenere conto della subscribePriority
                '------------------------------------------------------------------------------
                ' we chop off the first and the last part of the request and of the answer
                ' first we store the sProg into a variable

                verificaUid = Mid(progOffline.sProg, 12)
                ' Reached for class 104 with byte 5 = 169 while progOffline.askRemoteProg is 1.
                ' The stored request sProg loses its first eleven and last four characters; a
                ' request shorter than 15 characters makes the Left length negative and throws.
                verificaUid = Microsoft.VisualBasic.Left(verificaUid, verificaUid.Length - 4)

                ' now we do the same with the answer
                verificaUidRisposta = Mid(AveMsg.msgString, 12)
                ' The answer is cut the same way: from character 12 drops bytes 0 to 4 and the
                ' high digit of byte 5, and the last four characters are the two CRC bytes. When
                ' the remaining parts are equal askRemoteProg moves from 1 to 2; otherwise it
                ' stays 1 and the next 169 answer is compared again.
                verificaUidRisposta = Microsoft.VisualBasic.Left(verificaUidRisposta, verificaUidRisposta.Length - 4)

                ' now, only compares the part we have not cut out 
                If verificaUid = verificaUidRisposta Then progOffline.askRemoteProg = 2


            End If

            'verifica se risposta search UID
            '--------------------------------
            If tmpVar = 104 And AveMsg.dataBytes(5) = UABC_53ABM3S_MONO And (Not (AveMsg.dataBytes(8) = 128 And AveMsg.dataBytes(9) = 20)) Then

                '30-07-2008
                '------------------------------------------------------------------------
                ' Verifica che il messaggio ricevuto sia proprio quello che avevamo -
                ' richiesto e verifichiamo che sia una risposta di programma.
                '------------------------------------------------------------------------

                fwVersione = Integer.Parse(CStr(AveMsg.dataBytes(10)), NumberStyles.Integer)
                ' Reached for class 104 when byte 5 equals UABC_53ABM3S_MONO, except frames whose
                ' bytes 8 and 9 are 80h and 14h. Byte 10 is shown as a decimal firmware number;
                ' parsing its decimal string gives back the byte value, e.g. 23 shows as "23".
                details.lblFwVal.Text = CStr(fwVersione)
                details.lblFw.Visible = True
                details.lblFwVal.Visible = True

                ' UID and device code become four-digit hex strings from bytes 6-7 and 8-9, e.g.
                ' 00h, 28h gives "0028"; the later comparisons with "0000", "0028" and "0029"
                ' depend on this fixed width and upper case.
                actUidInfoDeviceUidFromField = AveMsg.dataBytes(6).ToString("X02") + AveMsg.dataBytes(7).ToString("X02")
                actUidInfoCodAVEBusHexFromField = AveMsg.dataBytes(8).ToString("X02") + AveMsg.dataBytes(9).ToString("X02")

                ' Format X01 gives at least one hex digit, so byte 11 = 0Ah is stored as "A" and
                ' 1Fh as "1F".
                actUidInfoSubIdxvalueFromField = AveMsg.dataBytes(11).ToString("X01")

                ' When the search was started from the advanced functions or the single-device
                ' window, the frame goes to UIDSearcher instead and the details form is left
                ' unchanged.
                If Not (searchActiveFromAdvancedFunctions Or searchActiveFromSingleDevice) Then 'Added advanced function check for 44XABRTAFC

                    ' A UID of "0000" is treated as a device without a UID: the UID box and its
                    ' program button are disabled and the field for entering a new UID is shown.
                    ' Any other UID enables the box and hides that field.
                    If actUidInfoDeviceUidFromField = "0000" Then
                        details.txbUid.Enabled = False
                        details.txbUid.Enabled = False

                        details.btnProgUID.Visible = False

                        details.lblNewUidForVirgin.Visible = True
                        details.txbNewUidForVirgin.Visible = True
                        details.txbNewUidForVirgin.Enabled = True
                    Else
                        details.txbUid.ForeColor = Color.Gold
                        details.txbUid.Enabled = True

                        details.lblNewUidForVirgin.Visible = False
                        details.txbNewUidForVirgin.Visible = False
                        details.txbNewUidForVirgin.ForeColor = Color.Gold
                        details.txbNewUidForVirgin.Enabled = False
                    End If

                    ' In both cases the new-UID field is reset to "----", and actualDeviceUid
                    ' copies the box text, so after this block it equals the four-digit UID from
                    ' bytes 6-7.
                    details.txbUid.Text = actUidInfoDeviceUidFromField
                    details.txbNewUidForVirgin.Text = "----"
                    details.txbNewUidForVirgin.ForeColor = Color.Gold
                    actualDeviceUid = details.txbUid.Text

                    'If schedario is a 73VALRITO03TAR, search subIdx
                    If actUidInfoCodAVEBusHexFromField = "0028" Or actUidInfoCodAVEBusHexFromField = "0029" Then
                        details.lblSubIdxValueFromField.Visible = True
                        ' For device codes "0028" and "0029" the sub index is shown one-based,
                        ' byte 11 plus one in hex, so 0 shows "1" and 9 shows "A"; other codes
                        ' hide these labels and show "-".
                        details.lblSubIdxValueFromField.Text = (AveMsg.dataBytes(11) + 1).ToString("X01")
                        details.lblSubIdx.Visible = True

                    Else
                        details.lblSubIdxValueFromField.Visible = False
                        details.lblSubIdxValueFromField.Text = "-"
                        details.lblSubIdx.Visible = False

                    End If

                    ' Tells the 145 answer handling further down to keep this UID display once:
                    ' instead of resetting the UID fields it clears the flag. A UABC_53ABRTM_PV
                    ' answer also clears it.
                    dontSubscribeUIDFlag = True

                Else
                    ' During a search the whole dataBytes array and the compact string are passed
                    ' on, and no details-form control is touched.
                    Call UIDSearcher.newDeviceResponseFromBus(AveMsg.dataBytes, AveMsg.msgString)
                End If

                If Not (progSemplificata Is Nothing) Then 'added 02-10-2017
                    ' During UID configuration and UID discovery, progSemplificata is fed here (and
                    ' by the modify answer below during UID configuration). Programming answers with
                    ' 145 or 169 reach it only while uidConfActive is off.
                    If progSemplificata.MessageWaiting And (progSemplificata.uidConfActive Or progSemplificata.deviceUidDiscoveryActive) Then
                        Call progSemplificata.newProgramMessageFromBus(AveMsg.dataBytes, AveMsg.msgString)
                    End If
                End If

            End If

            'gestione esito modifica singolo schedario
            ' Verifica che il messaggio ricevuto sia proprio quello che avevamo richiesto e verifichiamo che sia una RISPOSTA UIDmod.
            '-------------------------------------------------------------------------------------------------------------------------
            If tmpVar = 104 And AveMsg.dataBytes(5) = UABC_53ABRTM_PV Then
                If Not (uidModifyOp Is Nothing) Then
                    If uidModifyOp.MessageWaitingFlag Then
                        ' Class 104 with byte 5 = UABC_53ABRTM_PV goes to each UID modify consumer
                        ' whose MessageWaitingFlag is set, so the single-device operation and the
                        ' advanced-functions one can both receive the same frame.
                        Call uidModifyOp.newResultFrameFromBus(AveMsg.dataBytes, AveMsg.msgString)
                    End If
                End If

                '01-12-2016
                'gestione primo schedario advanced function
                ' Verifica che il messaggio ricevuto sia proprio quello che avevamo richiesto e verifichiamo che sia una RISPOSTA UID.
                '-------------------------------------------------------------------------------------------------------------------------
                If Not (advancedFunctions Is Nothing) Then
                    If advancedFunctions.uidModFunct.MessageWaitingFlag Then
                        Call advancedFunctions.uidModFunct.newResultFrameFromBus(AveMsg.dataBytes, AveMsg.msgString)
                    End If
                End If

            End If

            If tmpVar = 104 And AveMsg.dataBytes(5) = UABC_53ABRTM_PV Then
                ' The same byte 5 value ends any UID-display hold set by a search answer and feeds
                ' progSemplificata only while its UID configuration is active, after the modify
                ' consumers above have run.
                dontSubscribeUIDFlag = False
                If Not (progSemplificata Is Nothing) Then 'added 02-10-2017
                    If progSemplificata.MessageWaiting And progSemplificata.uidConfActive Then
                        Call progSemplificata.newProgramMessageFromBus(AveMsg.dataBytes, AveMsg.msgString)
                    End If
                End If
            End If

            If tmpVar = 104 And AveMsg.dataBytes(5) = 145 Then
                If Not (advancedFunctions Is Nothing) Then
                    ' Verifica che il messaggio ricevuto sia proprio quello che avevamo richiesto e verifichiamo che sia una risposta gestione GO - ADVANCED FUNCTION.
                    '---------------------------------------------------------------------------------------------------------------------------------------------------

                    If advancedFunctions.uidGoprogramFunct.MessageWaitingFlag Then
                        ' For class 104 with byte 5 = 145, when advancedFunctions exists it gets
                        ' the frame and the details form is not considered even if
                        ' details.programReqFlag is set; details receives it only when
                        ' advancedFunctions is Nothing and it requested a program.
                        Call advancedFunctions.uidGoprogramFunct.newResultFrameFromBus(AveMsg.dataBytes, AveMsg.msgString)
                    End If
                ElseIf details.programReqFlag Then
                    ' Verifica che il messaggio ricevuto sia proprio quello che avevamo richiesto e verifichiamo che sia una risposta gestione GO dai dettagli.
                    '---------------------------------------------------------------------------------------------------------------------------------------------------
                    If details.uidGoprogramFunct.MessageWaitingFlag Then
                        Call details.uidGoprogramFunct.newResultFrameFromBus(AveMsg.dataBytes, AveMsg.msgString)
                    End If
                End If
            End If

            If tmpVar = 104 And AveMsg.dataBytes(5) = 145 Then 'Gestione Modulo 53ABC3S x Interfaccia Moduli

                If modules.goGrogramFromodulesInterface IsNot Nothing Then
                    If modules.goGrogramFromodulesInterface.MessageWaitingFlag Then
                        ' A separate check on the same condition, so the modules interface handler
                        ' can receive the frame in addition to whichever handler was chosen above.
                        Call modules.goGrogramFromodulesInterface.newResultFrameFromBus(AveMsg.dataBytes, AveMsg.msgString)
                    End If
                End If
            End If

            'VERIFICA ARRIVO DATI CONFIGURAZIONE - SEQUENZE

            If AveMsg.dataBytes(0) = 120 And AveMsg.dataBytes(5) = 82 And (AveMsg.dataBytes(6) = UABC_53ABC3S_TRIFASE Or AveMsg.dataBytes(6) = UABC_ABLIGHT2) Then
                ' The checks from here on compare the whole byte 0, so only class 120 frames with
                ' routing bits 0 match, unlike the tmpVar checks. None of them is an ElseIf, so a
                ' frame matching several patterns reaches every matching page handler, each
                ' receiving the whole AveMsg.
                Call routine.routineBufferReceivedCheckAndParse(AveMsg) '16/10/2018
            End If

            'VERIFICA PROGRAMMAZIONE TEMPERATURE - SEQUENZE

            If AveMsg.dataBytes(0) = 120 And AveMsg.dataBytes(5) = 85 And (AveMsg.dataBytes(6) = UABC_53ABC3S_TRIFASE Or AveMsg.dataBytes(6) = UABC_ABLIGHT2) Then
                ' Same byte 6 selector as the check above; the two are told apart by byte 5, 85
                ' here and 82 there.
                Call thermoIotOptionsPage.thermoIotOptionsPageReceivedCheckAndParse(AveMsg) '24/10/2018
            End If


            'Statistiche AVEbus option page
            If AveMsg.dataBytes(0) = 24 And AveMsg.dataBytes(1) = UABC_ABAN02 Then
                ' Here the whole byte 1, with its length, level and ext bits, is compared with
                ' UABC_ABAN02, together with byte 0 = 24.
                Call avebusStatisticsPage.avebusStatisticsPageReceivedCheckAndParse(AveMsg) '25/09/2019
            End If

            '---------------------------------VERIFICA PROGRAMMAZIONE OPTION PAGE READER---------------------------------
            '12/03/2015
            If AveMsg.dataBytes(0) = 120 And AveMsg.dataBytes(5) = 72 And AveMsg.dataBytes(6) = 73 And (AveMsg.dataBytes(7) = 79 Or AveMsg.dataBytes(7) = 81) Then
                ' Matches byte 5 = 72 with byte 6 = 73 and byte 7 of 79 or 81.
                Call readerOptionsPage.readerPageReceivedCheckAndParse(AveMsg)
            End If
            '---------------------------------VERIFICA PROGRAMMAZIONE ACCESSO DATI CONFIGURAZIONE/REMOTE UI/PROTOCOLLI---------------------------------
            '12/05/2016
            If AveMsg.dataBytes(0) = 120 And AveMsg.dataBytes(5) = 72 And AveMsg.dataBytes(6) = UABC_53ABC3S_TRIFASE And AveMsg.dataBytes(7) = UABC_53ABC3S_TRIFASE Then
                ' Byte 5 = 72 as above, but here bytes 6 and 7 must both equal
                ' UABC_53ABC3S_TRIFASE.
                Call dataAccessConfPage.accesParamDataReceivedCheckAndParse(AveMsg)
            End If
            '---------------------------------VERIFICA SCARICAMENTO FW DA INTERNET--------------------------------- 08/08/2014
            If AveMsg.dataBytes(0) = 120 And (AveMsg.dataBytes(5) = 70 And AveMsg.dataBytes(6) = 83 And AveMsg.dataBytes(7) = 79) Or
                AveMsg.dataBytes(0) = 120 And (AveMsg.dataBytes(5) = 70 And AveMsg.dataBytes(6) = UABC_53ABM3S_TRI And AveMsg.dataBytes(7) = 79) Or
                AveMsg.dataBytes(0) = 120 And (AveMsg.dataBytes(5) = 70 And AveMsg.dataBytes(6) = UABC_53ABM3S_TRI And AveMsg.dataBytes(7) = 87) Or
                AveMsg.dataBytes(0) = 120 And (AveMsg.dataBytes(5) = 70 And AveMsg.dataBytes(6) = 79 And AveMsg.dataBytes(7) = 79) Or
                AveMsg.dataBytes(0) = 120 And (AveMsg.dataBytes(5) = 70 And AveMsg.dataBytes(6) = 78 And AveMsg.dataBytes(7) = 82) Or
                AveMsg.dataBytes(0) = 120 And (AveMsg.dataBytes(5) = 70 And AveMsg.dataBytes(6) = 80 And AveMsg.dataBytes(7) = 82) Then
                ' Because And binds tighter than Or, the condition is six alternatives, each
                ' requiring byte 0 = 120 and byte 5 = 70 with one of the listed byte 6 and byte 7
                ' pairs.
                Call fwUpgrade.fwUpgradeBufferReceivedCheckAndParse(AveMsg)
            End If
            '---------------------------------VERIFICA PROGRAMMAZIONE GESTIONE MODULO IOT/ECONOMIZER SKEDARIO-------------------------
            If AveMsg.dataBytes(0) = 120 And (AveMsg.dataBytes(5) = 76 And AveMsg.dataBytes(6) = UABC_53ABC3S_TRIFASE Or
                AveMsg.dataBytes(5) = 80 And AveMsg.dataBytes(6) = UABC_53ABC3S_TRIFASE Or
                AveMsg.dataBytes(5) = 76 And AveMsg.dataBytes(6) = UABC_ABLIGHT2 Or
                AveMsg.dataBytes(5) = UABC_53ABC3S_TRIFASE And AveMsg.dataBytes(6) = UABC_ABLIGHT2 Or
                AveMsg.dataBytes(5) = UABC_53ABC3S_TRIFASE And AveMsg.dataBytes(6) = UABC_53ABC3S_TRIFASE Or
                AveMsg.dataBytes(5) = 80 And AveMsg.dataBytes(6) = UABC_ABLIGHT2) Then
                ' Inside the parentheses And again pairs each byte 5 value with a byte 6 value,
                ' giving six accepted combinations, all under byte 0 = 120.
                Call iotEconomizer.iotEconomizzerReceivedCheckAndParse(AveMsg)
            End If
            '---------------------------------VERIFICA SENSORE PRESENZA AB001RPL: CARICHI, CALIBRAZIONE, MISURE---------------------------------
            If AveMsg.dataBytes(0) = 120 And (AveMsg.dataBytes(5) = 83 And (AveMsg.dataBytes(6) = 68 Or AveMsg.dataBytes(6) = 65) Or AveMsg.dataBytes(5) = 67 And AveMsg.dataBytes(7) = 65) Then
                ' Accepts byte 5 = 83 with byte 6 of 68 or 65, or byte 5 = 67 with byte 7 of 65;
                ' in the second form byte 6 is not checked.
                Call Ab001rplLoads.ABP001RPLReceivedCheckAndParse(AveMsg)
            End If
            If AveMsg.dataBytes(0) = 120 And (AveMsg.dataBytes(5) = 34 Or AveMsg.dataBytes(5) = 16) Then
                ' Any byte 0 = 120 frame with byte 5 of 34 or 16 goes to the debug handler,
                ' whatever bytes 6 and 7 hold.
                Call Ab001rplDebug.ABP001RPL_DebugReceivedCheckAndParse(AveMsg)
            End If

            '---------------------------------
            If tmpVar = 104 And (AveMsg.dataBytes(5) = 145 Or AveMsg.dataBytes(5) = 169) Then

                'definisco l'indirizzo del messaggio per la gestione della programmazione
                '------------------------------------------------------------------------
                Dim PrgCodeAVEBusHEX As String = AveMsg.dataBytes(6).ToString("X02") + AveMsg.dataBytes(7).ToString("X02")

                ' Programming answers: class 104 with byte 5 of 145 or 169. PrgCodeAVEBusHEX is
                ' the device code from bytes 6-7 as four hex digits. The 145 part resets the
                ' reader values and hides the option pages before anything is decoded.
                If AveMsg.dataBytes(5) = 145 Then
                    'inizializzazione valori reader options page 12/05/2015
                    '---------------------------------------
                    readerOldValuePar4 = 0
                    readerOldValuePar5 = 0
                    readerOldValuePar6 = 0
                    'added 15/02/2018
                    '----------------
                    modules.btnThermoIotPageOptionsPageEntry.Enabled = True
                    readerOptionsPage.Visible = False
                    thermoIotOptionsPage.Visible = False
                    avebusStatisticsPage.Visible = False

                    ' A code such as "0028" matches only an identical string in
                    ' uidDeviceUabcCodes; when absent, the UID box, new-UID field and firmware
                    ' labels are hidden or blanked, and actualDeviceUid and newDeviceUid become
                    ' "----".
                    If Not uidDeviceUabcCodes.Contains(PrgCodeAVEBusHEX) Then
                        details.txbNewUidForVirgin.Visible = False
                        details.txbNewUidForVirgin.Text = "----"
                        details.txbNewUidForVirgin.Enabled = False
                        details.lblNewUidForVirgin.Visible = False

                        details.txbUid.Enabled = False
                        details.btnProgUID.Visible = False
                        details.txbUid.Text = "----"
                        actualDeviceUid = "----"
                        newDeviceUid = "----"
                        details.lblFw.Visible = False
                        details.lblFwVal.Visible = False
                    End If
                    'Check if in SingleDeviceFromBus search UID is active and case
                    'Changes 02-04-2020

                    If Not dontSubscribeUIDFlag And Not details.txbNewUidForVirgin.Visible And modules.programSubDevABT4R2 = False Then
                        ' The UID display is reset unless a search answer has just set
                        ' dontSubscribeUIDFlag, the new-UID field is still visible, or
                        ' modules.programSubDevABT4R2 is set.
                        details.lblUid.Text = "UID"
                        details.txbUid.Enabled = False
                        details.btnProgUID.Visible = False
                        details.txbUid.Text = "----"
                    Else

                        ' The Else runs for any of those three reasons and always clears the flag,
                        ' so a hold set by a search answer covers at most one 145 answer.
                        dontSubscribeUIDFlag = False
                    End If

                End If

                If AveMsg.dataBytes(5) = 169 Then
                    'inizializzazione valori reader options page 12/05/2015
                    '---------------------------------------
                    readerOldValuePar4 = 0
                    readerOldValuePar5 = 0
                    readerOldValuePar6 = 0
                    'added 15/02/2018
                    '----------------
                    modules.btnThermoIotPageOptionsPageEntry.Enabled = True
                    ' A 169 answer hides the new-UID and firmware fields and resets the UID label
                    ' regardless of the device code.
                    details.txbNewUidForVirgin.Visible = False
                    details.lblNewUidForVirgin.Visible = False
                    details.lblFw.Visible = False
                    details.lblFwVal.Visible = False

                    details.lblUid.Text = "UID"

                    ' These two reads have to come before the UID box is set to "----" on the next
                    ' lines, otherwise the UID typed by the user would be lost.
                    newDeviceUid = details.txbUid.Text
                    newUidForVirgin = details.txbNewUidForVirgin.Text
                    details.txbUid.Text = "----"
                    details.txbUid.Enabled = False
                    details.btnProgUID.Visible = False

                    ' For the two device codes that carry a sub index, the sub-index labels shown
                    ' by the search answer are hidden again.
                    If PrgCodeAVEBusHEX = "0028" Or PrgCodeAVEBusHEX = "0029" Then
                        details.lblSubIdx.Visible = False
                        details.lblSubIdxValueFromField.Visible = False
                    End If

                End If

                'gestione risposte impostazione parametri nella finestra dei dettagli del singolo dispositivo
                '--------------------------------------------------------------------------------------------
                If Not (progGuidata Is Nothing) Then 'added 16-11-2010
                    If progGuidata.MessageWaiting Then
                        ' progGuidata gets every 145 or 169 answer while its MessageWaiting is
                        ' set, with no check on UID configuration.
                        Call progGuidata.newProgramMessageFromBus(AveMsg.dataBytes, AveMsg.msgString)
                    End If
                End If

                If Not (progSemplificata Is Nothing) Then 'added 16-11-2010
                    If progSemplificata.MessageWaiting And Not progSemplificata.uidConfActive Then
                        ' progSemplificata gets it only while uidConfActive is off, the opposite
                        ' of the UABC_53ABRTM_PV feed above, so one answer never reaches it twice
                        ' through these two paths.
                        Call progSemplificata.newProgramMessageFromBus(AveMsg.dataBytes, AveMsg.msgString)
                    End If
                End If

                If progOffline.pnlAdd.Visible Then
                    ' Characters 7 and 8 of msgString are the two hex digits of byte 3, the sender
                    ' address emetA, each parsed as hex into its own spinner; e.g. byte 3 = 2Bh
                    ' sets numH 2 and numL 11.
                    progOffline.numH.Value = Integer.Parse(Mid(AveMsg.msgString, 7, 1), System.Globalization.NumberStyles.AllowHexSpecifier)
                    progOffline.numL.Value = Integer.Parse(Mid(AveMsg.msgString, 8, 1), System.Globalization.NumberStyles.AllowHexSpecifier)
                End If

                ' Device code from bytes 6-7 as a big-endian 16-bit value; the 256& literal makes
                ' the multiply Long. Example: 80h, 0Fh gives 32783, and 00h, 2Ch gives 44.
                AveMsg.AVECode = (AveMsg.dataBytes(6) * 256&) + AveMsg.dataBytes(7)

                If AveMsg.dataBytes(5) = 145 Then

                    myDBpnl = modules.AveBus.qPannelli
                    myView = New DataView(myDBpnl)

                    myView.RowFilter = "CodAVEBusDec = " & AveMsg.AVECode
                    ' NrChan is needed here already as an argument to retrieveParams; it is set
                    ' again from the same byte after this block, which also covers 169 answers.
                    AveMsg.NrChan = AveMsg.dataBytes(8)

                    ' With more than one qPannelli row for the code, the rows are narrowed by
                    ' function count (byte 9) and parameter count, the latter fixed at 5 for code
                    ' 28 and otherwise computed by retrieveParams from channel count, code and
                    ' byte 10.
                    If myView.Count > 1 Then
                        'verificare bene la 44xabtsop
                        If AveMsg.AVECode = 28 Then
                            nrp = 5 'numero parametri PANNELLO
                        Else
                            nrp = retrieveParams(AveMsg.NrChan, AveMsg.AVECode, AveMsg.dataBytes(10))
                        End If

                        nrf = AveMsg.dataBytes(9)

                        ' For code 28 with byte 9 = 3 the filter reads "CodAVEBusDec = 28 AND
                        ' NrFunzioni = 3 AND NrParametri = 5"; with exactly one row at the first
                        ' lookup no refinement is made and that row is used.
                        myView.RowFilter = "CodAVEBusDec = " & AveMsg.AVECode & " AND NrFunzioni = " & nrf & " AND NrParametri = " & nrp

                    End If


                    ' No matching row: the shared messages are cleared, an error box is shown and
                    ' the method returns, so this frame is neither decoded further nor added to
                    ' the message list or record.
                    If myView.Count = 0 Then
                        s = "" 'added 13-06-208
                        AveAnswerPrgMsg = Nothing
                        AveMsg = Nothing
                        AvePrgMsg = Nothing

                        newMsgBox(Color.Brown, getLanguageText(107, 255), getLanguageText(196, 255), My.Resources.iCancel, False, False)

                        Exit Sub
                    Else
                        Dim tmpPannID As Integer = myView(0).Item("ID")
                        AveMsg.PannID = tmpPannID
                        ' The first matching row's ID becomes PannID, and the modules binding
                        ' source is positioned on the row with that ID.
                        modules.QPannelliBindingSource.Position = modules.QPannelliBindingSource.Find("ID", tmpPannID)
                    End If
                End If

                AveMsg.NrChan = AveMsg.dataBytes(8)
                AveMsg.NrFunct = AveMsg.dataBytes(9)

                'aggiunto 23/01/09
                'corretta la lettura param per trovare i parametri del DALI
                '----------------------------------------------------------
                If AveMsg.AVECode = 32783 Or AveMsg.AVECode = 32787 Or AveMsg.AVECode = 33807 Or AveMsg.AVECode = 33811 Then 'gestione rele
                    AveMsg.NrByteParam = 4
                ElseIf AveMsg.AVECode = 33812 Or AveMsg.AVECode = 32788 Or AveMsg.AVECode = 33809 Then 'gestione dimmer monocanale
                    AveMsg.NrByteParam = 5
                ElseIf AveMsg.AVECode = 33808 Then
                    AveMsg.NrByteParam = 9
                ElseIf AveMsg.AVECode = 47 Or AveMsg.AVECode = 1041 Then
                    AveMsg.NrByteParam = 2
                ElseIf AveMsg.AVECode = 46 Then
                    AveMsg.NrByteParam = 4
                ElseIf AveMsg.AVECode = 63 Then
                    AveMsg.NrByteParam = 5
                ElseIf AveMsg.AVECode = 53 Or AveMsg.AVECode = 54 Then ' Modified for FW01.17 13/01/2017 (Code 53 missing from parameters reading)
                    AveMsg.NrByteParam = 17
                ElseIf AveMsg.AVECode = 60 Then
                    AveMsg.NrByteParam = 8
                ElseIf AveMsg.AVECode = 67 Then
                    AveMsg.NrByteParam = 4
                ElseIf AveMsg.AVECode = 66 Then
                    AveMsg.NrByteParam = 11
                ElseIf AveMsg.AVECode = 64 Then 'New ABC3S Code 05/03/2019
                    AveMsg.NrByteParam = 13
                ElseIf AveMsg.AVECode = 65 Then 'New ABC3S Trifase Code 19/07/2019
                    AveMsg.NrByteParam = 21
                ElseIf AveMsg.AVECode = 69 Then
                    AveMsg.NrByteParam = 5
                Else
                    ' Default: byte 10 divided by the channel count with integer division, e.g.
                    ' byte 10 = 12 and 3 channels give 4 and any remainder is dropped; a channel
                    ' count of 0 raises DivideByZeroException and ends in the Catch block.
                    AveMsg.NrByteParam = AveMsg.dataBytes(10) \ AveMsg.NrChan
                End If

                For i = 0 To AveMsg.NrChan - 1
                    ' Channel entries are address and function byte pairs from byte 11: channel i
                    ' uses bytes 11+2i and 12+2i, e.g. channel 2 uses bytes 15 and 16. The
                    ' parameter block follows the last pair, at byte 11 + 2*NrChan.
                    AveMsg.ChAddress(i) = AveMsg.dataBytes(i * 2 + 11)
                    AveMsg.ChFunction(i) = AveMsg.dataBytes(i * 2 + 12)

                    'modifica condizione per gestione singolo canale, no function and param 
                    '----------------------------------------------------------------------

                    If (Not AveMsg.AVECode = 69 And Not AveMsg.AVECode = 1041 And Not AveMsg.AVECode = 51) And AveMsg.AVECode And (Not AveMsg.AVECode = 48) And (Not AveMsg.AVECode = 41) And (Not AveMsg.AVECode = 32786) And (Not AveMsg.AVECode = 33810) And (Not AveMsg.AVECode = 32780) And (Not AveMsg.AVECode = 32787) And (Not AveMsg.AVECode = 32783) And (Not AveMsg.AVECode = 33811) And (Not AveMsg.AVECode = 33807) And (Not AveMsg.AVECode = 32) And (Not AveMsg.AVECode = 33) And (Not AveMsg.AVECode = 35) And (Not AveMsg.AVECode = 2083) And (Not AveMsg.AVECode = 34) And (Not AveMsg.AVECode = 28) And (Not AveMsg.AVECode = 32788) And (Not AveMsg.AVECode = 33812) And (Not AveMsg.AVECode = 43) And (Not AveMsg.AVECode = 42) And (Not AveMsg.AVECode = 44) And (Not AveMsg.AVECode = 33809) And (Not AveMsg.AVECode = 33808) And (Not AveMsg.AVECode = 47) And (Not AveMsg.AVECode = 46) And (Not AveMsg.AVECode = 63) And (Not AveMsg.AVECode = 48) And (Not AveMsg.AVECode = 49) And (Not AveMsg.AVECode = 50) And (Not AveMsg.AVECode = 53) And (Not AveMsg.AVECode = 54) And (Not AveMsg.AVECode = 1056) And (Not AveMsg.AVECode = 57) And (Not AveMsg.AVECode = 62) And (Not AveMsg.AVECode = 58) And (Not AveMsg.AVECode = 61) And (Not AveMsg.AVECode = 59) And (Not AveMsg.AVECode = 60) And (Not AveMsg.AVECode = 67) And (Not AveMsg.AVECode = 66) And (Not AveMsg.AVECode = 64) And (Not AveMsg.AVECode = 64) And (Not AveMsg.AVECode = 65) And (Not AveMsg.AVECode = 1058) Then
                        For j = 0 To AveMsg.NrByteParam - 1
                            ' Generic layout: parameters are grouped by parameter number, not by
                            ' channel, so byte 11 + 2N + N*j + i holds parameter j of channel i.
                            ' Example: N = 4, i = 1, j = 2 gives byte 11 + 8 + 8 + 1 = 28.
                            AveMsg.ChParam(i, j) = AveMsg.dataBytes(11 + AveMsg.NrChan * 2 + AveMsg.NrChan * j + i)
                        Next
                    ElseIf AveMsg.AVECode = 43 Or AveMsg.AVECode = 42 Or AveMsg.AVECode = 44 Then
                        ' modifica valore durata da 255 a 1 secondo 24/10/2014
                        '-----------------------------------------------------------------------------------------
                        If (AveMsg.dataBytes(13) And &H7) = 7 Then
                            ' Codes 42, 43 and 44 read the same fixed bytes 13, 14, 16 and 17 for
                            ' every channel. A value of 7 in the low three bits of byte 13 is
                            ' stored as 1, any other value as it is.
                            AveMsg.ChParam(i, 0) = 1
                        Else
                            AveMsg.ChParam(i, 0) = (AveMsg.dataBytes(13)) And &H7
                        End If
                        AveMsg.ChParam(i, 1) = AveMsg.dataBytes(16) 'intensity
                        AveMsg.ChParam(i, 2) = AveMsg.dataBytes(17) 'cadence 02-02-2011 0=continuous otherwise 1

                        ' Byte 13 also holds two two-bit fields, bits 5-6 for parameter 4 and bits
                        ' 3-4 for parameter 3. Example: byte 13 = 2Fh gives low bits 7, stored as
                        ' 1, parameter 4 = 1 and parameter 3 = 1.
                        AveMsg.ChParam(i, 4) = ((AveMsg.dataBytes(13) And &H60) >> 5) 'direz 0=ON 1=OFF
                        AveMsg.ChParam(i, 3) = ((AveMsg.dataBytes(13) And &H18) >> 3)

                        ' Parameter 5 is the two low bits of byte 14.
                        AveMsg.ChParam(i, 5) = (AveMsg.dataBytes(14) And &H3)

                        '14-06-2010  da qui
                        readerOldValuePar4 = AveMsg.ChParam(i, 3)
                        ' Parameters 3 to 5 are also kept in readerOldValuePar4 to
                        ' readerOldValuePar6, which the 145 and 169 handling set to 0 earlier in
                        ' this same call, so after the loop they hold this frame's values.
                        readerOldValuePar5 = AveMsg.ChParam(i, 4)
                        readerOldValuePar6 = AveMsg.ChParam(i, 5)
                        'a qui

                        '28-02-2012 intorduzione flag lettura da campo modifica indicatore UID
                        If modules.grpProgrammazione.Visible Then
                            ' readerdataFromField is only raised here, never lowered, and only
                            ' while the programming group of the modules form is visible.
                            readerdataFromField = True
                        End If

                    ElseIf AveMsg.AVECode = 60 Then

                        ' Code 60 splits byte 13 into bit 0 and its high nibble and copies bytes
                        ' 14 to 16 unchanged; the same fixed bytes are used for every channel.
                        AveMsg.ChParam(i, 0) = (AveMsg.dataBytes(13) And &H1)
                        AveMsg.ChParam(i, 1) = ((AveMsg.dataBytes(13) And &HF0) >> &H4)
                        AveMsg.ChParam(i, 2) = AveMsg.dataBytes(14)
                        AveMsg.ChParam(i, 3) = AveMsg.dataBytes(15)
                        AveMsg.ChParam(i, 4) = AveMsg.dataBytes(16)

                        '28-02-2012 intorduzione flag lettura da campo modifica indicatore UID
                        If modules.grpProgrammazione.Visible Then
                            readerdataFromField = True
                        End If

                        ' Bytes 14 and 15 also go straight to the dimmer combo boxes of the
                        ' modules form; the call repeats once per channel with the same values.
                        Call modules.setDimmerComboValuesFromField(AveMsg.dataBytes(14), AveMsg.dataBytes(15))

                    ElseIf AveMsg.AVECode = 33 Or AveMsg.AVECode = 59 Then

                        AveMsg.ChParam(i, 0) = &H0

                    ElseIf AveMsg.AVECode = 58 Or AveMsg.AVECode = 61 Then

                        AveMsg.ChParam(i, 0) = &H0
                        If AveMsg.AVECode = 61 Then
                            ' Only code 61 reads bit 2 of byte 23 into abirtAbil, e.g. 04h gives 1
                            ' and 0Bh gives 0; the value decides later in this method whether the
                            ' IR split controls are shown for code 61.
                            abirtAbil = ((AveMsg.dataBytes(23) >> 2) And &H1)
                        End If

                    ElseIf AveMsg.AVECode = 49 Or AveMsg.AVECode = 50 Then

                        AveMsg.ChParam(i, 0) = &H0

                    ElseIf AveMsg.AVECode = 32786 Or AveMsg.AVECode = 33810 Then 'tarif. no mon. aann
                        ' Codes 32786 and 33810 take parameters 0 and 1 from two runs of
                        ' per-channel bytes, 19+i and 23+i, e.g. channel 2 uses bytes 21 and 25.
                        AveMsg.ChParam(i, 0) = AveMsg.dataBytes(19 + i)
                        AveMsg.ChParam(i, 1) = AveMsg.dataBytes(23 + i)

                        If i = 0 Then
                            AveMsg.ChParam(i, 2) = AveMsg.dataBytes(27)
                        Else
                            ' Parameter 2 comes from byte 27 for channel 0 only; every other
                            ' channel gets 255.
                            AveMsg.ChParam(i, 2) = 255 'non valido
                        End If

                    ElseIf AveMsg.AVECode = 32780 Then 'tarif. no mon. aann
                        AveMsg.ChParam(i, 0) = AveMsg.dataBytes(13)
                        AveMsg.ChParam(i, 1) = 0
                        AveMsg.ChParam(i, 2) = 0
                        ' Code 32780 splits the byte at index UABC_ABAN02 into high nibble
                        ' (divided by 16) for parameter 3 and low nibble for parameter 4, e.g. A7h
                        ' gives 10 and 7.
                        AveMsg.ChParam(i, 3) = (AveMsg.dataBytes(UABC_ABAN02) And &HF0) \ 16
                        AveMsg.ChParam(i, 4) = (AveMsg.dataBytes(UABC_ABAN02) And &HF)
                        AveMsg.ChParam(i, 5) = AveMsg.dataBytes(29)

                    ElseIf AveMsg.AVECode = 32783 Or AveMsg.AVECode = 32787 Or AveMsg.AVECode = 33807 Or AveMsg.AVECode = 33811 Then 'tarif. no mon. aann
                        ' Relay codes pack one bit per channel into byte 11 + 2N, parameter 0 of
                        ' channel i being bit i. Example: N = 6 and byte 23 = 05h give 1 for
                        ' channels 0 and 2 and 0 for the others.
                        AveMsg.ChParam(i, 0) = (AveMsg.dataBytes(11 + AveMsg.NrChan * 2) And (1 << i)) >> i
                        AveMsg.ChParam(i, 1) = 0
                        If i < 4 Then
                            ' Parameter 2 is a two-bit field per channel: channels 0-3 read byte
                            ' 13 + 2N at bits 2i and 2i+1, channels 4-7 the next byte with
                            ' positions counted from channel 4. Example: N = 6, channel 5 reads
                            ' byte 26 with mask 0Ch and shift 2.
                            AveMsg.ChParam(i, 2) = (AveMsg.dataBytes(13 + AveMsg.NrChan * 2) And (3 << i * 2)) >> i * 2
                        Else
                            AveMsg.ChParam(i, 2) = (AveMsg.dataBytes(14 + AveMsg.NrChan * 2) And (3 << (i - 4) * 2)) >> (i - 4) * 2
                        End If
                        AveMsg.ChParam(i, 3) = 0
                    ElseIf AveMsg.AVECode = 35 Or AveMsg.AVECode = 1058 Or AveMsg.AVECode = 34 Or AveMsg.AVECode = 2083 Then 'temperatura p. 13-11-2012
                        ' Codes 34, 35, 1058 and 2083 read fixed bytes 13 to 16: bytes 13 and 14
                        ' whole, bit 0 and the other seven bits of byte 15, and bit 0 of byte 16.
                        ' Example: byte 15 = 0Bh gives parameter 2 = 1 and parameter 3 = 5.
                        AveMsg.ChParam(i, 0) = AveMsg.dataBytes(13)
                        AveMsg.ChParam(i, 1) = AveMsg.dataBytes(14)
                        AveMsg.ChParam(i, 2) = (AveMsg.dataBytes(15) And &H1)
                        AveMsg.ChParam(i, 3) = ((AveMsg.dataBytes(15) >> 1))
                        AveMsg.ChParam(i, 4) = (AveMsg.dataBytes(16) And &H1)
                        ' Codes 1058 and 2083 also take bits 1-2 of byte 16 as parameter 5, e.g.
                        ' byte 16 = 05h gives parameter 4 = 1 and parameter 5 = 2.
                        If AveMsg.AVECode = 1058 Then
                            AveMsg.ChParam(i, 5) = (AveMsg.dataBytes(16) And &H6) >> 1
                        End If
                        If AveMsg.AVECode = 2083 Then 'ADDED COUPLE DRIED 31/07/2020 Timer Offset , same param number, difference on 16bit next byte
                            AveMsg.ChParam(i, 5) = (AveMsg.dataBytes(16) And &H6) >> 1
                        End If
                    ElseIf AveMsg.AVECode = 32 Or AveMsg.AVECode = 1056 Then 'tarif. monocan

                        AveMsg.ChParam(i, 0) = AveMsg.dataBytes(19 + i)
                        AveMsg.ChParam(i, 1) = AveMsg.dataBytes(23 + i)
                        ' Codes 32 and 1056 pack a four-bit field per channel, two channels per
                        ' byte from byte 27: h is byte 27 + i\2, and l is 0 for even and 4 for odd
                        ' channels, so m is the low or high nibble. Bit 0 of m is parameter 2 and
                        ' the upper three bits parameter 3. Example: channel 3 reads byte 28; A5h
                        ' gives m = 0Ah, parameter 2 = 0 and parameter 3 = 5.
                        h = AveMsg.dataBytes(27 + (i >> 1))
                        l = (i And &H1) << 2
                        m = (h And (&HF << l)) >> l
                        AveMsg.ChParam(i, 2) = (m And &H1)
                        AveMsg.ChParam(i, 3) = (m >> 1)

                        ' For code 1056 byte 29 holds a two-bit field per channel, with mask
                        ' reusing the variable first set from tmpVar, e.g. channel 3 uses mask C0h
                        ' and shift 6. Code 32 takes only bit 0 of byte 29 for every channel.
                        If AveMsg.AVECode = 1056 Then
                            mask = &H3 << (i * 2)
                            AveMsg.ChParam(i, 4) = (AveMsg.dataBytes(29) And mask) >> (i * 2)
                        Else
                            AveMsg.ChParam(i, 4) = (AveMsg.dataBytes(29) And &H1)
                        End If

                    ElseIf AveMsg.AVECode = 28 Then 'modulo pannello: 44xAB.....
                        ' Codes 28, 41 and 48 store zeros for parameters 0 to 4, and 41 and 48
                        ' also for parameter 5; nothing is read from the frame for them here.
                        AveMsg.ChParam(i, 0) = 0
                        AveMsg.ChParam(i, 1) = 0
                        AveMsg.ChParam(i, 2) = 0
                        AveMsg.ChParam(i, 3) = 0
                        AveMsg.ChParam(i, 4) = 0

                    ElseIf AveMsg.AVECode = 41 Then  ''tiro random
                        AveMsg.ChParam(i, 0) = 0 'direzione
                        AveMsg.ChParam(i, 1) = 0 'velocita                     
                        AveMsg.ChParam(i, 2) = 0 'delay
                        AveMsg.ChParam(i, 3) = 0 'minimo
                        AveMsg.ChParam(i, 4) = 0 'massimo
                        AveMsg.ChParam(i, 5) = 0 'sole

                    ElseIf AveMsg.AVECode = 48 Then  'tiro Random
                        AveMsg.ChParam(i, 0) = 0 'direzione
                        AveMsg.ChParam(i, 1) = 0 'velocita                     
                        AveMsg.ChParam(i, 2) = 0 'delay
                        AveMsg.ChParam(i, 3) = 0 'minimo
                        AveMsg.ChParam(i, 4) = 0 'massimo
                        AveMsg.ChParam(i, 5) = 0 'sole

                    ElseIf AveMsg.AVECode = 33812 Or AveMsg.AVECode = 32788 Then
                        ' Codes 33812 and 32788 take bytes 15+i and 17+i and split byte 19 into
                        ' its low nibble and its high nibble left in place, so parameter 3 holds a
                        ' multiple of 16; e.g. 35h gives 5 and 48.
                        AveMsg.ChParam(i, 0) = (AveMsg.dataBytes(15 + i))
                        AveMsg.ChParam(i, 1) = (AveMsg.dataBytes(17 + i))
                        AveMsg.ChParam(i, 2) = (AveMsg.dataBytes(19) And &HF)
                        AveMsg.ChParam(i, 3) = (AveMsg.dataBytes(19) And &HF0)
                    ElseIf AveMsg.AVECode = 33809 Then
                        ' Code 33809 keeps bits 0-1 of byte 19 as parameter 2 and bit 2 as
                        ' parameter 3; code 33808 does the same with byte 27 and takes parameters
                        ' 0 and 1 from bytes 19+i and 23+i.
                        AveMsg.ChParam(i, 0) = (AveMsg.dataBytes(15 + i))
                        AveMsg.ChParam(i, 1) = (AveMsg.dataBytes(17 + i))
                        AveMsg.ChParam(i, 2) = (AveMsg.dataBytes(19) And &H3)
                        AveMsg.ChParam(i, 3) = (AveMsg.dataBytes(19) And &H4) >> 2
                    ElseIf AveMsg.AVECode = 33808 Then
                        AveMsg.ChParam(i, 0) = AveMsg.dataBytes(19 + i)
                        AveMsg.ChParam(i, 1) = AveMsg.dataBytes(23 + i)
                        AveMsg.ChParam(i, 2) = (AveMsg.dataBytes(27) And &H3)
                        AveMsg.ChParam(i, 3) = (AveMsg.dataBytes(27) And &H4) >> 2
                    ElseIf AveMsg.AVECode = 47 Then ' enabled for corresponding 73sfw03d command
                        ' Code 47 takes parameter 0 from byte 13+i and, for every channel, bits
                        ' 0-1 and bit 2 of byte 14.
                        AveMsg.ChParam(i, 0) = AveMsg.dataBytes(13 + i)
                        AveMsg.ChParam(i, 1) = (AveMsg.dataBytes(14) And &H3)
                        AveMsg.ChParam(i, 2) = ((AveMsg.dataBytes(14) And &H4) >> 2)
                    ElseIf AveMsg.AVECode = 46 Then
                        ' Code 46 reads three bytes from 13+i and splits byte 16 into bits 0-1 and
                        ' bit 2; code 63 below reads five bytes starting at 13+i.
                        AveMsg.ChParam(i, 0) = AveMsg.dataBytes(13 + i)
                        AveMsg.ChParam(i, 1) = AveMsg.dataBytes(14 + i)
                        AveMsg.ChParam(i, 2) = AveMsg.dataBytes(15 + i)
                        AveMsg.ChParam(i, 3) = (AveMsg.dataBytes(16) And &H3)
                        AveMsg.ChParam(i, 4) = (AveMsg.dataBytes(16) And &H4) >> 2
                    ElseIf AveMsg.AVECode = 63 Then
                        AveMsg.ChParam(i, 0) = AveMsg.dataBytes(13 + i)
                        AveMsg.ChParam(i, 1) = AveMsg.dataBytes(14 + i)
                        AveMsg.ChParam(i, 2) = AveMsg.dataBytes(15 + i)
                        AveMsg.ChParam(i, 3) = AveMsg.dataBytes(16 + i)
                        AveMsg.ChParam(i, 4) = AveMsg.dataBytes(17 + i)
                    ElseIf AveMsg.AVECode = 66 Then ' ECO-R16 3-Phases
                        ' Code 66 fills only column 0 of rows 0 to 2 and columns 1-2 of row 0,
                        ' whatever i is: byte 17 gives the field masked by UABC_53ABRTM_PV shifted
                        ' 5, bit 4 and the low nibble, and the byte at index UABC_44_ABDI gives
                        ' its high and low nibbles to rows 1 and 2.
                        AveMsg.ChParam(0, 0) = (AveMsg.dataBytes(17) And UABC_53ABRTM_PV) >> 5
                        AveMsg.ChParam(0, 1) = (AveMsg.dataBytes(17) And &H10) >> 4
                        AveMsg.ChParam(0, 2) = (AveMsg.dataBytes(17) And &HF)
                        AveMsg.ChParam(1, 0) = (AveMsg.dataBytes(UABC_44_ABDI) And &HF0) >> 4
                        AveMsg.ChParam(2, 0) = (AveMsg.dataBytes(UABC_44_ABDI) And &HF)

                        'Added 18/07/2018 added st. back off power on eco-r16 data view
                        details._53ECOR16AWSwitchOffPowerAppoValueCh1 = AveMsg.dataBytes(19)
                        ' Bytes 19-21 are the switch-off power, 22-24 the tolerance time and 25-27
                        ' the reload time for channels 1 to 3; only the channel 1 power also moves
                        ' the track bar, and a value outside its range raises
                        ' ArgumentOutOfRangeException that ends in the Catch block.
                        details.tb53ECOR16AWSwitchOffPower.Value = details._53ECOR16AWSwitchOffPowerAppoValueCh1
                        details._53ECOR16AWSwitchOffPowerAppoValueCh2 = AveMsg.dataBytes(20)
                        details._53ECOR16AWSwitchOffPowerAppoValueCh3 = AveMsg.dataBytes(21)
                        details._53ECOR16AWTolleranceTimeAppoValueCh1 = AveMsg.dataBytes(22)
                        details._53ECOR16AWTolleranceTimeAppoValueCh2 = AveMsg.dataBytes(23)
                        details._53ECOR16AWTolleranceTimeAppoValueCh3 = AveMsg.dataBytes(24)
                        details._53ECOR16AWReloadTimeAppoValueCh1 = AveMsg.dataBytes(25)
                        details._53ECOR16AWReloadTimeAppoValueCh2 = AveMsg.dataBytes(26)
                        details._53ECOR16AWReloadTimeAppoValueCh3 = AveMsg.dataBytes(27)
                    ElseIf AveMsg.AVECode = 67 Then 'DALI 4 Channels 22/01/2015
                        ' Code 67 copies bytes 13 to 16 into row 0 only.
                        AveMsg.ChParam(0, 0) = AveMsg.dataBytes(13)
                        AveMsg.ChParam(0, 1) = AveMsg.dataBytes(14)
                        AveMsg.ChParam(0, 2) = AveMsg.dataBytes(15)
                        AveMsg.ChParam(0, 3) = AveMsg.dataBytes(16)
                    ElseIf AveMsg.AVECode = 64 Then 'New ABC3S Code 05/03/2019
                        'Updated 23/01/2019 added tab1 values to datadrid (already present into NrBytes previous byte acquired)
                        modules.ABC3Ch2AppoVal = AveMsg.dataBytes(14)
                        ' Code 64 writes most fields straight to the details controls: byte 17 the
                        ' net power track bar, the byte at UABC_44_ABDI its low nibble as
                        ' immediate-open value and high nibble as overload index, byte 21 three
                        ' combo indexes by the masks shown, and byte 22 the auto-lock value.
                        details.tbEcoAvebusNetPower.Value = AveMsg.dataBytes(17)
                        details.tbEcoAvebusImmediateOpen.Value = AveMsg.dataBytes(UABC_44_ABDI) And &HF
                        details.cmbEcoOverload.SelectedIndex = (AveMsg.dataBytes(UABC_44_ABDI) And &HF0) >> 4
                        details.TrackBar3.Value = AveMsg.dataBytes(19) 'Tolleranza Overload
                        ' The remote meter address is stored one-based, so byte 20 = 1 selects the
                        ' first entry; 0 gives index -1, which clears the ComboBox selection, and
                        ' a value past the item count raises ArgumentOutOfRangeException.
                        details.cmbAddressRemoteMisurator.SelectedIndex = AveMsg.dataBytes(20) - 1 'Address Remote
                        details.cmbEcoVoltage.SelectedIndex = (AveMsg.dataBytes(21) And UABC_53ABRTM_PV) >> 5
                        details.cmbEcoFreq.SelectedIndex = (AveMsg.dataBytes(21) And &H10) >> 4
                        details.cmbEcoTaPosition.SelectedIndex = (AveMsg.dataBytes(21) And UABC_53ABC3S_MONO) >> 6
                        details.tbEcoAvebusautoLock.Value = AveMsg.dataBytes(22)
                        ' Rows 0 to 2 of column 0 take the low nibble of byte 21 and the low and
                        ' high nibbles of byte 23.
                        AveMsg.ChParam(0, 0) = (AveMsg.dataBytes(21) And &HF)
                        AveMsg.ChParam(1, 0) = (AveMsg.dataBytes(23) And &HF)
                        AveMsg.ChParam(2, 0) = (AveMsg.dataBytes(23) And &HF0) >> 4
                        'added 24/08/2020
                        'Outputs off threshold added to dataview
                        details._53ABC3SSwitchOffPowerAppoValueCh2 = AveMsg.dataBytes(24)
                        ' Bytes 24-25 are the switch-off power, 26-27 the tolerance time and the
                        ' UABC_ABAN02 byte and 29 the reload time for channels 2 and 3; only the
                        ' channel 2 power moves the track bar.
                        details.tbEcoSwitchOffPower.Value = details._53ABC3SSwitchOffPowerAppoValueCh2
                        details._53ABC3SSwitchOffPowerAppoValueCh3 = AveMsg.dataBytes(25)
                        details._53ABC3STolleranceTimeAppoValueCh2 = AveMsg.dataBytes(26)
                        details._53ABC3STolleranceTimeAppoValueCh3 = AveMsg.dataBytes(27)
                        details._53ABC3SReloadTimeAppoValueCh2 = AveMsg.dataBytes(UABC_ABAN02)
                        details._53ABC3SReloadTimeAppoValueCh3 = AveMsg.dataBytes(29)
                        ' Label texts scale the raw values: net power *250 divided by the string
                        ' "1000", which is converted back to a number, immediate open *2 and
                        ' auto-lock *10. Example: net power 8 shows "2" and auto-lock 6 shows
                        ' "60".
                        details.lblEcoAvebusNetPowerVal.Text = details.tbEcoAvebusNetPower.Value * 250 / CInt(1000).ToString()
                        details.lblEcoAvebusImmediateOpenVal.Text = details.tbEcoAvebusImmediateOpen.Value * 2
                        details.Label17.Text = details.TrackBar3.Value 'Tolleranza Overload
                        details.lblEcoAvebusautoLockVal.Text = details.tbEcoAvebusautoLock.Value * 10
                    ElseIf AveMsg.AVECode = 65 Then 'New ABC3S TRIFASE Code 19/07/2019 (29-30-31 delta fw structure)
                        ' Code 65 fills row 0 from byte 23 with the masks shown, then from the
                        ' high nibbles of bytes 19 and 14; the low nibbles of those two bytes go
                        ' to the immediate switch-off track bars below.
                        AveMsg.ChParam(0, 0) = (AveMsg.dataBytes(23) And UABC_44xABTMSO_V2) >> 5  'adv2 value 4 position adv1 type 2 position ta type 1 position chParam0Par0
                        AveMsg.ChParam(0, 1) = (AveMsg.dataBytes(23) And &H16) >> 4  'adv2 value 4 position adv1 type 2 position ta type 1 position chParam0Par1
                        AveMsg.ChParam(0, 2) = (AveMsg.dataBytes(23) And &H64) >> 6  'adv2 value 4 position adv1 type 2 position ta type 1 position chParam0Par2
                        AveMsg.ChParam(0, 3) = (AveMsg.dataBytes(23) And &HF)        'adv2 value 4 position adv1 type 2 position ta type 1 position chParam0Par3
                        AveMsg.ChParam(0, 4) = (AveMsg.dataBytes(19) And &HF0) >> 4  'first autolock value byte
                        AveMsg.ChParam(0, 5) = (AveMsg.dataBytes(14) And &HF0) >> 4  'second autolock value byte

                        'connette direttamente ai componenti del data view del dispositivo nel caso della stringa compatta
                        details.tbTriPlantPower.Value = AveMsg.dataBytes(13)
                        ' The other bytes go straight to the details controls: 13 plant power, the
                        ' low nibbles of 14 and 19 the two immediate switch-off values, 15 and 20
                        ' the hysteresis values, 16, 17 and the UABC_44_ABDI byte the per-line
                        ' protections, 21 and 22 the auto-lock values.
                        details.tbTriImmediateSwitchOffTri.Value = AveMsg.dataBytes(14) And &HF
                        details.tbTriIsteresisTri.Value = AveMsg.dataBytes(15)
                        details.tbTriPlantPowerProtL1.Value = AveMsg.dataBytes(16)
                        details.tbTriPlantPowerProtL2.Value = AveMsg.dataBytes(17)
                        details.tbTriPlantPowerProtL3.Value = AveMsg.dataBytes(UABC_44_ABDI)
                        details.tbTriImmediateSwitchOffMono.Value = AveMsg.dataBytes(19) And &HF
                        details.tbTriIsteresisMono.Value = AveMsg.dataBytes(20)
                        details.tbTriAutoLockTri.Value = AveMsg.dataBytes(21)
                        details.tbTriAutoLockMono.Value = AveMsg.dataBytes(22)
                        ' Bytes 25 to 27 and 24 are used directly as zero-based combo indexes,
                        ' unlike the one-based address of code 64.
                        details.cmbTriAddrL1.SelectedIndex = AveMsg.dataBytes(25)
                        details.cmbTriAddrL2.SelectedIndex = AveMsg.dataBytes(26)
                        details.cmbTriAddrL3.SelectedIndex = AveMsg.dataBytes(27)
                        details.cmbTriAddTrifase.SelectedIndex = AveMsg.dataBytes(24)
                        ' Label texts scale the track bar values: switch-off *2, auto-lock *10 and
                        ' per-line protection divided by 4, so a protection value of 10 shows 2.5
                        ' in the current culture's format.
                        details.tbTriImmediateSwitchOffTriVal.Text = details.tbTriImmediateSwitchOffTri.Value * 2
                        details.tbTriIsteresisTriVal.Text = details.tbTriIsteresisTri.Value
                        details.tbTriAutoLockTriVal.Text = details.tbTriAutoLockTri.Value * 10
                        details.tbTriImmediateSwitchOffMonoVal.Text = details.tbTriImmediateSwitchOffMono.Value * 2
                        details.tbTriIsteresisMonoVal.Text = details.tbTriIsteresisMono.Value
                        details.tbTriAutoLockMonoVal.Text = details.tbTriAutoLockMono.Value * 10
                        details.tbTriPlantPowerProtL1Val.Text = details.tbTriPlantPowerProtL1.Value / CInt(4).ToString()
                        details.tbTriPlantPowerProtL2Val.Text = details.tbTriPlantPowerProtL2.Value / CInt(4).ToString()
                        details.tbTriPlantPowerProtL3Val.Text = details.tbTriPlantPowerProtL3.Value / CInt(4).ToString()

                    ElseIf AveMsg.AVECode = 69 Then 'DALI-Shutters "FLORA"
                        ' Code 69 fills row 0 from both nibbles of byte 13, bits 0-2 of byte 14
                        ' and the field masked by UABC_53ABC3S_MONO shifted 6; bits 3-5 of byte 14
                        ' and bytes 15 to 17 go straight to the speed combo boxes as indexes.
                        AveMsg.ChParam(0, 0) = (AveMsg.dataBytes(13) And &HF)
                        AveMsg.ChParam(0, 1) = ((AveMsg.dataBytes(13) And &HF0) >> 4)
                        AveMsg.ChParam(0, 2) = (AveMsg.dataBytes(14) And &H7)
                        AveMsg.ChParam(0, 3) = (AveMsg.dataBytes(14) And UABC_53ABC3S_MONO) >> 6
                        details.cmbSpeed.SelectedIndex = (AveMsg.dataBytes(14) And &H38) >> 3
                        details.cmbSpeed1.SelectedIndex = AveMsg.dataBytes(15)
                        details.cmbSpeed2.SelectedIndex = AveMsg.dataBytes(16)
                        details.cmbSpeed3.SelectedIndex = AveMsg.dataBytes(17)
                    ElseIf AveMsg.AVECode = 51 Then 'ECO-11 W
                        ' Code 51 reads five consecutive bytes starting at 13+i and parameter 5
                        ' from byte 20+i.
                        AveMsg.ChParam(i, 0) = AveMsg.dataBytes(13 + i)
                        AveMsg.ChParam(i, 1) = AveMsg.dataBytes(14 + i)
                        AveMsg.ChParam(i, 2) = AveMsg.dataBytes(15 + i)
                        AveMsg.ChParam(i, 3) = AveMsg.dataBytes(16 + i)
                        AveMsg.ChParam(i, 4) = AveMsg.dataBytes(17 + i)
                        AveMsg.ChParam(i, 5) = AveMsg.dataBytes(20 + i)
                    ElseIf AveMsg.AVECode = 53 Or AveMsg.AVECode = 54 Then
                        ' Codes 53 and 54 split byte 13+i into three fields, the UABC_442053STW
                        ' mask shifted 4, the top two bits and the low nibble, and byte 21+i into
                        ' two fields by the masks shown.
                        AveMsg.ChParam(i, 0) = ((AveMsg.dataBytes(13 + i)) And UABC_442053STW) >> 4
                        AveMsg.ChParam(i, 1) = ((AveMsg.dataBytes(13 + i)) And &HC0) >> 6
                        AveMsg.ChParam(i, 2) = ((AveMsg.dataBytes(21 + i)) And UABC_53ABRTM_PV) >> 5
                        AveMsg.ChParam(i, 3) = ((AveMsg.dataBytes(21 + i)) And UABC_53ABC3S_MONO) >> 6
                        AveMsg.ChParam(i, 4) = ((AveMsg.dataBytes(13 + i)) And &HF)
                    ElseIf AveMsg.AVECode = 57 Or AveMsg.AVECode = 62 Then
                        AveMsg.ChParam(i, 0) = AveMsg.dataBytes(13 + i)
                        AveMsg.ChParam(i, 1) = AveMsg.dataBytes(14 + i)
                        AveMsg.ChParam(i, 2) = AveMsg.dataBytes(15 + i)
                        AveMsg.ChParam(i, 3) = AveMsg.dataBytes(16 + i)
                        AveMsg.ChParam(i, 4) = AveMsg.dataBytes(17 + i)
                    ElseIf AveMsg.AVECode = 1041 Then  'tiro random Elero
                        ' Code 1041 copies bytes 13 and 14 into row 0 only.
                        AveMsg.ChParam(0, 0) = AveMsg.dataBytes(13) ' mod id
                        AveMsg.ChParam(0, 1) = AveMsg.dataBytes(14) ' timer id
                    End If
                Next

                modules.Refresh()
                ' After decoding, for both 145 and 169 answers, the modules form is refreshed and
                ' its program button enabled, coloured and given its image.
                modules.btnProgram.Enabled = True
                modules.lblBtnProgram.Visible = False

                '23/03/2015
                '----------------------------------------------------------------------
                If AveMsg.dataBytes(5) = 145 Then
                    ' caricaValori runs only for 145, the answer that also positioned the panel
                    ' binding source above.
                    caricaValori(1, -1)
                End If

                modules.btnProgram.ForeColor = Color.LimeGreen
                ' The UID label gets language text 542, replacing the plain "UID" text that the
                ' branches above may have set.
                details.lblUid.Text = sLingua(iLanguage - 1, 542)

                modules.btnProgram.Image = My.Resources.Program
                modules.loadMode = 1
                ' programmingOpenFromField is set True here, right before the image checks that
                ' test it, so in those checks the choice depends only on the device code.
                programmingOpenFromField = True

                Try
                    ' The picture file name is taken from the "Immagine" cell of the current
                    ' panels grid row, under the resources folder of the application directory;
                    ' any failure, such as no current row or a missing file, shows NoPhotoAvail
                    ' without reaching the outer Catch.
                    details.pboxImage.Load(My.Application.Info.DirectoryPath + "\resources\" + modules.dgwPanels.CurrentRow.Cells("Immagine").FormattedValue.ToString)
                Catch ex As Exception
                    details.pboxImage.Image = My.Resources.NoPhotoAvail
                End Try
                Try
                    ' The extra image window is handled only when neither wizard form exists.
                    ' Codes "0424" and "0425" load their own picture and swap language texts 556
                    ' and 557 between the two labels, "0042" and "0043" leave the window as it is,
                    ' and every other code hides it; a load failure only replaces that picture.
                    If MyGlobalVariables.globalForm.progGuidata Is Nothing And MyGlobalVariables.globalForm.progSemplificata Is Nothing Then
                        If PrgCodeAVEBusHEX = "0424" And programmingOpenFromField = True Then
                            DeviceImageTable.pboxImageABT4R2.Load(My.Application.Info.DirectoryPath & "\resources\ABT4R2_PressShutter.png")
                            DeviceImageTable.pnlImageABT4R2.Visible = True
                            DeviceImageTable.lblABT4R2ActualConfig.Text = getLanguageText(557, 255)
                            DeviceImageTable.lblABT4R2InfoLine3.Text = getLanguageText(556, 255)
                            DeviceImageTable.Show()
                        ElseIf PrgCodeAVEBusHEX = "0425" And programmingOpenFromField = True Then
                            DeviceImageTable.pboxImageABT4R2.Load(My.Application.Info.DirectoryPath & "\resources\ABT4R2_PressLight.png")
                            DeviceImageTable.pnlImageABT4R2.Visible = True
                            DeviceImageTable.lblABT4R2ActualConfig.Text = getLanguageText(556, 255)
                            DeviceImageTable.lblABT4R2InfoLine3.Text = getLanguageText(557, 255)
                            DeviceImageTable.Show()
                        ElseIf PrgCodeAVEBusHEX = "0042" And programmingOpenFromField = True Then
                        ElseIf PrgCodeAVEBusHEX = "0043" And programmingOpenFromField = True Then
                        Else
                            DeviceImageTable.pnlImageABT4R2.Visible = False
                            DeviceImageTable.Hide()
                        End If
                    End If
                Catch ex As Exception
                    DeviceImageTable.pboxImageABT4R2.Image = My.Resources.NoPhotoAvail
                End Try

                If AveMsg.dataBytes(5) = 145 Then
                    ' Only 145 answers are kept in AvePrgMsg, so a later 169 answer leaves the
                    ' last read parameters there.
                    AvePrgMsg = AveMsg
                End If

            Else
                If tmpVar = 104 And AveMsg.dataBytes(5) = 153 Then   'preparo risposta per aon program error (programmatore in uso)
                    ' Class 104 with byte 5 = 153 only raises modules.bProgRequested, which the
                    ' later check on 169 answers for code 32782 reads.
                    modules.bProgRequested = True
                Else
                    If tmpVar = 104 And AveMsg.dataBytes(5) = 169 Then
                        AveMsg.AVECode = (AveMsg.dataBytes(6) * 256&) + AveMsg.dataBytes(7)
                    Else
                        ' Frames that are not programming answers get AVECode -1, so no device
                        ' code from an earlier frame is left in AveMsg.
                        AveMsg.AVECode = -1
                    End If
                End If
            End If

            '-----------------------------------------------------------------------------------------------------
            ' Creazione valori che verranno visualizzati nella grid
            '-----------------------------------------------------------------------------------------------------
            NewMsgStr = sLingua(iLanguage - 1, UABC_53ABDIM) & " "

            ' The grid text starts with language text UABC_53ABDIM, then the sender description
            ' from TipoDispositivi in the column for the current language, e.g. iLanguage 2 reads
            ' DescrizioneL2; an unknown code gives language text 38.
            myViewS = New DataView(modules.AveBus.TipoDispositivi)
            myViewS.RowFilter = "Codice = " & AveMsg.emet
            If myViewS.Count < 1 Then
                NewMsgStr = NewMsgStr & sLingua(iLanguage - 1, 38)
            Else
                NewMsgStr = NewMsgStr + myViewS(0).Item("DescrizioneL" & iLanguage)
            End If
            '-----------------------------------------------------------------------------------------------------
            NewMsgStr = NewMsgStr & " " & sLingua(iLanguage - 1, UABC_ABR8_LUCI) & " "
            ' The receiver nibble is looked up the same way but in mydbTipo, after language text
            ' UABC_ABR8_LUCI.
            myViewD = New DataView(mydbTipo)
            myViewD.RowFilter = "Codice = " & AveMsg.dest
            If myViewD.Count < 1 Then
                NewMsgStr = NewMsgStr & sLingua(iLanguage - 1, 38)
            Else
                NewMsgStr = NewMsgStr + myViewD(0).Item("DescrizioneL" & iLanguage)
            End If
            '-----------------------------------------------------------------------------------------------------

            Dim NewMsgDecoded As String = NewMsgStr
            ' Timestamp with milliseconds in the current UI culture, stripped of the trailing
            ' space of the format and put in parentheses; NewMsgStr is the decoded text, a space,
            ' this time and the type description from getMessageTypeDescription.
            Dim NewMsgTime As String = "(" + Trim(System.DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff ",
                                  CultureInfo.CurrentUICulture).ToString) + ")"
            Dim NewMsgType As String
            NewMsgType = getMessageTypeDescription(AveMsg)

            NewMsgStr = NewMsgDecoded & " " & NewMsgTime & NewMsgType
            ' In this spaced hex text byte k starts at character 3k+1, so Mid(newmsgstring, 13, 3)
            ' is byte 4 and Mid(newmsgstring, 13, 6) bytes 4 and 5; character 7 starts byte 2 and
            ' character 19 byte 6.
            newmsgstring = Trim(AveMsg.msgText)

            ' intestazione0 rebuilds bytes 0 and 1 as "XX YY ": byte 0 without its routing bits
            ' and byte 1 as msgLen - 1, its low five bits only. Example: byte 0 = 7Bh and byte 1 =
            ' 9Eh give "78 1E ", so the patterns below ignore routing, level and ext.
            intestazione0 = Microsoft.VisualBasic.Right("00" & Hex(AveMsg.msg * 8), 2) & " " & Microsoft.VisualBasic.Right("00" & Hex(AveMsg.msgLen - 1), 2) & " "


            If checkFiltriAttivi() Then
                ' The list line is added only when checkFiltriAttivi returns True, whereas the
                ' messages list and the record near the end are updated for every frame that gets
                ' there.
                addMessageToList(NewMsgStr, newmsgstring, False)
            End If

            'MOD/ABDIM
            'gestione aggiornamento dati MOD/ABDIM
            '-------------------------------------
            If intestazione0 = "78 1E " And Mid(newmsgstring, 13, 3) = "06 " Then
                ' Each of the following checks pairs a rebuilt header with bytes from byte 4 on;
                ' they are independent, and most handlers run only while their window is visible.
                If analog.Visible Then analog.parseMessage(newmsgstring)
            End If

            If intestazione0 = "98 0F " And Mid(newmsgstring, 13, 6) = "03 D1 " Then
                If lights.Visible Then Call DALIdimmerRGBW.DALIdimmerBufferReceivedCheckAndParse(AveMsg)
            End If

            If intestazione0 = "98 12 " And Mid(newmsgstring, 13, 6) = "03 D7 " Then
                ' The two DALIDimmerConf checks, header "98 12 " with 03 D7 and "98 0A " with 03
                ' D9, call the handler without any visibility test.
                Call DALIDimmerConf.DALIdimmerDataBufferReceivedCheckAndParse(AveMsg)
            End If

            If intestazione0 = "98 0A " And Mid(newmsgstring, 13, 6) = "03 D9 " Then
                Call DALIDimmerConf.DALIdimmerDataBufferReceivedCheckAndParse(AveMsg)
            End If

            If intestazione0 = "98 17 " And Mid(newmsgstring, 13, 6) = "03 D4 " Then
                If lights.Visible Then Call DALIfadeRate.DALIfadeRateBufferReceivedCheckAndParse(AveMsg)
            End If


            If intestazione0 = "68 14 " And Mid(newmsgstring, 13, 6) = "03 F9 " Then
                If lights.Visible Then lights.receiveABLIGHTprogData(newmsgstring)
            End If


            If intestazione0 = "68 13 " And Mid(newmsgstring, 13, 6) = "03 F9 " Then
                If lights.Visible Then lights.receiveNewABLIGHTprogData(newmsgstring)
            End If

            ' Byte 6 selects between the two lights handlers: 00, 02, 04, 06 and FE go to the
            ' operations start handler, 01, 03, 05, 07 and FF to the status handler with the whole
            ' text.
            If intestazione0 = "98 08 " And (Mid(newmsgstring, 13, 9) = "03 DB 00 " Or
                                 Mid(newmsgstring, 13, 9) = "03 DB 02 " Or
                                 Mid(newmsgstring, 13, 9) = "03 DB 04 " Or
                                 Mid(newmsgstring, 13, 9) = "03 DB 06 " Or
                                 Mid(newmsgstring, 13, 9) = "03 DB FE ") Then
                If lights.Visible Then lights.receiveNewABLIGHTDaliOperationsStart()
            End If

            If intestazione0 = "98 08 " And (Mid(newmsgstring, 13, 9) = "03 DB 01 " Or
                                 Mid(newmsgstring, 13, 9) = "03 DB 03 " Or
                                 Mid(newmsgstring, 13, 9) = "03 DB 05 " Or
                                 Mid(newmsgstring, 13, 9) = "03 DB 07 " Or
                                 Mid(newmsgstring, 13, 9) = "03 DB FF ") Then
                If lights.Visible Then lights.receiveNewABLIGHTDaliOperationsStatus(newmsgstring)
            End If

            If intestazione0 = "98 0A " And Mid(newmsgstring, 13, 6) = "03 C1 " Then
                If lights.Visible Then lights.receiveABLIGHTaddChangeAnswer(newmsgstring)
            End If

            '12-03-2014
            If intestazione0 = "50 0A " And Mid(newmsgstring, 13, 6) = "07 0A " Then
                ' Header "50 0A " needs bytes 4 and 5 to be 07 and 0A, while the "B8 09 " check
                ' below looks only at byte 4 = 07.
                If ABDIMgroups.Visible Then ABDIMgroups.receiveABDIMgroupDataF38(newmsgstring)
            End If

            If intestazione0 = "B8 09 " And Mid(newmsgstring, 13, 3) = "07 " Then '20/03/2015 B8 09 per gestire anche schedario AMiniConf
                If ABDIMgroups.Visible Then ABDIMgroups.receiveABDIMgroupData(newmsgstring)
            End If

            'gestione lucialba
            If intestazione0 = "98 19 " And Mid(newmsgstring, 13, 6) = "03 11 " Then
                If lights.Visible Then lights.receiveABLIGHTgroupData(newmsgstring)
            End If

            If intestazione0 = "98 18 " And Mid(newmsgstring, 13, 6) = "03 41 " Then
                If lights.Visible Then
                    ' Scenes data goes to scenesDALI, but only while the lights window is visible.
                    scenesDALI.receiveABLIGHTscenesData(newmsgstring)
                End If
            End If

            If intestazione0 = "F0 17 " And Mid(newmsgstring, 13, 6) = "03 11 " Then
                If lights.Visible Then lights.receiveABLIGHTconfData(newmsgstring)
            End If

            ' Eco table 1: each of the five values is a high byte times 256 plus a low byte, read
            ' from two-digit hex fields of newmsgstring; p1 uses bytes 6 and 7 (characters 19 and
            ' 22), so 01h, F4h gives 500. The result is "[P]|v1|v2|v3|v4|v5|" with a trailing
            ' separator.
            If intestazione0 = "88 11 " And Mid(newmsgstring, 13, 6) = "08 A2 " Then
                'gestione dati tabella 1 eco
                ecoMsg = "[P]|"
                'p1
                ecoerr = Integer.Parse(Mid(newmsgstring, 19, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ' Integer.Parse with AllowHexSpecifier reads two digits as hex without a prefix; a
                ' field that is empty or not hex, for example past the end of a short frame,
                ' raises FormatException and ends in the Catch block.
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, 22, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ' Trim on the Integer turns it into its decimal text, so table entries are decimal
                ' numbers.
                ecoMsg = ecoMsg & Trim(ecoerr) & "|"
                'p2
                ecoerr = Integer.Parse(Mid(newmsgstring, 25, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, UABC_ABAN02, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoMsg = ecoMsg & Trim(ecoerr) & "|"
                'p3
                ecoerr = Integer.Parse(Mid(newmsgstring, 31, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, UABC_44xABRTM_PV, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoMsg = ecoMsg & Trim(ecoerr) & "|"
                'p4
                ecoerr = Integer.Parse(Mid(newmsgstring, 37, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, UABC_ABR8_LUCI, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoMsg = ecoMsg & Trim(ecoerr) & "|"
                'p5
                ecoerr = Integer.Parse(Mid(newmsgstring, UABC_442ABTC_LE, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, UABC_44074W, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoMsg = ecoMsg & Trim(ecoerr) & "|"

                ' ECOupdateVal receives the table only while the economizer window is visible.
                If economizer.Visible Then ECOupdateVal(ecoMsg)
            End If

            ' Eco table 2, "[T]", holds two values built the same way and ends without a trailing
            ' separator.
            If intestazione0 = "B8 0B " And Mid(newmsgstring, 13, 6) = "08 83 " Then
                'gestione dati tabella 2 eco
                ecoMsg = "[T]|"
                'p6
                ecoerr = Integer.Parse(Mid(newmsgstring, 19, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, 22, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoMsg = ecoMsg & Trim(ecoerr) & "|"
                'p7
                ecoerr = Integer.Parse(Mid(newmsgstring, 25, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, UABC_ABAN02, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoMsg = ecoMsg & Trim(ecoerr)

                If economizer.Visible Then ECOupdateVal(ecoMsg)
            End If

            ' Eco table 3, "[C]", holds four values built the same way, also without a trailing
            ' separator.
            If intestazione0 = "B8 0F " And Mid(newmsgstring, 13, 6) = "08 22 " Then
                'gestione dati tabella 3 eco
                ecoMsg = "[C]|"
                'p8
                ecoerr = Integer.Parse(Mid(newmsgstring, 19, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, 22, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoMsg = ecoMsg & Trim(ecoerr) & "|"
                'p9
                ecoerr = Integer.Parse(Mid(newmsgstring, 25, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, UABC_ABAN02, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoMsg = ecoMsg & Trim(ecoerr) & "|"
                'p10
                ecoerr = Integer.Parse(Mid(newmsgstring, 31, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, UABC_44xABRTM_PV, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoMsg = ecoMsg & Trim(ecoerr) & "|"
                'p11
                ecoerr = Integer.Parse(Mid(newmsgstring, 37, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoerr = ecoerr * 256
                ecoerr = ecoerr + Integer.Parse(Mid(newmsgstring, UABC_ABR8_LUCI, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
                ecoMsg = ecoMsg & Trim(ecoerr)

                If economizer.Visible Then ECOupdateVal(ecoMsg)
            End If

            ' Remote control data needs header "40 0A ", byte 2 = FF (characters 7-9) and bytes
            ' 4-5 = 0A 30.
            If intestazione0 = "40 0A " And Mid(newmsgstring, 7, 3) = "FF " And Mid(newmsgstring, 13, 6) = "0A 30 " Then _
                Call remote.decodeRemoteControlData(newmsgstring)

            If remote.Visible = True Then
                ' While the remote window is visible, every frame whose byte 4 is 0A goes to
                ' deviceAnswer, including one just passed to decodeRemoteControlData.
                If Mid(newmsgstring, 13, 2) = "0A" Then
                    Call remote.deviceAnswer(newmsgstring)
                End If
            End If

            ' messages.addMessage gets the full sender byte and addMessageRecord the combined
            ' text, time, decoded text and hex, for every frame that gets this far, whether or not
            ' it passed the filters.
            messages.addMessage(AveMsg.emetA)
            addMessageRecord(NewMsgStr, NewMsgTime, NewMsgDecoded, newmsgstring)

            'gestione aggiornamento dati parametri pannello programmabile
            '------------------------------------------------------------
            If tmpVar = 104 And (AveMsg.dataBytes(5) = 145 Or AveMsg.dataBytes(5) = 169) Then

                ' A 169 answer for device code 32782 while modules.bProgRequested is False is
                ' reported with a message box; the programming group is hidden and the method
                ' returns before AveAnswerPrgMsg is updated.
                If Not modules.bProgRequested And AveMsg.dataBytes(5) = 169 And AveMsg.AVECode = 32782 Then
                    newMsgBox(Color.Green, getLanguageText(130, 255), getLanguageText(210, 255), My.Resources.iAlert, False, False)

                    modules.grpProgrammazione.Visible = False
                    Exit Sub

                End If

                ' AveAnswerPrgMsg starts from AveMsg; destAdd and pwrActuator then get eight slots
                ' each, indexes 0 to 7, used by the code 32780 branch below.
                AveAnswerPrgMsg = AveMsg

                ReDim AveAnswerPrgMsg.destAdd(7)
                ReDim AveAnswerPrgMsg.pwrActuator(7)

                AveAnswerPrgMsg.AVECode = (AveAnswerPrgMsg.dataBytes(6) * 256&) + AveAnswerPrgMsg.dataBytes(7)
                AveAnswerPrgMsg.NrChan = AveMsg.dataBytes(8)
                AveAnswerPrgMsg.NrFunct = AveMsg.dataBytes(9)
                ' Unlike the table above, NrByteParam is always byte 10 divided by the channel
                ' count here, and AVECode, NrChan and NrFunct are re-read from the frame; a
                ' channel count of 0 raises DivideByZeroException at this point.
                AveAnswerPrgMsg.NrByteParam = AveMsg.dataBytes(10) \ AveMsg.NrChan
                For i = 0 To AveAnswerPrgMsg.NrChan - 1
                    ' Channel pairs use the same layout as in AveMsg. The branches below also
                    ' choose which parameter group of the details form is visible; they run once
                    ' per channel, so the state after the last channel remains, and the relay
                    ' branch acts only for channel 0.
                    AveAnswerPrgMsg.ChAddress(i) = AveAnswerPrgMsg.dataBytes(i * 2 + 11)
                    AveAnswerPrgMsg.ChFunction(i) = AveAnswerPrgMsg.dataBytes(i * 2 + 12)

                    'changed and added 13-02-2012
                    If AveAnswerPrgMsg.AVECode <> 69 And _
                    AveAnswerPrgMsg.AVECode <> 51 And _
                    AveAnswerPrgMsg.AVECode <> 1063 And _
                    AveAnswerPrgMsg.AVECode <> 39 And _
                    AveAnswerPrgMsg.AVECode <> 41 And _
                    AveAnswerPrgMsg.AVECode <> 48 And _
                    AveAnswerPrgMsg.AVECode <> 32786 And _
                    AveAnswerPrgMsg.AVECode <> 33810 And _
                    AveAnswerPrgMsg.AVECode <> 32780 And _
                    AveAnswerPrgMsg.AVECode <> 32787 And _
                    AveAnswerPrgMsg.AVECode <> 32783 And _
                    AveAnswerPrgMsg.AVECode <> 33811 And _
                    AveAnswerPrgMsg.AVECode <> 33807 And _
                    AveAnswerPrgMsg.AVECode <> 33 And _
                    AveAnswerPrgMsg.AVECode <> 28 And _
                    AveAnswerPrgMsg.AVECode <> 33812 And _
                    AveAnswerPrgMsg.AVECode <> 32788 And _
                    AveAnswerPrgMsg.AVECode <> 43 And _
                    AveMsg.AVECode <> 42 And _
                    AveMsg.AVECode <> 44 And _
                    AveMsg.AVECode <> 32789 And _
                    AveMsg.AVECode <> 33809 And _
                    AveMsg.AVECode <> 33808 And _
                    AveMsg.AVECode <> 47 And _
                     AveAnswerPrgMsg.AVECode <> 46 And _
                     AveAnswerPrgMsg.AVECode <> 63 And _
                    AveAnswerPrgMsg.AVECode <> 49 And _
                    AveAnswerPrgMsg.AVECode <> 50 And _
                    AveAnswerPrgMsg.AVECode <> 53 And _
                    AveAnswerPrgMsg.AVECode <> 54 And _
                    AveAnswerPrgMsg.AVECode <> 57 And _
                    AveAnswerPrgMsg.AVECode <> 62 And _
                    AveAnswerPrgMsg.AVECode <> 61 And _
                    AveAnswerPrgMsg.AVECode <> 58 And _
                    AveAnswerPrgMsg.AVECode <> 59 And _
                    AveAnswerPrgMsg.AVECode <> 60 And _
                    AveMsg.AVECode <> 67 And _
                    AveMsg.AVECode <> 66 And _
                    AveMsg.AVECode <> 64 And _
                    AveMsg.AVECode <> 1041 And _
                    AveMsg.AVECode <> 65 Then
                        ' Codes not listed hide every device group of the details form and copy
                        ' parameters with the same by-parameter layout used for AveMsg.
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        For j = 0 To AveAnswerPrgMsg.NrByteParam - 1
                            AveAnswerPrgMsg.ChParam(i, j) = AveAnswerPrgMsg.dataBytes(11 + AveAnswerPrgMsg.NrChan * 2 + AveAnswerPrgMsg.NrChan * j + i)
                        Next
                    ElseIf AveAnswerPrgMsg.AVECode = 43 Or AveMsg.AVECode = 42 Or AveMsg.AVECode = 44 Then
                        ' Codes 42 to 44 show only grp44XABXLX and let update44XABXLXparams read
                        ' the raw bytes.
                        details.grp44XABXLX.Visible = True
                        details.grpABIN06.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                        details.update44XABXLXparams(AveAnswerPrgMsg.dataBytes)


                        details.Refresh()

                    ElseIf AveAnswerPrgMsg.AVECode = 60 Then
                        ' Code 60 shows grp44XABXLX and grpDimmerIot together and fills them with
                        ' updateDimmerIotparams.
                        details.grp44XABXLX.Visible = True
                        details.grpABIN06.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = True '18/02/2019
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                        details.updateDimmerIotparams(AveAnswerPrgMsg.dataBytes)
                        details.Refresh()

                    ElseIf AveAnswerPrgMsg.AVECode = 63 Then '22/01/2015
                        ' Code 63 shows grp44XABXLX and grp44XABR1S and uses the same
                        ' updateDimmerIotparams loader as code 60.
                        details.grp44XABXLX.Visible = True
                        details.grpABIN06.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = True
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                        details.updateDimmerIotparams(AveAnswerPrgMsg.dataBytes)
                        details.Refresh()


                    ElseIf AveAnswerPrgMsg.AVECode = 39 Or AveAnswerPrgMsg.AVECode = 1063 Then
                        ' Codes 39 and 1063 show grp53ABDIM, which update53ABDIMparams fills from
                        ' the compact hex string.
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABDIM.Visible = True
                        details.update53ABDIMparams(AveAnswerPrgMsg.msgString)
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        AveAnswerPrgMsg.AVECode = AveAnswerPrgMsg.AVECode

                    ElseIf AveAnswerPrgMsg.AVECode = 41 Then 'ABR8 nonapp 161027
                        ' Codes 41 and 48 both show grpShutter and fill it from the compact hex
                        ' string with updateAbr8TapParams.
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = True
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        details.updateAbr8TapParams(AveAnswerPrgMsg.msgString)
                        details.Refresh()

                    ElseIf AveAnswerPrgMsg.AVECode = 48 Then 'ABR8 nonapp 161027
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = True
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        details.updateAbr8TapParams(AveAnswerPrgMsg.msgString)
                        details.Refresh()



                    ElseIf AveAnswerPrgMsg.AVECode = 32786 Then
                        ' Codes 32786 and 33810 hide every group and load nothing into the details
                        ' form.
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grpShutter.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        AveAnswerPrgMsg.AVECode = 32786

                    ElseIf AveAnswerPrgMsg.AVECode = 33810 Then
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        AveAnswerPrgMsg.AVECode = 33810

                    ElseIf (AveAnswerPrgMsg.AVECode = 33 Or AveAnswerPrgMsg.AVECode = 59) And AveMsg.dataBytes(5) = 145 Then
                        ' Codes 33 and 59 are handled only for 145 answers; for 169 no branch
                        ' matches them and group visibility is left as it was. The 22 characters
                        ' from character 27 are bytes 13 to 23.
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp44XABTM03B.Visible = True
                        details.grp44XABTSO.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                        If AveAnswerPrgMsg.AVECode = 33 Then
                            ' modificato 07/04/2014, added for VALRITO-BRALANOR 05-06-2013 //AGGIUNTA DALI CONFIG
                            details.load44xABTM03Bparams(Mid(AveAnswerPrgMsg.msgString, 27, (1 * 22)))

                        ElseIf AveAnswerPrgMsg.AVECode = 59 Then
                            details.load44xABTM03Cparams(Mid(AveAnswerPrgMsg.msgString, 27, (1 * 22)))

                        End If
                        details.Refresh()

                    ElseIf (AveAnswerPrgMsg.AVECode = 58 And AveMsg.dataBytes(5) = 145) Or (AveAnswerPrgMsg.AVECode = 61 And AveMsg.dataBytes(5) = 145) Then
                        ' Codes 58 and 61 also react only to 145. The IR split controls are shown
                        ' for code 58 when getVersion() returns at least 155, and for code 61 when
                        ' abirtAbil was set from byte 23 in the decoding loop.
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp44XABTM03B.Visible = True
                        details.grp44XABTSO.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                        If (AveAnswerPrgMsg.AVECode = 58 And getVersion() >= 155) Or (AveAnswerPrgMsg.AVECode = 61 And abirtAbil = True) Then
                            details.lblIRSplitInv.Visible = True
                            details.pbIRSplitInv.Visible = True
                            details.lblIRSplitEst.Visible = True
                            details.pbIRSplitEst.Visible = True
                        Else
                            details.lblIRSplitInv.Visible = False
                            details.pbIRSplitInv.Visible = False
                            details.lblIRSplitEst.Visible = False
                            details.pbIRSplitEst.Visible = False
                        End If

                        If AveAnswerPrgMsg.AVECode = 58 Then 'added on 29/01/2015
                            details.grp44XABTM03B.Text = "44XCRT-W"
                        Else
                            details.grp44XABTM03B.Text = "44..ABCRT"
                        End If

                        ' Same 11-byte slice from byte 13 as for codes 33 and 59.
                        details.loadThermoIOTparams(Mid(AveAnswerPrgMsg.msgString, 27, (1 * 22)))
                        details.Refresh()

                    ElseIf AveAnswerPrgMsg.AVECode = 49 Or AveAnswerPrgMsg.AVECode = 50 Then
                        ' Codes 49 and 50 show grp44XABTSO; code 49 passes bytes 13-23 (22
                        ' characters) and code 50 bytes 13-25 (26 characters).
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = True
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        If AveAnswerPrgMsg.AVECode = 49 Then
                            details.load44xABTMSOBparams(Mid(AveAnswerPrgMsg.msgString, 27, (1 * 22)))
                        Else
                            details.load44xABTMHSOBparams(Mid(AveAnswerPrgMsg.msgString, 27, (1 * 26)))
                        End If
                        details.Refresh()

                    ElseIf AveAnswerPrgMsg.AVECode = 32780 Then
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grp44XABTSO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpABECO.Visible = True
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                        ' Code 32780 shows grpABECO and repeats the parameter split done for
                        ' AveMsg.
                        AveAnswerPrgMsg.ChParam(i, 0) = AveAnswerPrgMsg.dataBytes(13)
                        AveAnswerPrgMsg.ChParam(i, 1) = 0
                        AveAnswerPrgMsg.ChParam(i, 2) = 0
                        AveAnswerPrgMsg.ChParam(i, 3) = (AveAnswerPrgMsg.dataBytes(UABC_ABAN02) And &HF0) \ &H10
                        AveAnswerPrgMsg.ChParam(i, 4) = (AveAnswerPrgMsg.dataBytes(UABC_ABAN02) And &HF)
                        AveAnswerPrgMsg.ChParam(i, 5) = AveAnswerPrgMsg.dataBytes(29)
                        'lectura de la dirección de los actuadores
                        Dim g As Integer = 0

                        Do While g <= 7
                            ' Eight receiver addresses come from bytes 14 to 21 and six actuator
                            ' powers from bytes 22 to 27, each written to the NumericUpDown
                            ' returned for index g+1.
                            AveAnswerPrgMsg.destAdd(g) = AveAnswerPrgMsg.dataBytes(14 + g)

                            Dim numG As NumericUpDown = AB_ECOadd(g + 1)
                            numG.Value = AveAnswerPrgMsg.destAdd(g)

                            If g < 6 Then
                                AveAnswerPrgMsg.pwrActuator(g) = AveAnswerPrgMsg.dataBytes(22 + g)

                                Dim numAct As NumericUpDown = AB_ECOpwr(g + 1)
                                ' Powers are shown divided by 10, e.g. byte 22 = 25 shows 2.5; a
                                ' value outside a control's range raises
                                ' ArgumentOutOfRangeException and ends in the Catch block.
                                numAct.Value = AveAnswerPrgMsg.pwrActuator(g) / 10

                            End If
                            g += 1
                        Loop

                    ElseIf AveAnswerPrgMsg.AVECode = 32783 Or AveAnswerPrgMsg.AVECode = 32787 Or AveAnswerPrgMsg.AVECode = 33807 Or AveAnswerPrgMsg.AVECode = 33811 Then
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABTC6_ABT6S.Visible = True
                        details.grpABECO.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        ' Relay codes act only for channel 0: updateLED gets byte 12 + 2N and
                        ' updateABTC6params gets byte 12 + 2N + (byte 10 - 2). Example: N = 6 and
                        ' byte 10 = 4 give bytes 24 and 26.
                        If i = 0 Then
                            details.updateLED(AveAnswerPrgMsg.dataBytes(12 + AveAnswerPrgMsg.NrChan * 2), AveAnswerPrgMsg.AVECode)
                            details.updateABTC6params(AveMsg.dataBytes(12 + AveAnswerPrgMsg.NrChan * 2 + (AveAnswerPrgMsg.dataBytes(10) - 2)), AveAnswerPrgMsg.AVECode)
                            details.Refresh()
                        End If

                    ElseIf AveAnswerPrgMsg.AVECode = 28 Then 'modulo pannello: 44xAB.....
                        ' Code 28 shows grp53ABAN02; its loader gets UABC_ABAN02 characters from
                        ' character 31 (byte 15 on) and the eight characters of bytes 11 to 14.
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABAN02.Visible = True
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        details.load53ABAN02params(Mid(AveAnswerPrgMsg.msgString, 31, UABC_ABAN02), Mid(AveAnswerPrgMsg.msgString, 23, 8))
                        details.Refresh()

                    ElseIf AveAnswerPrgMsg.AVECode = 33812 Or AveAnswerPrgMsg.AVECode = 32788 Or AveAnswerPrgMsg.AVECode = 33809 Or AveAnswerPrgMsg.AVECode = 33808 Or _
                    AveAnswerPrgMsg.AVECode = 33808 Or AveAnswerPrgMsg.AVECode = 47 Or AveAnswerPrgMsg.AVECode = 1041 Then
                        ' Codes 33812, 32788, 33809, 33808, 47 and 1041 show grp442ABT2xx and pass
                        ' the same two slices as code 28.
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp442ABT2xx.Visible = True
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                        details.load442ABT2XXparams(Mid(AveAnswerPrgMsg.msgString, 31, UABC_ABAN02), Mid(AveAnswerPrgMsg.msgString, 23, 8))


                    ElseIf AveAnswerPrgMsg.AVECode = 46 Then
                        ' Code 46 shows grp44074w; no parameter loader is called for it.
                        details.grp44XABXLX.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = True
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                        If AveAnswerPrgMsg.AVECode = 57 Then
                            details.grp44074w.Text = "44074-W"
                        Else
                            details.grp44074w.Text = "44xABR1S"
                        End If

                        details.Refresh()

                    ElseIf AveAnswerPrgMsg.AVECode = 51 Then
                        ' Code 51 shows grp53Eco11W, fills it with update53ECO11WParams from the
                        ' compact hex string, and sets the titles of that group and of the
                        ' iotEconomizer group.
                        details.grp44XABXLX.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = True
                        details.grp44XABTSO.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        details.update53ECO11WParams(AveAnswerPrgMsg.msgString)

                        details.Refresh()

                        If AveAnswerPrgMsg.AVECode = 51 Then
                            'correct the ECO-11W name
                            '------------------------
                            details.grp53Eco11W.Text = "53ECO11-W"
                            iotEconomizer.grp53ECO11Wx.Text = "53ABC3S"
                        Else
                            details.grp53Eco11W.Text = "53ECO11-W"
                            iotEconomizer.grp53ECO11Wx.Text = "53ABC3S"
                        End If

                    ElseIf AveAnswerPrgMsg.AVECode = 53 Or AveAnswerPrgMsg.AVECode = 54 Then
                        ' Codes 53 and 54 show grp442TCW; 57, 62, 66 and 67 show grp53ECOR16AW;
                        ' 64, 65 and 69 show grp53ABC3S, grp53ABC3S_Trifase and grp53ABRTAFC.
                        ' These branches only switch visibility; codes 64, 65, 66 and 69 already
                        ' wrote their values to the details controls in the decoding loop.
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = True
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        details.Refresh()

                    ElseIf AveAnswerPrgMsg.AVECode = 57 Or AveAnswerPrgMsg.AVECode = 62 Then
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = True
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                    ElseIf AveAnswerPrgMsg.AVECode = 66 Or AveAnswerPrgMsg.AVECode = 67 Then 'ECOR16
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = True
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                    ElseIf AveAnswerPrgMsg.AVECode = 64 Then ' 53ABC3S Version 1
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = True
                        details.grp53ABC3S_Trifase.Visible = False
                        details.grp53ABRTAFC.Visible = False

                    ElseIf AveAnswerPrgMsg.AVECode = 65 Then ' 53ABC3S Version TRIFASE
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABRTAFC.Visible = False
                        details.grp53ABC3S_Trifase.Visible = True

                    ElseIf AveAnswerPrgMsg.AVECode = 69 Then 'DALI FLORA Shutters
                        details.grp44XABXLX.Visible = False
                        details.grpABIN06.Visible = False
                        details.grp53ABAN02.Visible = False
                        details.grp442ABT2xx.Visible = False
                        details.grp53ABDIM.Visible = False
                        details.grp44XABTM03B.Visible = False
                        details.grpABECO.Visible = False
                        details.grpABTC6_ABT6S.Visible = False
                        details.grpShutter.Visible = False
                        details.grp53Eco11W.Visible = False
                        details.grp44074w.Visible = False
                        details.grp442TCW.Visible = False
                        details.grp53ECOR16AW.Visible = False
                        details.grpDimmerIot.Visible = False
                        details.grp44XABR1S.Visible = False
                        details.grp53ABC3S.Visible = False
                        details.grp53ABRTAFC.Visible = True
                        details.grp53ABC3S_Trifase.Visible = False
                    End If

                Next

                '06/05/2015 spostata qui la riabilitazione della visualizzazione del pannello programmabile senza questo passaggio il 53ECOR16AW non carica
                '                correttamente dimffrenti relè per dare un allarme.
                My.Forms.frmModules.Refresh()

                i = 0

            End If

        Catch ex As Exception

            ' Any exception in the method ends here: the text, the three shared messages and
            ' SerialString are cleared, and an error box shows language texts 25, 155 and 24 with
            ' the exception message. Controls changed before the exception keep their new state,
            ' and the ring pointer stays advanced if it had already moved.
            s = ""

            AveAnswerPrgMsg = Nothing
            AveMsg = Nothing
            AvePrgMsg = Nothing

            SerialString = ""
            newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(155, 255) & " " & getLanguageText(24, 255) & " " & ex.Message, My.Resources.iCancel, False, False)

        End Try

    End Sub

End Class
