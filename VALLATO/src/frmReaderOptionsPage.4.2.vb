' Reads and programs a reader's relay and remote-command options over a serial bus. The request
' and program buttons build a fixed-size frame from the address, type and UABC labels, and for
' programming also from the option combo boxes. The frame gets a CRC and is sent with every byte
' bit-inverted through frmMainMDI.BRALANOR232_Write while the page controls are disabled. A
' background thread then checks a waiting flag every 100 ms, counting on the shared
' timeoutCounter. It stops when readerPageReceivedCheckAndParse clears the flag on a matching
' reply, or when the count passes timerOverflow. Either way readerOptionsPageProgDrawResult shows
' the outcome and re-enables the page, and a data reply also refills the combo boxes.
Option Explicit On
Imports System.Threading

Partial Public Class frmReaderOptionsPage
    Inherits System.Windows.Forms.Form

    ' --------------------------------------------
    Enum readerOptionsPageResult As Byte
        ''' <summary>
        ''' Outcome codes passed to readerOptionsPageProgDrawResult, which picks the label text and
        ''' colour from them. WAIT changes no label but still re-enables the page.
        ''' </summary>
        PRG_OK = &H0
        PRG_TIMEOUT = &H1
        WAIT = &H2
        REQ_OK = &H3
        REQ_TIMEOUT = &H4
        SET_TIME_OK = &H5
    End Enum


    ' ========================================================================================
    '   ROUTINES (used to Disable or Enable the frmReaderOptionsPage ELEMENTS)
    ' ========================================================================================

    Public Sub disablePageElements()

        ' set Up fonts
        lblRaederOptionsPageProgResult.ForeColor = Color.Beige
        ' readerOptionsPageSendMessage calls this before every send. The controls stay disabled
        ' until readerOptionsPageProgDrawResult runs enablePageElements, so the buttons can start
        ' only one request or program exchange at a time.
        lblRaederOptionsPageProgResult.Text = "WAIT..."
        lblRaederOptionsPageProgResult.Visible = True

        btnReaderOptionsPageInfoDataReq.Enabled = False
        btnReaderOptionsPageCommand.Enabled = False
        btnReaderOptionsPagePageExit.Enabled = False
        btnReaderOptionsPageResetMatrix.Enabled = False

        GroupBox2.Enabled = False

    End Sub

    ''' <summary>
    ''' Undoes disablePageElements for the four buttons and GroupBox2 but leaves the result label as
    ''' the last drawn result set it.
    ''' </summary>
    Public Sub enablePageElements()

        btnReaderOptionsPageInfoDataReq.Enabled = True
        btnReaderOptionsPageResetMatrix.Enabled = True
        btnReaderOptionsPageCommand.Enabled = True
        btnReaderOptionsPagePageExit.Enabled = True
        GroupBox2.Enabled = True

    End Sub

    ' ========================================================================================
    '   ROUTINES (used to manage the ROUTINE DATA REQUEST command)
    ' ========================================================================================

    ' flag of waiting ack response 

    ' flag of waiting Data response 

    ' timeout Counter 

    ' -----------------------------------------
    ' Info Data REQUEST command
    ' -----------------------------------------
    Private Sub btnReaderOptionsPageInfoDataReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReaderOptionsPageInfoDataReq.Click
        readerOptionsPageInfoDataReq()
    End Sub

    ''' <summary>
    ''' Sends the data request and starts the reply watcher. The field
    ''' readerOptionsPageDataRequestFrame must already hold an array, since Array.Clear throws on
    ''' Nothing. It must also keep the sent frame, because the reply handler checks the address,
    ''' type and UABC bytes against it.
    ''' </summary>
    Public Sub readerOptionsPageInfoDataReq()

        System.Array.Clear(readerOptionsPageDataRequestFrame, 0, readerOptionsPageDataRequestFrame.Length)
        ' Build the command frame message
        '-----------------------------------------
        readerOptionsPageDataRequestFrame = readerOptionsCreatePageInfoDataRequestFrame()
        ' -----------------------------------------
        ' Send of the command
        ' -----------------------------------------
        readerOptionsPageSendMessage(readerOptionsPageDataRequestFrame)
        ' -----------------------------------------
        ' Thread for the wating of response: init the Timeout counter
        ' -----------------------------------------
        readerOptionsPageDataResponseWaitingFlag = True
        ' The flag is set after the send and before the thread starts. The thread ends as soon as
        ' the reply handler sets the flag back to False.
        Dim thread_Waiting As New System.Threading.Thread(AddressOf _threadReaedOptionsPageDataResponseWaiting)
        thread_Waiting.Start()

    End Sub
    ' --------------------------------------------------------------
    ' Routines for creating READER OPTIONS PAGE DATA REQUEST FRAME
    ' --------------------------------------------------------------
    Public Function readerOptionsCreatePageInfoDataRequestFrame() As Byte()
        ' Builds a 14-byte frame (indices 0 to 13). The length byte 0x0D equals its highest index,
        ' and the CRC goes in the last two bytes, 12 and 13.
        Dim _crc As Byte()
        Dim _comandFrame(13) As Byte

        ' STX
        _comandFrame(0) = &H78
        _comandFrame(1) = &HD
        ' Avebus address 
        _comandFrame(2) = Integer.Parse(lblReaderOptionsPageAveAddressValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier)
        ' TELECOMANDO Type                  
        _comandFrame(3) = &H1
        ' MASTER type 
        _comandFrame(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, System.Globalization.NumberStyles.AllowHexSpecifier) << 4
        ' Command code : HPI ROUTINE DATA REQUEST 
        _comandFrame(5) = &H48
        ' The byte at index 7 (0x4E) is the code that sets this frame apart from the program
        ' frame, which carries 0x50 there. The data reply the handler accepts carries 0x4F at the
        ' same index.
        _comandFrame(6) = &H49
        _comandFrame(7) = &H4E
        _comandFrame(8) = &H0
        _comandFrame(9) = &H0   'Extension
        ' Peripherals number
        _comandFrame(10) = Integer.Parse(lblReaderOptionsPageUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ' The UABC label is parsed as hex and split big-endian: "0135" gives 0x01 in byte 10 and
        ' 0x35 in byte 11. Above 0xFFFF the high part passes 255 and the implicit Byte conversion
        ' throws OverflowException. The same happens for an address above 0xFF or a type above
        ' 0xF, whose shift by 4 passes 255. Non-hex label text throws FormatException.
        _comandFrame(11) = Integer.Parse(lblReaderOptionsPageUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ' calc cecksumm CRC 16	 
        _crc = SupportFunctionsClass.crcCalc(_comandFrame, 0)
        ' crcCalc is given the whole array with 0 as its second argument while the two CRC slots
        ' are still zero. Its two result bytes are stored in the order returned.
        _comandFrame(_comandFrame.Length - 2) = _crc(0)
        _comandFrame(_comandFrame.Length - 1) = _crc(1)

        Return _comandFrame

    End Function
    ' -------------------------------------------------------
    ' Command frame response wait
    ' -------------------------------------------------------
    Private Sub _threadReaedOptionsPageDataResponseWaiting()

        Do While True

            ' Each pass sleeps 100 ms and adds one to timeoutCounter, so the wait gives up after
            ' timerOverflow + 1 passes. With timerOverflow at 30, for example, that is about 3.1
            ' s. _threadReaderOptionsPageAckWaiting uses the same counter field, and both exits
            ' reset it to 0 so the next wait starts from zero.
            Thread.Sleep(100)
            timeoutCounter = timeoutCounter + 1

            'There are one problem
            If timeoutCounter > timerOverflow Then
                ' The flag is cleared before the Invoke, so a reply arriving after the timeout
                ' falls into the handler's unexpected branch instead of being accepted. Me.Invoke
                ' runs the drawing on the form's UI thread and blocks this worker until it
                ' finishes.
                Console.WriteLine("FrmReadertOptionsPage: TimeOut READER OPTIONS PAGE DATA RESPONSE")
                ' Reset waiting flag
                readerOptionsPageDataResponseWaitingFlag = False
                ' Draw the result at Timeout
                Me.Invoke(New MethodInvoker(Sub() readerOptionsPageProgDrawResult(readerOptionsPageResult.REQ_TIMEOUT)))
                ' Stop the timer
                timeoutCounter = 0
                Exit Sub

            End If

            ' All is ok 
            If readerOptionsPageDataResponseWaitingFlag = False Then
                ' Reached when readerPageReceivedCheckAndParse has accepted the data reply. That
                ' handler already drew REQ_OK, so this thread only resets the counter.
                timeoutCounter = 0
                Exit Sub
            End If

        Loop

    End Sub

    ' ========================================================================================
    '   ROUTINES (used to manage the PROGRAM command)
    ' ========================================================================================

    Private Sub btnReaderOptionsPageCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReaderOptionsPageCommand.Click
        readerCommand()
    End Sub

    ''' <summary>
    ''' Same send-and-wait pattern as readerOptionsPageInfoDataReq, but with the program frame.
    ''' readerOptionsPageCommandFrame must already hold an array, and it keeps the sent frame for
    ''' the acknowledge checks.
    ''' </summary>
    Public Sub readerCommand()

        ' Build the 
        ' -------------------------------
        System.Array.Clear(readerOptionsPageCommandFrame, 0, readerOptionsPageCommandFrame.Length)
        readerOptionsPageCommandFrame = readerOptionsPageCommanFrame()

        ' Send of the command
        '-------------------------------
        readerOptionsPageSendMessage(readerOptionsPageCommandFrame)
        ' Thread for the wating of acknowledge 
        '----------------------------------
        readerOptionsPageAckWaitingFlag = True
        Dim thread_Waiting As New System.Threading.Thread(AddressOf _threadReaderOptionsPageAckWaiting)
        thread_Waiting.Start()

    End Sub

    ' --------------------------------------------------------------
    ' Routines for creating READER OPTIONS PAGE COMMAND FRAME
    ' --------------------------------------------------------------
    Public Function readerOptionsPageCommanFrame() As Byte()
        ' Builds a 32-byte frame (indices 0 to 31) with length byte 31. Bytes 2 to 11 are laid out
        ' as in the data request except the code at index 7, and the payload fills bytes 12 to 23.
        ' Bytes 24 to 29 stay zero and the CRC fills bytes 30 and 31. The same parse overflow and
        ' format exceptions as in the data request apply.
        Dim _crc As Byte()
        Dim _comandFrame(31) As Byte
        ' STX
        _comandFrame(0) = &H78
        ' Lenght
        _comandFrame(1) = 31  '0x1F
        ' AvebusAddress
        _comandFrame(2) = Integer.Parse(lblReaderOptionsPageAveAddressValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier)
        ' TELECOMANDO type
        _comandFrame(3) = &H1
        ' HPI TYPE
        _comandFrame(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, System.Globalization.NumberStyles.AllowHexSpecifier) << 4
        ' COMMAND type
        _comandFrame(5) = &H48
        _comandFrame(6) = &H49
        _comandFrame(7) = &H50
        ' EXT
        _comandFrame(8) = &H0
        _comandFrame(9) = &H0
        ' PERIMETER UABCHI
        _comandFrame(10) = Integer.Parse(lblReaderOptionsPageUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) >> 8
        _comandFrame(11) = Integer.Parse(lblReaderOptionsPageUabcValue.Text, System.Globalization.NumberStyles.AllowHexSpecifier) And &HFF

        ' PAYLOAD
        _comandFrame(12) = (cmbCardPresenceRel2.SelectedValue << 2) + cmbCardPresenceRel1.SelectedValue
        ' Each option row fills two payload bytes. The first holds Rel1 in bits 0-1 and Rel2 in
        ' bits 2-3; the second holds RemCom1 in bits 2-4 and RemCom2 in bits 5-7. For example,
        ' Rel1 = 1 and Rel2 = 2 give 2<<2 + 1 = 9, and RemCom1 = 3 and RemCom2 = 4 give 128 + 12 =
        ' 140. The SelectedValue objects are combined late-bound, so a value wider than its field
        ' spills into the next one. A sum above 255 throws OverflowException when stored as Byte.
        _comandFrame(13) = (cmbCardPresenceRemCom2.SelectedValue << 5) + (cmbCardPresenceRemCom1.SelectedValue << 2)

        ' The row order must match readerOptionsPageFillPage: card presence,
        ' bell-or-card-extracted, message on, message off, input 1, input 2, at byte pairs 12/13
        ' to 22/23.
        _comandFrame(14) = (cmbBellOrCardExtractedRel2.SelectedValue << 2) + cmbBellOrCardExtractedRel1.SelectedValue
        _comandFrame(15) = (cmbBellOrCardExtractedRemCom2.SelectedValue << 5) + (cmbBellOrCardExtractedRemCom1.SelectedValue << 2)

        _comandFrame(16) = (cmbMsgOnRel2.SelectedValue << 2) + cmbMsgOnRel1.SelectedValue
        _comandFrame(17) = (cmbMsgOnRemCom2.SelectedValue << 5) + (cmbMsgOnRemCom1.SelectedValue << 2)

        _comandFrame(18) = (cmbMsgOffRel2.SelectedValue << 2) + cmbMsgOffRel1.SelectedValue
        _comandFrame(19) = (cmbMsgOffRemCom2.SelectedValue << 5) + (cmbMsgOffRemCom1.SelectedValue << 2)

        _comandFrame(20) = (cmbInput1Rel2.SelectedValue << 2) + cmbInput1Rel1.SelectedValue
        _comandFrame(21) = (cmbInput1RemCom2.SelectedValue << 5) + (cmbInput1RemCom1.SelectedValue << 2)

        _comandFrame(22) = (cmbInput2Rel2.SelectedValue << 2) + cmbInput2Rel1.SelectedValue
        _comandFrame(23) = (cmbInput2RemCom2.SelectedValue << 5) + (cmbInput2RemCom1.SelectedValue << 2)


        ' crc calculation and frame completing
        _crc = SupportFunctionsClass.crcCalc(_comandFrame, 0)
        ' As in the data request frame, crcCalc runs over the array while the two final bytes are
        ' still zero, then those bytes receive its result.
        _comandFrame(_comandFrame.Length - 2) = _crc(0)
        _comandFrame(_comandFrame.Length - 1) = _crc(1)

        Return _comandFrame

    End Function
    ' -------------------------------------------------------
    ' Command frame acknowledge wait
    ' -------------------------------------------------------
    Private Sub _threadReaderOptionsPageAckWaiting()

        Do While True

            ' Same 100 ms polling on the same timeoutCounter as the data wait. Here the
            ' acknowledge branch of readerPageReceivedCheckAndParse clears the flag. A rejected
            ' acknowledge (CRC, address, type, UABC or payload mismatch) leaves the flag set, so
            ' this loop later reports PRG_TIMEOUT and re-enables the page.
            Thread.Sleep(100)
            timeoutCounter = timeoutCounter + 1

            'There are one problem
            If timeoutCounter > timerOverflow Then
                ' PRG_TIMEOUT shows the red program timeout text and, like every drawn result,
                ' re-enables the page controls.
                Console.WriteLine("frmReaderOptionsPage: TimeOut READER ACKNOWLEDGE")
                ' Reset waiting flag
                readerOptionsPageAckWaitingFlag = False
                ' Draw the result at Timeout
                '-----------------------------------
                Me.Invoke(New MethodInvoker(Sub() readerOptionsPageProgDrawResult(readerOptionsPageResult.PRG_TIMEOUT)))
                ' Stop the timer
                timeoutCounter = 0
                Exit Sub

            End If

            ' acknowledge received all is ok
            'the flag is reset from the information screener 
            '-----------------------------------------
            If readerOptionsPageAckWaitingFlag = False Then
                ' The handler has already drawn PRG_OK, which also hid the page, so this thread
                ' only resets the counter.
                timeoutCounter = 0
                Exit Sub
            End If

        Loop

    End Sub

    ' ========================================================================================
    '   ROUTINES for Rx messages manage
    ' ========================================================================================

    Public Sub readerPageReceivedCheckAndParse(ByVal StructAveMsg As frmMainMDI.StructAveMsg)

        ' Validates a received bus message and routes it by the code at dataBytes(7). 0x51 is
        ' handled as the acknowledge of the program frame and 0x4F as the data reply; each is one
        ' above the code its sent frame carries at index 7 (0x50 and 0x4E). A reply is accepted
        ' only while its waiting flag is set. A failed check logs and returns without drawing,
        ' leaving the waiting thread to time out, and any other code is ignored.
        Dim _receivedCRC(1) As Byte
        Dim _calculatedCRC(1) As Byte

        ' find CRC in received buffer. In the response frames the CRC is in the last 2 position
        _receivedCRC(0) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 2)
        ' The received CRC comes from indexes msgLen - 2 and msgLen - 1, so msgLen must be at
        ' least 2 and no larger than dataBytes. crcCalc is given msgLen here, where the send paths
        ' pass 0.
        _receivedCRC(1) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 1)

        ' calc control checksumm 16: CRC validation. In the response frames the CRC is in the last 2 position
        _calculatedCRC = SupportFunctionsClass.crcCalc(StructAveMsg.dataBytes, StructAveMsg.msgLen)

        ' CRC validation
        '---------------
        If SupportFunctionsClass.byteArrayEqualCheck(_receivedCRC, _calculatedCRC) = False Then
            Console.WriteLine("frmReaderOptionsPage: CRC error ")
            Exit Sub
        End If

        ' ----------------------------------------------------
        Select Case StructAveMsg.dataBytes(7)
            Case &H51

                'Acknowlage ROUTINE programmation command 
                If readerOptionsPageAckWaitingFlag = True Then

                    ' The address test parses as (frame(2) = emetA) = False, so it is true when
                    ' the sender address differs from byte 2 of the sent frame. The type test
                    ' takes the high nibble back out of byte 4 (0x30 >> 4 = 3, for example) and
                    ' compares it with emet.
                    Console.WriteLine("frmReaderOptionsPage: READER OPTIONS PAGE ACKNOWLEDGE received ")
                    ' integrity Addresse control
                    If readerOptionsPageCommandFrame(2) = StructAveMsg.emetA = False Then
                        Console.WriteLine("frmReaderOptionsPage: Avebus Address incoerence.Message received from another addres")
                        Exit Sub
                    End If
                    ' integrity Type control	
                    If (readerOptionsPageCommandFrame(4) And &HF0) >> 4 <> StructAveMsg.emet Then
                        Console.WriteLine("frmReaderOptionsPage: Avebus Address incoerence.Message received from another type")
                        Exit Sub
                    End If
                    ' integrity UABC control	
                    Dim _rxUabc(1) As Byte
                    Dim _txUabc(1) As Byte

                    _rxUabc(0) = StructAveMsg.dataBytes(9)
                    _rxUabc(1) = StructAveMsg.dataBytes(10)
                    _txUabc(0) = readerOptionsPageCommandFrame(9)
                    _txUabc(1) = readerOptionsPageCommandFrame(10)

                    If SupportFunctionsClass.byteArrayEqualCheck(_rxUabc, _txUabc) = False Then
                        Console.WriteLine("frmReaderOptionsPage: UABC error   ")
                        Exit Sub
                    End If

                    ' integrity payload control	
                    ' PAYLOADs copy from Frames
                    Dim _rxPayload(16) As Byte
                    Dim _txPayload(16) As Byte

                    ' Only bytes 11 through 23 of each frame are compared. The last four bytes of
                    ' both 17-byte arrays stay zero and always match.
                    Array.Copy(readerOptionsPageCommandFrame, 11, _txPayload, 0, 13)
                    Array.Copy(StructAveMsg.dataBytes, 11, _rxPayload, 0, 13)

                    If SupportFunctionsClass.byteArrayEqualCheck(_txPayload, _rxPayload) = False Then
                        Console.WriteLine("frmReaderOptionsPage: Payload coerence error")
                        Exit Sub
                    End If
                    ' ----------------------------------------------------------------
                    ' received all - draw result
                    ' reset waiting flag
                    readerOptionsPageAckWaitingFlag = False
                    ' The flag is cleared before drawing, so the ack waiting thread sees False on
                    ' its next pass and exits without reporting a timeout. PRG_OK also hides the
                    ' page through closeReaderPage.
                    readerOptionsPageProgDrawResult(readerOptionsPageResult.PRG_OK)
                Else
                    Console.WriteLine("frmReaderOptionsPage: unexpected THERMO IOT OPTIONS PAGE ACKNOWLEDGE received ")
                End If

                ' -----------------------------------------------
            Case &H4F
                ' 0x4F.4F: INFO DATA Response 
                ' --------------------------------
                If readerOptionsPageDataResponseWaitingFlag = True Then
                    ' The address test works as in the acknowledge branch and compares emetA with
                    ' byte 2 of the sent request frame.
                    Console.WriteLine("frmReaderOptionsPage: THERMO IOT OPTIONS PAGE DATA RESPONSE received ")
                    ' integrity Addresse control
                    If readerOptionsPageDataRequestFrame(2) = StructAveMsg.emetA = False Then
                        Console.WriteLine("frmReaderOptionsPage: Avebus Address incoerence.Message received from another address")
                        Exit Sub
                    End If

                    ' The PAGE Reply shall comes only from 
                    '--------------------------------------
                    If Not (StructAveMsg.dataBytes(9) = &H0 And (StructAveMsg.dataBytes(10) = &H35 Or _
                                                                 StructAveMsg.dataBytes(10) = &H36 Or _
                                                                (StructAveMsg.dataBytes(10) = &H30 And _
                                                                frmMainMDI.getNumberOfFuntionForThisDevice = "4"))) Then

                        ' The type check runs only when reply bytes 9 and 10 are not 0x00 followed
                        ' by 0x35 or 0x36. It is also skipped for 0x00 followed by 0x30 while
                        ' frmMainMDI.getNumberOfFuntionForThisDevice returns "4". VB And and Or do
                        ' not short-circuit, so that function is called on every data reply that
                        ' reaches the test.
                        If (readerOptionsPageDataRequestFrame(4) And &HF0) >> 4 <> StructAveMsg.emet Then
                            Console.WriteLine("frmReaderOptionsPage: Avebus Address incoerence.Message received from another type")
                            Exit Sub
                        End If

                    End If
                    ' integrity UABC control	
                    Dim _rxUabc(1) As Byte
                    Dim _txUabc(1) As Byte
                    _rxUabc(0) = StructAveMsg.dataBytes(9)
                    _rxUabc(1) = StructAveMsg.dataBytes(10)
                    _txUabc(0) = readerOptionsPageDataRequestFrame(9)
                    _txUabc(1) = readerOptionsPageDataRequestFrame(10)

                    If SupportFunctionsClass.byteArrayEqualCheck(_rxUabc, _txUabc) = False Then
                        Console.WriteLine("frmReaderOptionsPage: UABC error   ")
                        Exit Sub
                    End If
                    ' fill all thermo IOT token all data
                    readerOptionsPageDataResponseWaitingFlag = False
                    ' update data
                    readerOptionsPageFillPage(StructAveMsg)
                    ' readerOptionsPageFillPage runs before REQ_OK is drawn, so the combo boxes
                    ' show the reader's values by the time the page is re-enabled. The accepted
                    ' reply must therefore hold at least bytes 12 to 23.
                    readerOptionsPageProgDrawResult(readerOptionsPageResult.REQ_OK)
                Else
                    Console.WriteLine("frmReaderOptionsPage: unexpected ROUTINE DATA RESPONSE  received ")
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Decodes payload bytes 12 to 23 into the 24 combo boxes, reversing the packing in
    ''' readerOptionsPageCommanFrame. Byte 9 gives Rel1 = 9 And 3 = 1 and Rel2 = (9 &gt;&gt; 2) And
    ''' 3 = 2. Byte 140 gives RemCom1 = (140 &gt;&gt; 2) And 7 = 3 and RemCom2 = (140 &gt;&gt; 5)
    ''' And 7 = 4. Bits 0 and 1 of the second byte of each pair are not read.
    ''' </summary>
    Private Sub readerOptionsPageFillPage(ByVal StructAveMsg As frmMainMDI.StructAveMsg)

        cmbCardPresenceRel1.SelectedValue = StructAveMsg.dataBytes(12) And &H3I
        cmbCardPresenceRel2.SelectedValue = (StructAveMsg.dataBytes(12) >> 2) And &H3I
        cmbCardPresenceRemCom1.SelectedValue = (StructAveMsg.dataBytes(13) >> 2) And &H7I
        cmbCardPresenceRemCom2.SelectedValue = (StructAveMsg.dataBytes(13) >> 5) And &H7I

        cmbBellOrCardExtractedRel1.SelectedValue = StructAveMsg.dataBytes(14) And &H3I
        cmbBellOrCardExtractedRel2.SelectedValue = (StructAveMsg.dataBytes(14) >> 2) And &H3I
        cmbBellOrCardExtractedRemCom1.SelectedValue = (StructAveMsg.dataBytes(15) >> 2) And &H7I
        cmbBellOrCardExtractedRemCom2.SelectedValue = (StructAveMsg.dataBytes(15) >> 5) And &H7I

        cmbMsgOnRel1.SelectedValue = StructAveMsg.dataBytes(16) And &H3I
        cmbMsgOnRel2.SelectedValue = (StructAveMsg.dataBytes(16) >> 2) And &H3I
        cmbMsgOnRemCom1.SelectedValue = (StructAveMsg.dataBytes(17) >> 2) And &H7I
        cmbMsgOnRemCom2.SelectedValue = (StructAveMsg.dataBytes(17) >> 5) And &H7I

        cmbMsgOffRel1.SelectedValue = StructAveMsg.dataBytes(18) And &H3I
        cmbMsgOffRel2.SelectedValue = (StructAveMsg.dataBytes(18) >> 2) And &H3I
        cmbMsgOffRemCom1.SelectedValue = (StructAveMsg.dataBytes(19) >> 2) And &H7I
        cmbMsgOffRemCom2.SelectedValue = (StructAveMsg.dataBytes(19) >> 5) And &H7I

        cmbInput1Rel1.SelectedValue = StructAveMsg.dataBytes(20) And &H3I
        cmbInput1Rel2.SelectedValue = (StructAveMsg.dataBytes(20) >> 2) And &H3I
        cmbInput1RemCom1.SelectedValue = (StructAveMsg.dataBytes(21) >> 2) And &H7I
        cmbInput1RemCom2.SelectedValue = (StructAveMsg.dataBytes(21) >> 5) And &H7I

        cmbInput2Rel1.SelectedValue = StructAveMsg.dataBytes(22) And &H3I
        cmbInput2Rel2.SelectedValue = (StructAveMsg.dataBytes(22) >> 2) And &H3I
        cmbInput2RemCom1.SelectedValue = (StructAveMsg.dataBytes(23) >> 2) And &H7I
        cmbInput2RemCom2.SelectedValue = (StructAveMsg.dataBytes(23) >> 5) And &H7I

    End Sub

    ' ========================================================================================
    '   ROUTINEs for the result definition
    ' ========================================================================================

    Private Sub readerOptionsPageProgDrawResult(ByVal result As Integer)

        ' Draw the result OK or NOT OK
        Select Case result

            ' PRG_OK is drawn directly on the label and then hides the page. The other cases go
            ' through SupportFunctionsClass.IndirectRefreshLabel, and REQ_OK clears the label
            ' text. Every case, including WAIT and values outside the enum, ends with
            ' enablePageElements.
            Case readerOptionsPageResult.PRG_OK
                ' Draw the result only in the Alarm and Option Page 
                lblRaederOptionsPageProgResult.ForeColor = Color.LimeGreen
                lblRaederOptionsPageProgResult.Text = "< PRG OK >"
                lblRaederOptionsPageProgResult.Visible = True
                ' for the program command I close the page 
                closeReaderPage()

            Case readerOptionsPageResult.PRG_TIMEOUT
                ' Acknowledge message after consecutive Command Message sent: The reply message is just after the request message
                '------------------------------------------------------------------------------------------------------
                SupportFunctionsClass.IndirectRefreshLabel(lblRaederOptionsPageProgResult, "< PRG TIMEOUT >", Color.Red, True)

            Case readerOptionsPageResult.WAIT

            Case readerOptionsPageResult.REQ_OK
                ' Acknowledge message after consecutive Command Message sent: The reply message is just after the request message
                '------------------------------------------------------------------------------------------------------
                SupportFunctionsClass.IndirectRefreshLabel(lblRaederOptionsPageProgResult, "", Color.White, True)


            Case readerOptionsPageResult.REQ_TIMEOUT
                ' Acknowledge message after consecutive Command Message sent: The reply message is just after the request message
                '------------------------------------------------------------------------------------------------------
                SupportFunctionsClass.IndirectRefreshLabel(lblRaederOptionsPageProgResult, "< REQ TIMEOUT >", Color.Red, True)

            Case readerOptionsPageResult.SET_TIME_OK
                ' Acknowledge message after consecutive Command Message sent: The reply message is just after the request message
                '------------------------------------------------------------------------------------------------------
                SupportFunctionsClass.IndirectRefreshLabel(lblRaederOptionsPageProgResult, "< TIME SET OK >", Color.Lime, True)

        End Select

        ' Enable the elements 
        enablePageElements()
    End Sub

    ' ---------------------------------------------------------------
    ' Messages programs OR REQUEST sending
    ' ----------------------------------
    Private Sub readerOptionsPageSendMessage(ByVal buffer As Byte())

        ' disables the element of page
        '-------------------------------
        disablePageElements()
        ' Disables the page, then sends a bit-inverted copy, so the caller's frame stays unchanged
        ' for the reply checks. Not on a Byte gives 255 minus the value; 0x78 becomes 0x87, for
        ' example. The copy has the same length as buffer.
        Dim command_frame_complemente(buffer.Length - 1) As Byte

        For i As Integer = 0 To buffer.Length - 1

            ' complementing
            '---------------
            command_frame_complemente(i) = Not buffer(i)
        Next

        ' Sends the message
        '-------------------
        VALLATO.frmMainMDI.BRALANOR232_Write(command_frame_complemente, 0, command_frame_complemente.Length, False, True)

    End Sub
    ' ----------------------------------------------------------------------------------------
    Private Sub btnReaderOptionsPagePageExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReaderOptionsPagePageExit.Click

        ' Close the page
        '------------------
        closeReaderPage()

    End Sub
    ''' <summary>
    ''' Hide keeps the form instance and its frame fields alive and raises VisibleChanged, which
    ''' re-enables the relay controls on frmMainMDI.details.
    ''' </summary>
    Public Sub closeReaderPage()
        ' Close the page
        '------------------
        Me.Hide()

    End Sub
    ''' <summary>
    ''' Sets all 24 option combo boxes to the value 0 without sending anything. The reader changes
    ''' only when the program command is sent afterwards.
    ''' </summary>
    Private Sub btnReaderOptionsPageResetMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReaderOptionsPageResetMatrix.Click
        ' comboBox options reset
        '--------------------------
        cmbCardPresenceRel1.SelectedValue = 0
        cmbCardPresenceRel2.SelectedValue = 0
        cmbCardPresenceRemCom1.SelectedValue = 0
        cmbCardPresenceRemCom2.SelectedValue = 0

        cmbBellOrCardExtractedRel1.SelectedValue = 0
        cmbBellOrCardExtractedRel2.SelectedValue = 0
        cmbBellOrCardExtractedRemCom1.SelectedValue = 0
        cmbBellOrCardExtractedRemCom2.SelectedValue = 0

        cmbInput1Rel1.SelectedValue = 0
        cmbInput1Rel2.SelectedValue = 0
        cmbInput1RemCom1.SelectedValue = 0
        cmbInput1RemCom2.SelectedValue = 0

        cmbMsgOnRel1.SelectedValue = 0
        cmbMsgOnRel2.SelectedValue = 0
        cmbMsgOnRemCom1.SelectedValue = 0
        cmbMsgOnRemCom2.SelectedValue = 0

        cmbMsgOffRel1.SelectedValue = 0
        cmbMsgOffRel2.SelectedValue = 0
        cmbMsgOffRemCom1.SelectedValue = 0
        cmbMsgOffRemCom2.SelectedValue = 0

        cmbInput2Rel1.SelectedValue = 0
        cmbInput2Rel2.SelectedValue = 0
        cmbInput2RemCom1.SelectedValue = 0
        cmbInput2RemCom2.SelectedValue = 0
    End Sub

    ''' <summary>
    ''' While this page is visible, the five relay and LED controls on frmMainMDI.details are
    ''' disabled, and hiding the page enables them again.
    ''' </summary>
    Private Sub frmReaderOptionsPage_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        frmMainMDI.details.cmbRel1Type.Enabled = Not Me.Visible
        frmMainMDI.details.cmbRel2Type.Enabled = Not Me.Visible
        frmMainMDI.details.cmbRel1Time.Enabled = Not Me.Visible
        frmMainMDI.details.cmbRel2Time.Enabled = Not Me.Visible
        frmMainMDI.details.cmbLedTouchOnOFF.Enabled = Not Me.Visible
    End Sub
End Class
