' Sends a device search request on the bus and gathers the replies. callUidSearch copies the
' request into the shared uidSearchStr and starts a worker thread, which builds a 12-byte frame,
' complements every byte, writes it and then polls every 100 ms. For info requests the worker
' waits the whole window while newDeviceResponseFromBus, given each received frame, checks its
' CRC, decodes the device fields and prints one table row to the advanced-functions window. When
' the wait ends the worker prints a summary and shows that window's buttons again, or passes
' MyGlobalVariables.uidSearchResult to the details window. The result value, printIdx and the
' request are all shared fields, so each new search replaces the state of the one before.
Imports System.Threading
Public Class UIDSearcher
    ''' <summary>
    ''' Request copied from callUidSearch so the worker thread can read it; when callerADV is set it
    ''' takes all output and callerDetails is not used.
    ''' </summary>
    Public Structure uidSearchStruct
        Dim operationModalty As Integer
        Dim operationCommand As Integer
        Dim destinationAdress As Integer
        Dim senderAdress As Integer
        Dim DestinationType As Integer
        Dim SenderType As Integer
        Dim uid As Integer
        Dim callerADV As frmAdvancedFunctions
        Dim callerDetails As frmDetails
    End Structure
    ''' <summary>
    ''' Decoded fields of the last accepted reply; each frame that passes the CRC check overwrites
    ''' it before its row is printed.
    ''' </summary>
    Public Structure uidSearchResponse
        Dim uid As Integer
        Dim uabc As Integer
        Dim devAdr As Integer
        Dim devFamily As Integer
        Dim fw As Integer
        Dim subIdx As Integer 'riempita solo per modulo Stone
    End Structure
    ''' <summary>
    ''' Stored as an Integer in MyGlobalVariables.uidSearchResult: the worker sets ATTESA_RISPOSTA
    ''' before sending, a send failure sets KO, and each reply with a matching CRC sets OK; the
    ''' details window receives whichever value is there when the wait ends.
    ''' </summary>
    Private Enum uidSearchOperationResult
        ATTESA_RISPOSTA
        OK
        KO
    End Enum

    Dim Shared newInfoFrameReceived As Boolean
    ''' <summary>
    ''' True for as long as the worker's wait loop is polling, set back to False as soon as it
    ''' exits.
    ''' </summary>
    Public Shared MessageWaitingFlag As Boolean
    Public Const MAX_PROG_WAIT As Integer = 4000

    ''' <summary>
    ''' The values 0 to 3 are compared with operationCommand, and that same integer goes into byte 8
    ''' of the search frame; only INFO_REQ and INFO_REQ_AND_BLINK_ON make the worker wait the full
    ''' window and print a table.
    ''' </summary>
    Private Enum deviceSearchCommand
        BLINK_OFF
        INFO_REQ
        BLINK_ON
        INFO_REQ_AND_BLINK_ON
    End Enum

    ''' <summary>
    ''' Its order matches the operationModalty cases 0 to 3 in buildDevicesSearchFrame, which
    ''' selects on the literal numbers rather than on this enum.
    ''' </summary>
    Private Enum devicesSearchTypes
        GLOB
        UID
        FAMILY 'macro classi 1,2,5,6,7,8,10,11
        UID_AND_FAMILY 'dispositivo singolo (se qF non varia rispetto a queso in memoria)
    End Enum

    ''' <summary>
    ''' The builder sets this to 12 each time it runs; the length actually sent comes from the array
    ''' the builder returns.
    ''' </summary>
    Private Shared devicesSearchFrameframeDim As Integer = 11

    Private Shared tmr As New Stopwatch 'tmr per time-out
    ''' <summary>
    ''' Number of 100 ms polls an info request allows: the loop exits once the counter passes 120,
    ''' after 121 polls, about 12 seconds.
    ''' </summary>
    Private Shared timerOverflow As Integer = 120
    ''' <summary>
    ''' Counts printed lines, one per device row plus four summary lines, which is why the total
    ''' shown is printIdx minus 4.
    ''' </summary>
    Private Shared printIdx As Integer
    Private Shared timeoutCounter As Integer
    Private Shared uidSearchResp As uidSearchResponse
    ''' <summary>
    ''' Shared across calls, so a search started while an earlier worker is still waiting replaces
    ''' the request and the caller windows that worker reads.
    ''' </summary>
    Private Shared uidSearchStr As uidSearchStruct

    ''' <summary>
    ''' Builds the frame, inverts every byte and writes it through globalForm; any exception,
    ''' including the one raised when the builder returned Nothing, sets the result to KO, which
    ''' ends the worker's wait at its next poll.
    ''' </summary>
    Private Shared Sub sendUidSearchMessage(ByVal operationModalty As Integer,
                                        ByVal operationCommand As Integer,
                                        ByVal destinationAdress As Integer,
                                        ByVal senderAdress As Integer,
                                        ByVal DestinationType As Integer,
                                        ByVal SenderType As Integer,
                                        ByVal uid As Integer)
        Try
            'build uid search frame
            Dim buffer(0 To devicesSearchFrameframeDim - 1) As Byte
            ' The returned array replaces the preallocated one, so the size sent is the builder's
            ' 12 bytes.
            buffer = buildDevicesSearchFrame(operationModalty, operationCommand, destinationAdress, senderAdress, DestinationType, SenderType, uid)
            'complemento byte a byte
            For i As Integer = 0 To buffer.Length - 1
                ' Not on a Byte flips all eight bits, e.g. 0x68 becomes 0x97; the whole frame, CRC
                ' included, goes out complemented.
                buffer(i) = Not buffer(i)
            Next
            ' architettura modificata - new comm protocol
            globalForm.BRALANOR232_Write(buffer, 0, buffer.Length,, True)
        Catch
            MyGlobalVariables.uidSearchResult = uidSearchOperationResult.KO
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' Records the request in shared state and starts the worker; replies are handled on that
    ''' thread, so the call returns before any reply is seen.
    ''' </summary>
    Public Shared Function callUidSearch(ByVal operationModalty As Integer,
                                      ByVal operationCommand As Integer,
                                      ByVal destinationAdress As Integer,
                                      ByVal senderAdress As Integer,
                                      ByVal DestinationType As Integer,
                                      ByVal SenderType As Integer,
                                      ByVal uid As Integer,
                                      Optional ByVal frmAdv As frmAdvancedFunctions = Nothing,
                                      Optional ByVal frmDetails As frmDetails = Nothing) As Integer
        Try
            uidSearchStr.operationModalty = operationModalty
            uidSearchStr.operationCommand = operationCommand
            uidSearchStr.destinationAdress = destinationAdress
            uidSearchStr.senderAdress = senderAdress
            uidSearchStr.DestinationType = DestinationType
            uidSearchStr.SenderType = SenderType
            uidSearchStr.uid = uid
            uidSearchStr.callerADV = frmAdv
            uidSearchStr.callerDetails = frmDetails


            ' The table header and the searchActiveFromAdvancedFunctions flag apply only to info
            ' commands from an advanced-functions window; the worker clears the flag again after
            ' printing the summary.
            If uidSearchStr.callerADV IsNot Nothing Then
                If operationCommand = deviceSearchCommand.INFO_REQ Or operationCommand = deviceSearchCommand.INFO_REQ_AND_BLINK_ON Then
                    globalForm.searchActiveFromAdvancedFunctions = True
                    uidSearchStr.callerADV.printInfoMessage("|-INDEX-|-UID-|-UABC-|--FW---|-SUB DEV-|-----CODE-----|--ADR-|--TYPE--| ", Color.DarkOrange)
                End If
                ' Reset for every advanced-window call, even one that prints no table, so row
                ' numbering starts at 0001.
                printIdx = 0
            End If

            Dim thSender As New Thread(AddressOf _threadDevicesSearcher)
            thSender.Start()
        Catch
        Finally
        End Try
    End Function

    ''' <summary>
    ''' The result is set to ATTESA_RISPOSTA before sending so that a KO raised by
    ''' sendUidSearchMessage is not overwritten, and all output below runs only after the wait ends.
    ''' </summary>
    Private Shared Sub _threadDevicesSearcher()
        Try
            MyGlobalVariables.uidSearchResult = uidSearchOperationResult.ATTESA_RISPOSTA

            Call sendUidSearchMessage(uidSearchStr.operationModalty,
                                      uidSearchStr.operationCommand,
                                      uidSearchStr.destinationAdress,
                                      uidSearchStr.senderAdress,
                                      uidSearchStr.DestinationType,
                                      uidSearchStr.SenderType,
                                      uidSearchStr.uid)
            ' For INFO_REQ and INFO_REQ_AND_BLINK_ON this loop does not end on a reply. It waits
            ' the full window unless the frame could not be sent, so every device that answers is
            ' printed as its reply arrives.
            While 1 = 1
                'infinite loop until respons or time out
                MessageWaitingFlag = True
                Thread.Sleep(100)
                timeoutCounter += 1
                ' Example: a BLINK_ON command (2) exits on the first poll, about 100 ms after
                ' sending; an INFO_REQ (1) keeps polling until KO appears or the counter reaches
                ' 121.
                If Not (uidSearchStr.operationCommand = deviceSearchCommand.INFO_REQ Or uidSearchStr.operationCommand = deviceSearchCommand.INFO_REQ_AND_BLINK_ON) OrElse MyGlobalVariables.uidSearchResult = uidSearchOperationResult.KO Then
                    timeoutCounter = 0
                    Exit While
                ElseIf timeoutCounter > timerOverflow Then
                    timeoutCounter = 0
                    Exit While
                End If
            End While
            'ack frame arrived
            MyGlobalVariables.frameUIDInfoReceived = False
            MessageWaitingFlag = False
            If uidSearchStr.callerADV IsNot Nothing Then
                If uidSearchStr.operationCommand = deviceSearchCommand.INFO_REQ Or uidSearchStr.operationCommand = deviceSearchCommand.INFO_REQ_AND_BLINK_ON Then
                    ' Each of the four summary lines adds one to printIdx; with three device rows
                    ' printIdx goes from 3 to 7, and the total shows 7 - 4 = 3.
                    printIdx += 1
                    uidSearchStr.callerADV.printInfoMessage("", Color.Beige)
                    printIdx += 1
                    uidSearchStr.callerADV.printInfoMessage(Trim(Now.ToString) + " SCANNING FINISHED", Color.Lime)
                    printIdx += 1
                    uidSearchStr.callerADV.printInfoMessage("", Color.Beige)
                    printIdx += 1
                    ' KO here means the frame could not be built or written, so no device count is
                    ' shown.
                    If MyGlobalVariables.uidSearchResult = uidSearchOperationResult.KO Then
                        uidSearchStr.callerADV.printInfoMessage("SEARCH FRAME NOT SENT", Color.Red)
                    Else
                        uidSearchStr.callerADV.printInfoMessage("TOTAL DEVICES FOUND " + (printIdx - 4).ToString, Color.DarkOrange)
                    End If

                    globalForm.searchActiveFromAdvancedFunctions = False
                End If
                ' The buttons come back on the window's thread, after the lines printed above.
                uidSearchStr.callerADV.BeginInvoke(Sub()
                uidSearchStr.callerADV.btnCloseAdv.Visible = True
                uidSearchStr.callerADV.btnPlayAdv.Visible = True
                uidSearchStr.callerADV.btnClearAdv.Visible = True
                uidSearchStr.callerADV.tbxAdvancedFunctWait.Visible = False
                                                   End Sub)
            Else
                ' Without an advanced-functions window the details window receives OK if any reply
                ' passed the CRC check during the wait, otherwise ATTESA_RISPOSTA or KO; if it too
                ' is Nothing, the empty Catch absorbs the exception.
                uidSearchStr.callerDetails.RefreshUidTxb(MyGlobalVariables.uidSearchResult)
            End If
        Catch

        Finally
        End Try
    End Sub
#Region "Frame building functions"
    ''' <summary>
    ''' Lays out 12 bytes: start byte 104, length byte 11 (size minus one, as the receive side reads
    ''' it), address, 1, a type byte, 64, a uid high byte first, the command, a zero byte and a
    ''' two-byte CRC. Any exception returns Nothing.
    ''' </summary>
    Public Shared Function buildDevicesSearchFrame(operationModalty As Integer, operationCommand As Integer, destinationAdress As Integer, senderAdress As Integer, DestinationType As Integer, SenderType As Integer, uid As Integer) As Byte()
        Try
            Dim broadcast As Boolean = True
            devicesSearchFrameframeDim = 12
            Dim buffer(0 To devicesSearchFrameframeDim - 1) As Byte

            buffer(0) = 104
            buffer(1) = 11
            ' Modes 0 and 2 send 255, 255 in place of a uid, modes 1 and 3 send the given uid, and
            ' modes 2 and 3 replace the fixed 240 with the packed types; any other value leaves
            ' bytes 2 to 9 at zero.
            Select Case operationModalty
                Case 0
                    '                                              GLOB UID SEARCH
                    buffer(2) = destinationAdress 'address
                    buffer(3) = 1 'guidcd1
                    buffer(4) = 240 'guidcd1
                    buffer(5) = 64 'nodo - uidsearch
                    buffer(6) = 255 'uid
                    buffer(7) = 255 'uid
                    buffer(8) = operationCommand 'DLE
                    buffer(9) = 0 'vuoto per lunghezza
                Case 1
                    '                                              UID SPECIFIC SEARCH
                    buffer(2) = destinationAdress 'address
                    buffer(3) = 1 'guidcd1
                    buffer(4) = 240 'guidcd1
                    buffer(5) = 64 'nodo - uidsearch
                    ' Example: uid 0x1A2B gives 0x1A here and 0x2B in byte 7; the masks drop any
                    ' bits above 16.
                    buffer(6) = (uid And 65280) >> 8 'uid
                    buffer(7) = uid And 255 'uid
                    buffer(8) = operationCommand 'DLE
                    buffer(9) = 0 'vuoto per lunghezza
                Case 2
                    '                                              GLOB FAMILY SEARCH
                    buffer(2) = destinationAdress 'address
                    buffer(3) = 1 'guidcd1
                    ' Destination type goes in the high nibble and sender type in the low one,
                    ' e.g. 3 and 5 give 0x35; both must be 0 to 15 so the result fits a byte and
                    ' the nibbles stay apart.
                    buffer(4) = (DestinationType << 4) Or SenderType 'guidcd1
                    buffer(5) = 64 'nodo - uidsearch
                    buffer(6) = 255 'uid
                    buffer(7) = 255 'uid
                    buffer(8) = operationCommand 'DLE
                    buffer(9) = 0 'vuoto per lunghezza
                Case 3
                    '                                            UID SPECIFIC FAMILY SEARCH
                    buffer(2) = destinationAdress 'address
                    buffer(3) = 1 'guidcd1
                    buffer(4) = (DestinationType << 4) Or SenderType 'guidcd1
                    buffer(5) = 64 'nodo - uidsearch
                    buffer(6) = (uid And 65280) >> 8 'uid
                    buffer(7) = uid And 255 'uid
                    buffer(8) = operationCommand 'DLE
                    buffer(9) = 0 'vuoto per lunghezza
            End Select
            ' calcolo crc - AGGIUNTO ALLA FINE IL  Il PACKET CRC
            Dim crc(0 To 1) As Byte

            ' The CRC is computed while its own two slots still hold zero, then stored in the last
            ' two positions in the order crcCalc returns them.
            crc = SupportFunctionsClass.crcCalc(buffer, 0) ' aggiunta per avere crc anche come input di funzione
            buffer(buffer.Length - 2) = crc(0) ' reversed checksum - string mode
            buffer(buffer.Length - 1) = crc(1) ' reversed checksum - string mode

            Return buffer
        Catch

        Finally
        End Try
    End Function
#End Region
#Region "Frame handling functions"
    ''' <summary>
    ''' Handles one received frame: verifies its CRC, decodes the device fields into uidSearchResp
    ''' and, for an advanced-functions caller, prints one table row numbered by printIdx. A frame
    ''' that fails the CRC changes nothing.
    ''' </summary>
    Public Shared Sub newDeviceResponseFromBus(ByVal resultFrame() As Byte, ByVal resultFrameAscii As String)
        Try
            Dim resultChecksumCalculated As Integer
            'esempio della funzione del control panel per sapere da qui di quanti byte tenere conto per il crc quando invio messaggio
            Dim totalByteNumberFromBusResultFrame = (resultFrame(1) And &H1F) + 1
            'byte,2,3 (from 0) CRC
            Dim resultChecksumByte0FromFrameFromBus As Byte = resultFrame(totalByteNumberFromBusResultFrame - 2)
            Dim resultChecksumByte1FromFrameFromBus As Byte = resultFrame(totalByteNumberFromBusResultFrame - 1)
            Dim reversedCheckSumByteFromFrameFromBus(0 To 1) As Byte
            reversedCheckSumByteFromFrameFromBus(0) = resultChecksumByte0FromFrameFromBus
            reversedCheckSumByteFromFrameFromBus(1) = resultChecksumByte1FromFrameFromBus
            ' Both CRCs are compared as 16-bit numbers with the first byte high, e.g. bytes 0x12
            ' and 0x34 give 0x1234.
            Dim checksumFromFrameFromBus As Integer = (CType(resultChecksumByte0FromFrameFromBus, Integer) * &H100) + CType(resultChecksumByte1FromFrameFromBus, Integer)
            'CRC calculated
            Dim checksumFromFrameReceivedCalculated() As Byte
            checksumFromFrameReceivedCalculated = SupportFunctionsClass.crcCalc(resultFrame, Int(totalByteNumberFromBusResultFrame))
            resultChecksumCalculated = (CType(checksumFromFrameReceivedCalculated(0), Integer) * &H100) + CType(checksumFromFrameReceivedCalculated(1), Integer)
            If resultChecksumCalculated = checksumFromFrameFromBus Then 'end if sul crc ricevuto
                ' Apart from the CRC, no field of the frame is checked before it counts as a
                ' reply.
                MyGlobalVariables.uidSearchResult = uidSearchOperationResult.OK
                uidSearchResp.uabc = CType(resultFrame(8), Integer) * &H100 + CType(resultFrame(9), Integer)
                uidSearchResp.uid = CType(resultFrame(6), Integer) * &H100 + CType(resultFrame(7), Integer)
                uidSearchResp.fw = CType(resultFrame(10), Integer)
                uidSearchResp.devAdr = CType(resultFrame(3), Integer)
                ' Only the low nibble of byte 4 is kept as the family, so 0x35 gives 5.
                uidSearchResp.devFamily = CType(resultFrame(4), Integer) And &HF
                ' Byte 11 plus one, so 0 is shown as sub device 1.
                uidSearchResp.subIdx = CType(resultFrame(11), Integer) + 1

                If uidSearchStr.callerADV IsNot Nothing Then
                    ' For uabc 1060 and 1061 the printed sub device is forced to 2, whatever byte
                    ' 11 held.
                    If uidSearchResp.uabc = 1060 Or uidSearchResp.uabc = 1061 Then
                        uidSearchResp.subIdx = 2
                    End If
                    'prelievo dati da globalForm.modules.qPannelli
                    'visualizzo altra info
                    Dim aveBusDt3 As DataTable = globalForm.modules.AveBus.qPannelli
                    Dim qPan As New DataView(aveBusDt3)
                    ' The code is looked up by decimal uabc. A uabc with no row in the table shows
                    ' "--" as its code, as the device discovery list does.
                    qPan.RowFilter = "CodAVEBusDec = " + CType(uidSearchResp.uabc, String)
                    Dim codPan3 As String = If(qPan.Count > 0, CType(qPan(0)("CodiceAVE"), String), "--")
                    Dim cur3 As Integer = codPan3.Length
                    ' Pads the code to 13 characters: the loop runs 13 minus the length times,
                    ' e.g. "--" gets 11 spaces; a longer code is cut to 14 by Left below.
                    For ii As Integer = 0 To 12 - cur3
                        codPan3 += " "
                    Next

                    printIdx += 1
                    ' Row fields in order: index in four decimal digits, uid and uabc in four hex
                    ' digits, firmware in three decimal digits, sub device in one hex digit, code,
                    ' address in two hex digits and family as hex, e.g. family 11 prints as B.
                    uidSearchStr.callerADV.printInfoMessage("|  " + printIdx.ToString("d4") + " | " + uidSearchResp.uid.ToString("X4") + "| " + uidSearchResp.uabc.ToString("X4") + " |  " + uidSearchResp.fw.ToString("d3") + _
                                                    "  |    " + uidSearchResp.subIdx.ToString("X1") + _
                                                    "    |" + Left(codPan3, 14) + " | " + uidSearchResp.devAdr.ToString("X2") + "   |  " + Hex(uidSearchResp.devFamily.ToString("d1")) + "    |", Color.Beige)

                Else
                    MyGlobalVariables.uidSearchResult = uidSearchOperationResult.OK
                End If
                Console.WriteLine(uidSearchResp.subIdx.ToString)
                ' uabc 40 and 41 are decoded and printed like any other reply but do not raise
                ' frameUIDInfoReceived.
                If uidSearchResp.uabc <> 40 And uidSearchResp.uabc <> 41 Then
                    MyGlobalVariables.frameUIDInfoReceived = True
                End If
            End If
        Catch

        Finally
        End Try
    End Sub
#End Region

End Class
