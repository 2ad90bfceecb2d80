' Handles the reader options page's two bus exchanges: a data request that reads the device's
' current settings, and a programming command that writes settings packed from the page's check
' boxes and combo boxes. Each exchange builds a fixed-size frame ending in a two-byte CRC, passes
' it to readerOptionsPageSendMessage, raises its waiting flag and starts a background thread that
' polls every 100 ms against the shared timeoutCounter. readerPageReceivedCheckAndParse handles
' the replies. When a reply matches the pending frame by address, type and UABC, and for commands
' by echoed payload, it clears the flag so the thread exits, and reports the result through
' readerOptionsPageProgDrawResult. If timerOverflow is passed first, the thread clears the flag
' itself and reports a timeout code.
Imports System
Imports System.Drawing
Imports System.Threading
Imports System.Windows.Forms
Imports System.Timers
Imports System.Runtime.InteropServices
Imports System.Globalization

Partial Public Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    'time out

    ' *******************************************************************************
    'disable page element 
    ' *******************************************************************************
    '
    Public Sub disablePageElements()

        ' Shows a beige WAIT in the result label and disables the four action buttons.
        ' enablePageElements turns the same buttons back on but does not touch this label's text,
        ' colour or visibility.
        lblRaederOptionsPageProgResult.ForeColor = Color.Beige
        lblRaederOptionsPageProgResult.Text = "WAIT..."
        lblRaederOptionsPageProgResult.Visible = True

        btnReaderOptionsPageInfoDataReq.Enabled = False
        btnReaderOptionsPageCommand.Enabled = False
        btnReaderOptionsPagePageExit.Enabled = False
        btnReaderOptionsPageResetMatrix.Enabled = False

    End Sub
    ' *******************************************************************************
    'enable page element 
    ' *******************************************************************************
    '
    Public Sub enablePageElements()

        btnReaderOptionsPageInfoDataReq.Enabled = True
        btnReaderOptionsPageResetMatrix.Enabled = True
        btnReaderOptionsPageCommand.Enabled = True
        btnReaderOptionsPagePageExit.Enabled = True
    End Sub

    ' *******************************************************************************
    ''button routine 
    ' *******************************************************************************
    Private Sub btnReaderOptionsPageInfoDataReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReaderOptionsPageInfoDataReq.Click
        readerOptionsPageInfoDataReq()
    End Sub
    '
    'avebus frmReaderOptionsPage routine data request procedure 
    '
    Public Sub readerOptionsPageInfoDataReq()
        ' The field must already hold an array, because Array.Clear reads its Length. Only the
        ' previous buffer is zeroed, since the field is then pointed at a newly built frame.
        Array.Clear(readerOptionsPageDataRequestFrame, 0, readerOptionsPageDataRequestFrame.Length)

        'request frame creation 
        readerOptionsPageDataRequestFrame = readerOptionsCreatePageInfoDataRequestFrame()

        'frmReaderOptionsPage data request sending 
        readerOptionsPageSendMessage(readerOptionsPageDataRequestFrame)

        'set timer 
        readerOptionsPageDataResponseWaitingFlag = True
        ' The flag is raised before the thread starts, so the first poll sees a pending request.
        ' The thread ends when the parser clears the flag on an accepted response, or when it
        ' times out.
        Dim Thread1 = New Thread(AddressOf _threadReaedOptionsPageDataResponseWaiting)
        Thread1.Start()

    End Sub
    '
    'avebus PROGRAMMING  PAGE data request frame creation 
    '
    Public Function readerOptionsCreatePageInfoDataRequestFrame() As Byte()
        ' Builds a 14-byte frame (indexes 0 to 13): a five-byte head, three selector bytes, the
        ' UABC destination in bytes 10 and 11, and the CRC in bytes 12 and 13.
        Dim dataRequestFrame(13) As Byte
        Dim LRC() As Byte
        'testata
        dataRequestFrame(0) = &H78      'header
        dataRequestFrame(1) = &HD      'Length
        ' The address label is parsed as hexadecimal, so "1F" gives 0x1F. The parser later
        ' compares this byte with the sender address emetA.
        dataRequestFrame(2) = Int32.Parse(lblReaderOptionsPageAveAddressValue.Text, NumberStyles.AllowHexSpecifier) 'destination Address
        dataRequestFrame(3) = &H1      'Command Code
        ' The type is shifted into the high nibble, so type "3" gives 0x30, and the value must be
        ' 0 to F to fit. The parser recovers it with (byte 4 And &HF0) >> 4 and compares it with
        ' the sender type emet.
        dataRequestFrame(4) = (Int32.Parse(frmMainMDI.details.lblTypeVal.Text, NumberStyles.AllowHexSpecifier) << 4)      'type in high bits
        ' end testata
        dataRequestFrame(5) = &H48     'common mode 
        dataRequestFrame(6) = &H49     'common mode  
        ' Byte 7 selects the operation: 0x4E for this request and 0x50 for the programming frame.
        ' Replies are told apart by the same position in the parser: 0x51 for an ACK, 0x31 or 0x4F
        ' for data.
        dataRequestFrame(7) = &H4E     'common mode  

        ' Bytes 8 and 9 stay zero. The parser compares bytes 9 and 10 of the reply with bytes 9
        ' and 10 of this frame, which are the zero byte and the UABC high byte.
        dataRequestFrame(8) = 0
        dataRequestFrame(9) = 0     'frmReaderOptionsPage common mode  
        ' The UABC label is split high byte first, so "1A2B" gives 0x1A in byte 10 and 0x2B in
        ' byte 11.
        dataRequestFrame(10) = Int32.Parse(lblReaderOptionsPageUabcValue.Text, NumberStyles.AllowHexSpecifier) >> 8 'destination VirtualBox address (UABC) high byte 
        dataRequestFrame(11) = Int32.Parse(lblReaderOptionsPageUabcValue.Text, NumberStyles.AllowHexSpecifier) And &HFF 'destination VirtualBox address (UABC) low byte

        ' The CRC is computed while bytes 12 and 13 are still zero, then written into them in the
        ' order crcCalc returns. Passing 0 as the second argument differs from the parser, which
        ' passes msgLen.
        LRC = SupportFunctionsClass.crcCalc(dataRequestFrame, 0)
        dataRequestFrame(dataRequestFrame.Length - 2) = LRC(0)
        dataRequestFrame(dataRequestFrame.Length - 1) = LRC(1)
        Return dataRequestFrame

    End Function
    '
    'avebus PROGRAMMING  page data RESPONSE  TIMEOUT -->thread 
    '
    Private Sub _threadReaedOptionsPageDataResponseWaiting()
        ' Each tick sleeps 100 ms and then increments timeoutCounter, a field shared with the
        ' ACK-waiting thread. The counter is reset on both exit paths, so the next wait starts
        ' from zero. With timerOverflow at 20, for example, the timeout fires on the 21st tick,
        ' about 2.1 s after the start.
        While True
            Thread.Sleep(100)
            timeoutCounter = timeoutCounter + 1
            ' The limit is tested before the flag, so in a tick where the limit is passed, the
            ' timeout is reported even if the response has just cleared the flag.
            If (timeoutCounter > timerOverflow) Then
                Console.WriteLine("FrmReadertOptionsPage: TimeOut READER OPTIONS PAGE DATA RESPONSE")
                readerOptionsPageDataResponseWaitingFlag = False
                ' Code 4 marks a data-response timeout, and code 3 is reported by the parser when
                ' the response is accepted.
                readerOptionsPageProgDrawResult(4)
                timeoutCounter = 0
                Exit While 'exit thread 
            End If
            ' Cleared by readerPageReceivedCheckAndParse once a data response passes all its
            ' checks.
            If readerOptionsPageDataResponseWaitingFlag = False Then 'ACK received 
                timeoutCounter = 0
                Exit While 'exit thread 

            End If
        End While
        Return
    End Sub
    ' *******************************************************************************
    ''button routine 
    ' *******************************************************************************
    Private Sub btnReaderOptionsPageCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReaderOptionsPageCommand.Click
        readerCommand()
    End Sub

    Public Sub readerCommand()

        ' Same pattern as the data request: zero the old buffer, build and send a new frame, raise
        ' the ACK flag, then start the waiting thread.
        Array.Clear(readerOptionsPageCommandFrame, 0, readerOptionsPageCommandFrame.Length)

        'command frame creation 
        readerOptionsPageCommandFrame = readerOptionsPageCommanFrame()

        'frmReaderOptionsPage command sending 
        readerOptionsPageSendMessage(readerOptionsPageCommandFrame)

        'set timer 
        readerOptionsPageAckWaitingFlag = True
        ' The parser compares the incoming ACK with readerOptionsPageCommandFrame, so that field
        ' must keep the sent frame until the ACK arrives or the wait times out.
        Dim Thread1 = New Thread(AddressOf _threadReaderOptionsPageAckWaiting)
        Thread1.Start()

    End Sub
    '
    'avebus PROGRAMMING  page data  
    '
    Public Function readerOptionsPageCommanFrame() As Byte()
        ' Builds a 32-byte frame. Bytes 0 to 11 repeat the data request's head and UABC layout
        ' with selector 0x50. Bytes 12 to 25 carry the packed page settings, bytes 26 to 29 are
        ' never assigned and go out as zero, and the CRC fills bytes 30 and 31.
        Dim dataRequestFrame(31) As Byte
        Dim LRC() As Byte
        'testata
        dataRequestFrame(0) = &H78      'header
        ' 0x1F (31) is one less than the 32-byte array, the same relation as 0x0D to the 14-byte
        ' request.
        dataRequestFrame(1) = &H1F      'Length
        dataRequestFrame(2) = Int32.Parse(lblReaderOptionsPageAveAddressValue.Text, NumberStyles.AllowHexSpecifier) 'destination Address
        dataRequestFrame(3) = &H1      'Command Code
        dataRequestFrame(4) = (Int32.Parse(frmMainMDI.details.lblTypeVal.Text, NumberStyles.AllowHexSpecifier) << 4)      'type in high bits
        ' end testata
        dataRequestFrame(5) = &H48     'common mode
        dataRequestFrame(6) = &H49     'common mode  
        dataRequestFrame(7) = &H50     'command PROGRAMMING

        dataRequestFrame(8) = 0
        dataRequestFrame(9) = 0     'virtualBox 00
        dataRequestFrame(10) = Int32.Parse(lblReaderOptionsPageUabcValue.Text, NumberStyles.AllowHexSpecifier) >> 8 'destination VirtualBox address (UABC)
        ' The lines below fill one even byte and the following odd byte for each of six groups, in
        ' order: CardPresence, BellOrCardExtracted, MsgOn, MsgOff, Input1 and Input2. In each even
        ' byte, the four Delay check boxes set bits 7 to 4 (128, 64, 32, 16), the Rel2 combo is
        ' shifted to bits 2 and 3, and the Rel1 combo sits in bits 0 and 1. For example, Rel1 and
        ' Com2 ticked, Rel2 = 2 and Rel1 = 1 give 128+16+8+1 = 153 (0x99).
        dataRequestFrame(11) = Int32.Parse(lblReaderOptionsPageUabcValue.Text, NumberStyles.AllowHexSpecifier) And &HFF 'destination VirtualBox address (UABC)

        'dataRequestFrame(12) comandM
        dataRequestFrame(12) = ((If(ckbDelayCartaPresenteRel1.Checked = True, 128, 0) _
                                 + If(ckbDelayCartaPresenteRel2.Checked = True, 64, 0) _
                                 + If(ckbDelayCartaPresenteAveCom1.Checked = True, 32, 0) _
                                 + If(ckbDelayCartaPresenteAveCom2.Checked = True, 16, 0) _
                                 + (cmbCardPresenceRel2.SelectedValue << 2) + (cmbCardPresenceRel1.SelectedValue)))


        'dataRequestframe(13 ) comandN
        dataRequestFrame(13) = ((cmbCardPresenceRemCom2.SelectedValue << 5) + (cmbCardPresenceRemCom1.SelectedValue << 2) + ((cmbCartaPresenteDelay.SelectedValue >> 2) << 1) + (If(ckbOspitePresCartaPresente.Checked = True, 1, 0)))

        'dataRequestFrame(14 ) comandP
        dataRequestFrame(14) = ((If(ckbDelayCampanelloRel1.Checked = True, 128, 0) _
                                 + If(ckbDelayCampanelloRel2.Checked = True, 64, 0) _
                                 + If(ckbDelayCampanelloAvebusCom1.Checked = True, 32, 0) _
                                 + If(ckbDelayCampanelloAvebusCom2.Checked = True, 16, 0) _
                                 + (cmbBellOrCardExtractedRel2.SelectedValue << 2) + (cmbBellOrCardExtractedRel1.SelectedValue)))

        'dataRequestFrame(15) comandQ
        dataRequestFrame(15) = ((cmbBellOrCardExtractedRemCom2.SelectedValue << 5) + (cmbBellOrCardExtractedRemCom1.SelectedValue << 2) + ((cmbCampanelloDelay.SelectedValue >> 2) << 1) + (If(ckbOspitePresCampanello.Checked = True, 1, 0)))

        'dataRequestFrame(16) comandR
        dataRequestFrame(16) = ((If(ckbDelayAveOnRel1.Checked = True, 128, 0) _
                                 + If(ckbDelayAveOnRel2.Checked = True, 64, 0) _
                                 + If(ckbDelayAveOnAvebusCom1.Checked = True, 32, 0) _
                                 + If(ckbDelayAveOnAvebusCom2.Checked = True, 16, 0) _
                                 + (cmbMsgOnRel2.SelectedValue << 2) + (cmbMsgOnRel1.SelectedValue)))

        'dataRequestFrame(17) comandS
        dataRequestFrame(17) = ((cmbMsgOnRemCom2.SelectedValue << 5) + (cmbMsgOnRemCom1.SelectedValue << 2) + ((cmbOspitePresAveOnDelay.SelectedValue >> 2) << 1) + (If(ckbOspitePresAveOn.Checked = True, 1, 0)))

        'dataRequestFrame(18) comandT
        dataRequestFrame(18) = ((If(ckbDelayAveOffRel1.Checked = True, 128, 0) _
                                 + If(ckbDelayAveOffRel2.Checked = True, 64, 0) _
                                 + If(ckbDelayAveOffAvebusCom1.Checked = True, 32, 0) _
                                 + If(ckbDelayOffAvebusCom2.Checked = True, 16, 0) _
                                 + (cmbMsgOffRel2.SelectedValue << 2) + (cmbMsgOffRel1.SelectedValue)))

        'dataRequestFrame(19) comandU
        dataRequestFrame(19) = ((cmbMsgOffRemCom2.SelectedValue << 5) + (cmbMsgOffRemCom1.SelectedValue << 2) + ((cmbOspitePresAveOffDelay.SelectedValue >> 2) << 1) + (If(ckbOspitePresAveOff.Checked = True, 1, 0)))

        'dataRequestFrame(20) comandV
        dataRequestFrame(20) = ((If(ckbDelayIn1Rel1.Checked = True, 128, 0) _
                                 + If(ckbDelayIn1Rel2.Checked = True, 64, 0) _
                                 + If(ckbDelayIn1AvebusCom1.Checked = True, 32, 0) _
                                 + If(ckbDelayIn1AvebusCom2.Checked = True, 16, 0) _
                                 + (cmbInput1Rel2.SelectedValue << 2) + (cmbInput1Rel1.SelectedValue)))

        'dataRequestFrame(21) comandW
        dataRequestFrame(21) = ((cmbInput1RemCom2.SelectedValue << 5) + (cmbInput1RemCom1.SelectedValue << 2) + ((cmbOspitePresIn1Delay.SelectedValue >> 2) << 1) + (If(ckbOspitePresIn1.Checked = True, 1, 0)))


        'dataRequestFrame(22) comandR
        dataRequestFrame(22) = ((If(ckbDelayIn2Rel1.Checked = True, 128, 0) _
                                 + If(ckbDelayIn2Rel2.Checked = True, 64, 0) _
                                 + If(ckbDelayIn2AvebusCom1.Checked = True, 32, 0) _
                                 + If(ckDelayIn2AvebusCom2.Checked = True, 16, 0) _
                                 + (cmbInput2Rel2.SelectedValue << 2) + (cmbInput2Rel1.SelectedValue)))

        'dataRequestFrame(23) comandW
        dataRequestFrame(23) = ((cmbInput2RemCom2.SelectedValue << 5) + (cmbInput2RemCom1.SelectedValue << 2) + ((cmbOspitePresIn2Delay.SelectedValue >> 2) << 1) + (If(ckbOspitePresIn2.Checked = True, 1, 0)))


        'dataRequestFrame(24) comandX
        dataRequestFrame(24) = (((cmbCartaPresenteDelay.SelectedValue And &H3) << 6) + ((cmbCampanelloDelay.SelectedValue And &H3) << 4) + ((cmbOspitePresAveOnDelay.SelectedValue And &H3) << 2) + (cmbOspitePresAveOffDelay.SelectedValue And &H3))

        'dataRequestFrame(25) comandY
        dataRequestFrame(25) = (((cmbOspitePresIn1Delay.SelectedValue And &H3) << 6) + ((cmbOspitePresIn2Delay.SelectedValue And &H3) << 4) + If(ckbIgnoraOspiteRel1.Checked = True, &H8, 0) + If(ckbIgnoraOspiteRel2.Checked = True, &H4, 0) + _
                                                                                                 If(ckbIgnoraOspiteAveCom1.Checked = True, &H2, 0) + If(ckbIgnoraOspiteAveCom2.Checked = True, &H1, 0))

        ' In each odd byte, RemCom2 << 5 takes bits 5 to 7, RemCom1 << 2 takes bits 2 to 4, the
        ' group's delay >> 2 goes to bit 1, and the Ospite check box sets bit 0. The delay's two
        ' low bits go to byte 24 or 25 instead. For example, cmbCartaPresenteDelay = 6 sets bit 1
        ' of byte 13 (6 >> 2 = 1), and 6 And 3 = 2 becomes 0x80 in byte 24. Fields are added, not
        ' ORed, so values outside their bit range spill into neighbouring fields. SelectedValue
        ' must be numeric, and each sum must stay within 0 to 255 to fit a byte.
        LRC = SupportFunctionsClass.crcCalc(dataRequestFrame, 0)
        ' The CRC covers the whole frame while its last two bytes are still zero, as in the data
        ' request.
        dataRequestFrame(dataRequestFrame.Length - 2) = LRC(0)
        dataRequestFrame(dataRequestFrame.Length - 1) = LRC(1)

        Return dataRequestFrame
    End Function

    '
    'avebus PROGRAMMING  page ACK  timminng thread 
    '
    '
    Private Sub _threadReaderOptionsPageAckWaiting()
        ' Works like the data-response thread and shares the same timeoutCounter, but reports code
        ' 1 on timeout. An accepted ACK is reported as 0 by the parser.
        While True
            Thread.Sleep(100)
            timeoutCounter = timeoutCounter + 1
            If (timeoutCounter > timerOverflow) Then
                Console.WriteLine("frmReaderOptionsPage: TimeOut READER ACKNOWLEDGE")
                readerOptionsPageAckWaitingFlag = False
                readerOptionsPageProgDrawResult(1)
                timeoutCounter = 0
                Exit While 'exit thread 
            End If
            If readerOptionsPageAckWaitingFlag = False Then 'ACK received 
                timeoutCounter = 0
                Exit While 'exit thread 
            End If
        End While
        Return
    End Sub

    '
    'avebus READER OPTIONS received frame parsing 
    '
    Public Sub readerPageReceivedCheckAndParse(StructAveMsg As frmMainMDI.StructAveMsg)

        ' Checks the CRC first, then dispatches on byte 7. A 0x51 ACK is matched against the last
        ' command frame, and a 0x31 or 0x4F response against the last data request. Other
        ' selectors are dropped. A reply is accepted only while its waiting flag is set, and any
        ' failed check just logs and returns, so the waiting thread eventually reports a timeout.
        Dim crcCalc() As Byte
        Dim crcRx(1) As Byte
        Dim readerOptionsPageAckPayloadCopy() As Byte
        Dim readerOptionsPageReceivedPayloadCopy() As Byte
        Dim readerOptionsPageDataRequestUabcCopy() As Byte
        Dim readerOptionsPageDataResponseUabcCopy() As Byte
        Dim readerOptionsPageAckUabcCopy() As Byte
        ' The received CRC is taken as the last two bytes within msgLen, so msgLen must be at
        ' least 2 and no larger than dataBytes.
        crcRx(0) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 2)
        crcRx(1) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 1)

        'crc
        crcCalc = SupportFunctionsClass.crcCalc(StructAveMsg.dataBytes, StructAveMsg.msgLen)
        If (SupportFunctionsClass.byteArrayEqualCheck(crcRx, crcCalc) = False) Then
            Console.WriteLine("frmReaderOptionsPage: CRC error ")
            Return
        End If

        Select Case (StructAveMsg.dataBytes(7)) 'common mode 
            Case &H51   'ACK READER 
                ' An ACK is processed only while readerCommand's wait is still pending. After a
                ' timeout or an earlier acceptance, the flag is False and the ACK is only logged.
                If readerOptionsPageAckWaitingFlag Then
                    Console.WriteLine("frmReaderOptionsPage: READER OPTIONS PAGE ACKNOWLEDGE received ")
                    'plausib check
                    If (readerOptionsPageCommandFrame(2) <> StructAveMsg.emetA) Then
                        Console.WriteLine("frmReaderOptionsPage: Avebus Address incoerence.Message received from another addres")
                        Return
                    End If
                    ' The sender type must equal the high nibble that the frame builder shifted
                    ' into byte 4.
                    If ((readerOptionsPageCommandFrame(4) And &HF0) >> 4) <> (StructAveMsg.emet) Then
                        Console.WriteLine("frmReaderOptionsPage: Avebus Address incoerence.Message received from another type")
                        Return
                    End If
                    ' Two-byte copies let byteArrayEqualCheck compare bytes 9 and 10 of the ACK
                    ' with bytes 9 and 10 of the sent frame.
                    ReDim readerOptionsPageAckUabcCopy(1)

                    ReDim readerOptionsPageDataRequestUabcCopy(1)

                    readerOptionsPageAckUabcCopy(0) = StructAveMsg.dataBytes(9)
                    readerOptionsPageAckUabcCopy(1) = StructAveMsg.dataBytes(10)

                    readerOptionsPageDataRequestUabcCopy(0) = readerOptionsPageCommandFrame(9)
                    readerOptionsPageDataRequestUabcCopy(1) = readerOptionsPageCommandFrame(10)
                    'plausib check Uabc

                    If (SupportFunctionsClass.byteArrayEqualCheck(readerOptionsPageAckUabcCopy, readerOptionsPageDataRequestUabcCopy) = False) Then
                        Console.WriteLine("frmReaderOptionsPage: UABC error   ")
                        Return
                    End If

                    'ack payload coerence check 
                    ReDim readerOptionsPageReceivedPayloadCopy(16)
                    ReDim readerOptionsPageAckPayloadCopy(16)

                    ' Only 13 bytes from index 11 are copied, so indexes 11-23 are compared. The
                    ' other four entries stay zero in both 17-byte copies and always match.
                    Array.Copy(readerOptionsPageCommandFrame, 11, readerOptionsPageAckPayloadCopy, 0, 13)
                    ' Bytes 24 and 25, which hold the delay low bits and the Ignora flags, lie
                    ' outside the compared range.
                    Array.Copy(StructAveMsg.dataBytes, 11, readerOptionsPageReceivedPayloadCopy, 0, 13)
                    If (SupportFunctionsClass.byteArrayEqualCheck(readerOptionsPageAckPayloadCopy, readerOptionsPageReceivedPayloadCopy) = False) Then
                        Console.WriteLine("frmReaderOptionsPage: Payload coerence error")
                        Return
                    End If

                    'if everything OK on received ACK
                    readerOptionsPageAckWaitingFlag = False  'stop time 
                    ' Clearing the flag makes the ACK thread exit on its next tick. Code 0 then
                    ' reports success.
                    readerOptionsPageProgDrawResult(0)

                Else
                    Console.WriteLine("frmReaderOptionsPage: unexpected frmReaderOptionsPage ACKNOWLEDGE received ")
                End If

            Case &H31, &H4F   'extended matrix 

                ' Visibility is switched before the waiting flag is checked, so any 0x31 or 0x4F
                ' frame with a good CRC changes it, even one that is not expected. BeginInvoke
                ' queues the delegate on the form's UI thread and returns at once.
                If (StructAveMsg.dataBytes(7) = &H4F) Then
                    Me.BeginInvoke(extendedMatrixInvisible_Delegate)
                Else
                    Me.BeginInvoke(extendedMatrixVisible_Delegate)

                End If
                If readerOptionsPageDataResponseWaitingFlag Then
                    Console.WriteLine("frmReaderOptionsPage: frmReaderOptionsPage DATA RESPONSE received ")
                    'plausib check
                    If (readerOptionsPageDataRequestFrame(2) <> StructAveMsg.emetA) Then
                        Console.WriteLine("frmReaderOptionsPage: Avebus Address incoerence.Message received from another address")
                        Return
                    End If


                    ' VB And binds tighter than Or, so the condition is byte 9 = 0 and (byte 10 is
                    ' 0x35, or 0x36, or 0x30 while the device reports "4" functions). Both
                    ' operators evaluate every operand. When the condition holds, the type check
                    ' is skipped. For example, byte 10 = 0x30 with any other function count still
                    ' runs the type check.
                    If ((StructAveMsg.dataBytes(9) = &H0) And (StructAveMsg.dataBytes(10) = &H35 Or StructAveMsg.dataBytes(10) = &H36 Or StructAveMsg.dataBytes(10) = &H30 And frmMainMDI.getNumberOfFuntionForThisDevice = "4")) Then
                        'this distinguis response with ack  
                    Else
                        If ((readerOptionsPageDataRequestFrame(4) And &HF0) >> 4) <> (StructAveMsg.emet) Then       'ckeck for res
                            Console.WriteLine("frmReaderOptionsPage: Avebus Address incoerence.Message received from another type")
                            Return
                        End If
                    End If


                    ' Same UABC comparison as for the ACK, using bytes 9 and 10 of the reply and
                    ' of the data request frame.
                    ReDim readerOptionsPageDataResponseUabcCopy(1)

                    ReDim readerOptionsPageDataRequestUabcCopy(1)

                    readerOptionsPageDataResponseUabcCopy(0) = StructAveMsg.dataBytes(9)
                    readerOptionsPageDataResponseUabcCopy(1) = StructAveMsg.dataBytes(10)

                    readerOptionsPageDataRequestUabcCopy(0) = readerOptionsPageDataRequestFrame(9)
                    readerOptionsPageDataRequestUabcCopy(1) = readerOptionsPageDataRequestFrame(10)
                    'plausib check Uabc

                    If (SupportFunctionsClass.byteArrayEqualCheck(readerOptionsPageDataResponseUabcCopy, readerOptionsPageDataRequestUabcCopy) = False) Then
                        Console.WriteLine("frmReaderOptionsPage: UABC error   ")
                        Return
                    End If

                    'READER info frmReaderOptionsPage RESPONSE 
                    'stop time 
                    readerOptionsPageDataResponseWaitingFlag = False
                    ' The page is filled from the reply only after every check has passed. Code 3
                    ' then reports a successful read.
                    readerOptionsPageFillPage(StructAveMsg)
                    readerOptionsPageProgDrawResult(3)
                Else
                    Console.WriteLine("frmReaderOptionsPage: unexpected ROUTINE DATA RESPONSE  received ")
                End If

            ' Frames with any other selector are ignored, even when their CRC is valid.
            Case Else
                Return
        End Select
    End Sub

End Class
