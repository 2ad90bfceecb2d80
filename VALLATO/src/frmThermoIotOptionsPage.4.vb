' Builds, sends and checks frames that read and program a thermostat's option settings, and also
' sets the device clock. Outgoing frames are assembled from the page's labels and combo boxes and
' closed with a two-byte CRC. They are kept in form fields, then bit-inverted and written by
' thermoIotOptionsPageSendMessage, which also disables the page. A background thread polls a
' shared counter and a waiting flag; thermoIotOptionsPageReceivedCheckAndParse clears the flag
' when a matching reply arrives, and otherwise the thread reports a timeout. Success and timeout
' both end in thermoIotOptionsPageProgDrawResult, which moves to the window's thread, updates the
' result label and re-enables the page.
Imports System.Threading

Partial Public Class frmThermoIotOptionsPage
    Inherits System.Windows.Forms.Form

#Region "Variable"

#End Region

#Region "Procedure"

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	btnThermoIotOptionsPageCommand_Click
    ' PURPOSE:      Command Generation routine click event 
    ' ------------------------------------------------------------------------
    Private Sub btnThermoIotOptionsPageCommand_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnThermoIotOptionsPageCommand.Click

        ' Builds and sends the program frame and starts the acknowledgement wait; the page stays
        ' disabled until a result is drawn.
        routineCommand()

    End Sub

    ''' <summary>
    ''' Hides rather than disposes, so the form and its stored frames survive for the next opening.
    ''' The cleared labels must be refilled before another frame is built, because Int32.Parse
    ''' rejects empty text.
    ''' </summary>
    Public Sub closeRoutinePage()
        'close page
        Me.Hide()
        'reset devices info and label
        resetThemoIotOptionsPageDeviceInfo()
    End Sub

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	routineCommand
    ' PURPOSE:      Command Generation routine frame build and send
    ' ------------------------------------------------------------------------
    Public Sub routineCommand()

        ' pulisco il frame
        Array.Clear(thermoIotOptionsPageCommandFrame, 0, thermoIotOptionsPageCommandFrame.Length)

        ' compongo il frame 
        thermoIotOptionsPageCommandFrame = thermoIotOptionsPageCommanFrame()

        ' trasmetto 
        thermoIotOptionsPageSendMessage(thermoIotOptionsPageCommandFrame)

        ' The parser accepts an acknowledgement only while this flag is True; clearing it on a
        ' match also ends the waiting thread started below.
        thermoIotOptionsPageAckWaitingFlag = True
        ' A new thread is started for each command, and it shares the timeoutCounter field with
        ' the data-response wait thread.
        Dim ackWaitingThread As New Threading.Thread(AddressOf _threadThermoIotOptionsPageAckWaiting)
        ackWaitingThread.Start()

    End Sub

    ''' <summary>
    ''' Named results matching the integer codes that thermoIotOptionsPageProgDrawResult switches
    ''' on; for example, a command timeout passes 1 (PRG_TIMEOUT) and a request timeout passes 4
    ''' (REQ_TIMEOUT).
    ''' </summary>
    Public Enum thermoIotOptionsPageResult As Byte

        PRG_OK = 0
        PRG_TIMEOUT = 1
        WAIT = 2
        REQ_OK = 3
        REQ_TIMEOUT = 4
        SET_TIME_OK = 5

    End Enum

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	thermoIotOptionsPageCommanFrame
    ' PURPOSE:      Command Generation Device specific frame build
    ' ------------------------------------------------------------------------
    Public Function thermoIotOptionsPageCommanFrame() As Byte()

        ' frame(22) declares 23 bytes, indices 0 to 22; bytes 11 to 20 carry the options and the
        ' last two receive the CRC below.
        Dim frame(22) As Byte 'creo il frame specifico 
        Dim crc(1) As Byte

        frame(0) = 120
        frame(1) = 22
        ' The label text is read as hex, so "1F" becomes 31; it must hold hex digits and fit in a
        ' byte.
        frame(2) = Int32.Parse(lblThermoIotOptionsPageAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier) 'Address MSG 
        frame(3) = 1  'Stx-Etx-Frame Number-Frame length
        ' The type goes into the high nibble: type text "3" gives 0x30, which the parser later
        ' recovers by masking with 240 and shifting right 4.
        frame(4) = Int32.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4  'device type high nibble
        frame(5) = 85  '0X55
        frame(6) = 67 ' 'C'
        frame(7) = 0  'temperature from probe
        frame(8) = 0  'temperature from probe    
        ' The UABC hex value is split high byte first: "1A2B" gives 0x1A (26) here and 0x2B (43)
        ' in byte 10, and the parser expects the reply to echo both bytes.
        frame(9) = (Int32.Parse(lblThemoIotOptionsPageUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier)) >> 8  'UABC HI     
        frame(10) = (Int32.Parse(lblThemoIotOptionsPageUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier)) And 255 'UABC LO
        ' UTC takes bits 0 to 4, setting mode bits 5 and 6, and winter/summer time bit 7, matching
        ' the masks 31, 96 and 128 in thermoIotOptionsPageFillPage; for example, values 2, 1 and 1
        ' give 2 + 32 + 128 = 162.
        frame(11) = cmbThermoIotOptionsPageUTC.SelectedValue + (cmbThermoIotOptionsPageDateTimeSettingMode.SelectedValue << 5) + (cmbThermoIotOptionsPageWinterSummerTime.SelectedValue << 7)
        ' Local variation sits in bits 4 to 6, control enable in bit 3, temperature unit in bit 2
        ' and sensor type in bits 0 and 1. The fill page reads these back as SelectedIndex while
        ' this line writes SelectedValue, so a round trip holds only where each combo's value
        ' equals its index.
        frame(12) = (cmbThermoHotelLocalVariation.SelectedValue << 4) Or (cmbThermoHotelControAbil.SelectedValue << 3) Or (cmbThermoIotOptionsPageTempUnit.SelectedValue << 2) Or (cmbThermoIotOptionsPageSensTempType.SelectedValue)
        frame(13) = cmbThermoIotOptionsPageWintAwayTemp.SelectedValue
        frame(14) = cmbThermoIotOptionsPageSummerAwayTemp.SelectedValue
        ' Stand-by display time goes in the high nibble and manual temperature timer mode in the
        ' low nibble; for example, 3 and 5 give 0x35.
        frame(15) = (cmbThermoIotOptionsPageTimeDisplayLedStandBy.SelectedValue << 4) Or (cmbThermoIotOptionsPageTimerManualTempMode.SelectedValue)
        ' LedOff goes in bit 6, RidLum in bits 4 and 5, Syncro enable in bit 3 and local language
        ' in bits 0 to 2, the same masks thermoIotOptionsPageFillPage reads back.
        frame(16) = (cmbThermoIotOptionsPageLedOff.SelectedValue << 6) Or (cmbThermoIotOptionsPageRidLum.SelectedValue << 4) Or (cmbThermoIotOptionsPageSyncroEnable.SelectedValue << 3) Or (cmbThermoIotOptionsPageLocalLanguage.SelectedValue)
        ' Unlike its neighbours, this byte mixes SelectedValue for the delay with SelectedIndex
        ' for the two on/off combos; the fill page reads the delay back with mask 60, bits 2 to 5.
        frame(17) = (cmbVentActuatorDelay.SelectedValue << 2) Or (cmbDeumidityActuatorType.SelectedIndex << 1) Or (cmbThermoUmidityControAbil.SelectedIndex)
        frame(18) = cmbDeumidityActuatorAddress.SelectedValue
        frame(19) = cmbVentActuatorAddress.SelectedValue
        ' The winter interval goes in the high nibble and the summer interval in the low nibble;
        ' each must stay below 16 or it spills into the other field.
        frame(20) = (cmbWinterTempInterval.SelectedValue << 4) Or (cmbSummerTempInterval.SelectedValue)

        '----------------------------------------------------------------------------------------
        'Compute and writes the frame for the remaining bytes (Trailer 1 Trailer 2 )		
        crc = SupportFunctionsClass.crcCalc(frame, 0)

        'Writes the crc in the frame trailer
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)

        Return (frame)

    End Function

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	_threadThermoIotOptionsPageAckWaiting
    ' PURPOSE:      Wait for routine page ACK
    '---------------------------------------------------------------------------
    Private Sub _threadThermoIotOptionsPageAckWaiting()
        ' loop until a byte is available or timeout from beginReceive is occured
        Do
            ' Polls every 100 ms, and the test below is strictly greater, so with timerOverflow at
            ' 30 the 31st tick reports the timeout, about 3.1 s after the start.
            Thread.Sleep(100)

            ' The counter is a form field rather than a local, so the data-response thread
            ' advances the same counter if both waits run at once.
            timeoutCounter += 1

            If timeoutCounter > timerOverflow Then
                Console.WriteLine("FrmRoutine: TimeOut ROUTINE ACKNOWLEDGE")

                ' Clearing the flag first sends a late acknowledgement into the parser's
                ' unexpected branch instead of counting it as success.
                thermoIotOptionsPageAckWaitingFlag = False
                thermoIotOptionsPageProgDrawResult(1)
                ' Resetting to zero lets the next wait start with its full time.
                timeoutCounter = 0

                Exit Sub
            End If

            ' The parser sets this to False after a matching acknowledgement; the thread then ends
            ' quietly, because the parser has already drawn the result.
            If thermoIotOptionsPageAckWaitingFlag = False Then
                timeoutCounter = 0
                Exit Sub
            End If

        Loop While True
    End Sub

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	themoIotOptionsPageInfoDataReq
    ' PURPOSE:      Device Data Request routine
    ' ------------------------------------------------------------------------
    Public Sub themoIotOptionsPageInfoDataReq()

        ' pulisco il frame
        Array.Clear(thermoIotOptionsPageDataRequestFrame, 0, thermoIotOptionsPageDataRequestFrame.Length)
        ' compongo il frame 
        thermoIotOptionsPageDataRequestFrame = thermoIotOptionsPageInfoDataRequestFrame()

        ' trasmetto 
        thermoIotOptionsPageSendMessage(thermoIotOptionsPageDataRequestFrame)

        ' As with the command wait, the parser accepts a data response only while this flag is
        ' True.
        thermoIotOptionsPageDataResponseWaitingFlag = True
        Dim dataResponseWaitingThread As New Threading.Thread(AddressOf _threadThermoIotOptionsPageDataResponseWaiting)
        dataResponseWaitingThread.Start()
    End Sub

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	thermoIotOptionsPageInfoDataRequestFrame
    ' PURPOSE:      Generate routine Data info Request frame
    ' ------------------------------------------------------------------------
    Public Function thermoIotOptionsPageInfoDataRequestFrame() As Byte()

        ' 13 bytes, indices 0 to 12: the same header and UABC as the command frame, with 82 in
        ' byte 6 and no option bytes; the CRC occupies bytes 11 and 12.
        Dim frame(12) As Byte
        Dim crc(1) As Byte

        frame(0) = 120
        frame(1) = 12
        frame(2) = Int32.Parse(lblThermoIotOptionsPageAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier) 'Address MSG 
        frame(3) = 1  'Stx-Etx-Frame Number-Frame length
        frame(4) = Int32.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4  'device type high nibble
        frame(5) = 85  '0X55
        frame(6) = 82 ' 'R'
        frame(7) = 0  'temperature from probe
        frame(8) = 0  'temperature from probe    
        frame(9) = (Int32.Parse(lblThemoIotOptionsPageUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier)) >> 8  'UABC HI     
        frame(10) = (Int32.Parse(lblThemoIotOptionsPageUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier)) And 255 'UABC LO
        '----------------------------------------------------------------------------------------
        'Compute and writes the frame for the remaining bytes (Trailer 1 Trailer 2 )		
        crc = SupportFunctionsClass.crcCalc(frame, 0)

        'Writes the crc in the frame trailer
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)

        Return (frame)

    End Function

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	_threadThermoIotOptionsPageDataResponseWaiting
    ' PURPOSE:      Wait for routine page info data response
    '---------------------------------------------------------------------------
    Private Sub _threadThermoIotOptionsPageDataResponseWaiting()
        ' loop until a byte is available or timeout from beginReceive is occured
        Do
            ' Uses the same polling scheme as the acknowledgement wait, but reports code 4, "< REQ
            ' TIMEOUT >", when time runs out.
            Thread.Sleep(100)

            timeoutCounter += 1

            If timeoutCounter > timerOverflow Then
                Console.WriteLine("FrmThermoIotOptionsPage: TimeOut THERMO IOT OPTIONS PAGE DATA RESPONSE")

                thermoIotOptionsPageDataResponseWaitingFlag = False
                thermoIotOptionsPageProgDrawResult(4)
                timeoutCounter = 0
                Exit Sub
            End If

            If thermoIotOptionsPageDataResponseWaitingFlag = False Then
                timeoutCounter = 0
                Exit Sub
            End If

        Loop While True
    End Sub

    ' ------------------------------------------------------------------------
    ' PROCEDURE:    thermoIotOptionsPageReceivedCheckAndParse
    ' PURPOSE:      Frame check and Routine Page info frame parser
    '		
    ' PARAMETERS:	StructAveMsg declared in the main page    
    ' ------------------------------------------------------------------------
    Public Sub thermoIotOptionsPageReceivedCheckAndParse(ByVal StructAveMsg As frmMainMDI.StructAveMsg)

        ' The check order is CRC, then the command byte 6, then sender address, sender type and
        ' the echoed UABC against the frame stored when sending. Any failure logs and drops the
        ' message without drawing a result, leaving the waiting thread to time out.
        Dim crcCheck_rec(1), crcCheck_calc(1) As Byte
        Dim _thermoIotOptionsPageCommandFrameUabc(), StructAveMsgDataBytesUabc() As Byte
        Dim _thermoIotOptionsPageCommandFrameVal(), StructAveMsgDataBytesVal(), _thermoIotOptionsPageCommandFrameValtotal(), StructAveMsgDataBytesValTotal() As Byte

        'takes the crc16 from the message from the frame
        crcCheck_rec(0) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 2)
        ' The last two of the msgLen bytes hold the received CRC, which is compared with one
        ' computed over the same buffer.
        crcCheck_rec(1) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 1)

        'computes the crc16 from the frame
        crcCheck_calc = SupportFunctionsClass.crcCalc(StructAveMsg.dataBytes, StructAveMsg.msgLen)

        'compares the two crc16 
        'if the comparison fails decards the frame

        If SupportFunctionsClass.byteArrayEqualCheck(crcCheck_rec, crcCheck_calc) = False Then
            Console.WriteLine("frmThermoIotOptionsPage: CRC error ")
            Exit Sub
        ' check the comand type
        Else
            ' Byte 6 minus 65 picks the branch: 65 selects the program acknowledgement and 68 the
            ' data response, and any other value matches no case and is ignored.
            Select Case StructAveMsg.dataBytes(6) - 65

                ' caso comando Program
                Case (0)

                    ' check flag in attesa di ack a fronte di comando
                    If thermoIotOptionsPageAckWaitingFlag = True Then
                        Console.WriteLine("frmThermoIotOptionsPage: THERMO IOT OPTIONS PAGE ACKNOWLEDGE received ")

                        ' check indirizzo mittente
                        If (thermoIotOptionsPageCommandFrame(2) <> StructAveMsg.emetA) Then
                            ' Byte 2 of the stored command frame is the address the command was
                            ' sent to, and the reply must come from it.
                            Console.WriteLine("frmThermoIotOptionsPage: Avebus Address incoerence.Message received from another addres")
                            Exit Sub
                        End If

                        ' check tipo 
                        If ((thermoIotOptionsPageCommandFrame(4) And 240) >> 4 <> StructAveMsg.emet) Then
                            ' Recovers the type nibble: a stored 0x30 masks to 0x30 and shifts to
                            ' 3, which must equal emet.
                            Console.WriteLine("frmThermoIotOptionsPage: Avebus Address incoerence.Message received from another type")
                            Exit Sub
                        End If

                        ' The device must echo UABC bytes 9 and 10 exactly as the command sent
                        ' them.
                        ReDim _thermoIotOptionsPageCommandFrameVal(1)
                        ReDim StructAveMsgDataBytesVal(1)
                        _thermoIotOptionsPageCommandFrameVal(0) = StructAveMsg.dataBytes(9)
                        _thermoIotOptionsPageCommandFrameVal(1) = StructAveMsg.dataBytes(10)
                        StructAveMsgDataBytesVal(0) = thermoIotOptionsPageCommandFrame(9)
                        StructAveMsgDataBytesVal(1) = thermoIotOptionsPageCommandFrame(10)

                        If SupportFunctionsClass.byteArrayEqualCheck(_thermoIotOptionsPageCommandFrameVal, StructAveMsgDataBytesVal) = False Then
                            Console.WriteLine("frmThermoIotOptionsPage: UABC error   ")
                            Exit Sub
                        End If

                        ' Both arrays hold 17 entries, but only the 10 option bytes are copied,
                        ' indices 11 to 20 of each frame, before the CRC. The seven unused entries
                        ' stay zero on both sides and always compare equal.
                        ReDim _thermoIotOptionsPageCommandFrameValtotal(16)
                        ReDim StructAveMsgDataBytesValTotal(16)

                        ' The acknowledgement must echo the ten option bytes exactly as sent; any
                        ' differing byte ends the check here.
                        Array.Copy(thermoIotOptionsPageCommandFrame, 11, StructAveMsgDataBytesValTotal, 0, 10)
                        Array.Copy(StructAveMsg.dataBytes, 11, _thermoIotOptionsPageCommandFrameValtotal, 0, 10)

                        If SupportFunctionsClass.byteArrayEqualCheck(StructAveMsgDataBytesValTotal, _thermoIotOptionsPageCommandFrameValtotal) = False Then
                            Console.WriteLine("frmThermoIotOptionsPage: Payload coerence error")
                            Exit Sub
                        End If

                        ' Clearing the flag stops the waiting thread; result 0 shows "< PRG OK >"
                        ' and then closes the page.
                        thermoIotOptionsPageAckWaitingFlag = False
                        thermoIotOptionsPageProgDrawResult(0)

                    Else
                        ' Reached when no command is pending, including after a timeout has
                        ' already cleared the flag.
                        Console.WriteLine("frmThermoIotOptionsPage: unexpected THERMO IOT OPTIONS PAGE ACKNOWLEDGE received ")

                    End If

                    ' info data response
                Case (3)

                    ' check flag in attesa di data response a fronte di data request
                    If thermoIotOptionsPageDataResponseWaitingFlag = True Then
                        Console.WriteLine("frmThermoIotOptionsPage: THERMO IOT OPTIONS PAGE DATA RESPONSE received ")

                        ' check indirizzo mittente
                        If (thermoIotOptionsPageDataRequestFrame(2) <> StructAveMsg.emetA) Then
                            ' The address is compared with the one stored in the request frame,
                            ' not the command frame.
                            Console.WriteLine("frmThermoIotOptionsPage: Avebus Address incoerence.Message received from another address")
                            Exit Sub
                        End If

                        ' check tipo
                        If Not (StructAveMsg.dataBytes(9) = 0 And
                           (StructAveMsg.dataBytes(10) = 53 Or
                            StructAveMsg.dataBytes(10) = 54 Or
                            (StructAveMsg.dataBytes(10) = 48 And frmMainMDI.getNumberOfFuntionForThisDevice() = "4"))) Then
                            ' This type check is skipped when the reply's UABC bytes are 0 and
                            ' then 53 or 54, or 0 and then 48 on a device whose
                            ' getNumberOfFuntionForThisDevice returns "4". Because And and Or do
                            ' not short-circuit, that function is called for every data response
                            ' that reaches the condition.
                            If ((thermoIotOptionsPageDataRequestFrame(4) And 240) >> 4 <> StructAveMsg.emet) Then
                                Console.WriteLine("frmThermoIotOptionsPage: Avebus Address incoerence.Message received from another type")
                                Exit Sub
                            End If
                        End If

                        ' The UABC echo is compared against the request frame's bytes 9 and 10.
                        ReDim _thermoIotOptionsPageCommandFrameUabc(1)
                        ReDim StructAveMsgDataBytesUabc(1)

                        _thermoIotOptionsPageCommandFrameUabc(0) = StructAveMsg.dataBytes(9)
                        _thermoIotOptionsPageCommandFrameUabc(1) = StructAveMsg.dataBytes(10)
                        StructAveMsgDataBytesUabc(0) = thermoIotOptionsPageDataRequestFrame(9)
                        StructAveMsgDataBytesUabc(1) = thermoIotOptionsPageDataRequestFrame(10)

                        If SupportFunctionsClass.byteArrayEqualCheck(_thermoIotOptionsPageCommandFrameUabc, StructAveMsgDataBytesUabc) = False Then
                            Console.WriteLine("frmThermoIotOptionsPage: UABC error   ")
                            Exit Sub
                        End If
                        ' The flag is cleared before filling so the waiting thread exits; the page
                        ' is then filled from bytes 11 to 20, and result 3 empties the result
                        ' label.
                        thermoIotOptionsPageDataResponseWaitingFlag = False
                        thermoIotOptionsPageFillPage(StructAveMsg)
                        thermoIotOptionsPageProgDrawResult(3)
                    Else
                        Console.WriteLine("frmThermoIotOptionsPage: unexpected ROUTINE DATA RESPONSE  received ")
                    End If

            End Select

        End If

    End Sub

    ' ------------------------------------------------------------------------
    ' PROCEDURE:    resetThemoIotOptionsPageDeviceInfo
    ' PURPOSE:     reset mask devices info and label
    ' ------------------------------------------------------------------------
    Private Sub resetThemoIotOptionsPageDeviceInfo()
        'Clear Item Properties
        lblThemoIotOptionsPageUabcValue.Text = ""
        ' This address label and the UABC label above feed Int32.Parse in all three frame
        ' builders, so no frame can be built until they are set again.
        lblThermoIotOptionsPageAveAddressValue.Text = ""
        lblThermoIotOptionsPageUidValue.Text = ""
        lblThermoIotOptionsPageProgResult.Text = ""
    End Sub

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	thermoIotOptionsPageProgDrawResult
    ' PURPOSE:      Update routine page on PROG result
    ' ------------------------------------------------------------------------
    Private Sub thermoIotOptionsPageProgDrawResult(result As Integer)
        ' A waiting thread hands its result to the window's thread.
        If InvokeRequired Then
            ' BeginInvoke queues this same method with the same code on the window's thread and
            ' returns at once, so the calling thread never blocks on the window.
            BeginInvoke(New Action(Of Integer)(AddressOf thermoIotOptionsPageProgDrawResult), result)
            Exit Sub
        End If

        Select Case result
            ' Success also hides the page and clears the device labels through closeRoutinePage.
            Case 0 : lblThermoIotOptionsPageProgResult.ForeColor = Color.LimeGreen
                lblThermoIotOptionsPageProgResult.Text = "< PRG OK >"
                lblThermoIotOptionsPageProgResult.Visible = True
                closeRoutinePage()
            Case 1 : SupportFunctionsClass.IndirectRefreshLabel(lblThermoIotOptionsPageProgResult, "< PRG TIMEOUT >", Color.Red, True)
            ' Code 2 (WAIT) changes no label but still re-enables the page below.
            Case 2
            Case 3 : SupportFunctionsClass.IndirectRefreshLabel(lblThermoIotOptionsPageProgResult, "", Color.White, True)
            Case 4 : SupportFunctionsClass.IndirectRefreshLabel(lblThermoIotOptionsPageProgResult, "< REQ TIMEOUT >", Color.Red, True)
            Case 5 : SupportFunctionsClass.IndirectRefreshLabel(lblThermoIotOptionsPageProgResult, "< TIME SET OK >", Color.Lime, True)
        End Select

        ' Re-enables what thermoIotOptionsPageSendMessage disabled; this runs for every code,
        ' after the label update.
        Call enablePageElements()

    End Sub

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	themoIotOptionsPageDateTimeSet
    ' PURPOSE:      Set Device Data Time routine
    ' ------------------------------------------------------------------------
    Public Sub themoIotOptionsPageDateTimeSet() Handles btnThermoIotOptionsPageSetDateTime.Click

        ' clean frame
        Array.Clear(thermoIotOptionsPageDateTimeSet, 0, thermoIotOptionsPageDateTimeSet.Length)
        ' Kept in a form field like the other frames, although no reply is checked against it.
        thermoIotOptionsPageDateTimeSet = thermoIotOptionsPageDateTimeSetFrame()

        ' result is a new array, so the stored frame keeps its uninverted bytes.
        Dim result(thermoIotOptionsPageDateTimeSet.Length - 1) As Byte
        ' Aids module 
        For i As Integer = 0 To thermoIotOptionsPageDateTimeSet.Length - 1
            result(i) = Not thermoIotOptionsPageDateTimeSet(i)
        Next
        ' Send data frame
        frmMainMDI.BRALANOR232_Write(result, 0, result.Length, False, True)
        ' Reports "< TIME SET OK >" as soon as the write returns; no reply is awaited, and this
        ' path never disables the page.
        thermoIotOptionsPageProgDrawResult(5)

    End Sub

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	thermoIotOptionsPageDateTimeSetFrame
    ' PURPOSE:      Generate routine Data Time Set frame
    ' ------------------------------------------------------------------------
    Public Function thermoIotOptionsPageDateTimeSetFrame() As Byte()

        ' 15 bytes, indices 0 to 14, with the CRC in bytes 13 and 14.
        Dim frame(14) As Byte
        Dim crc(1) As Byte

        frame(0) = 8
        frame(1) = 14
        frame(2) = Int32.Parse(lblThermoIotOptionsPageAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier) 'Address MSG 
        frame(3) = 1  'Stx-Etx-Frame Number-Frame length
        frame(4) = Int32.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4  'device type high nibble
        ' The date and time combos below are parsed as hex, so text "23" becomes 0x23 and each
        ' decimal digit lands in its own nibble. And &HFF keeps only the low byte, so a four-digit
        ' year keeps its last two digits. The seconds byte is always 0 and the day-of-week byte is
        ' always 0xFF.
        frame(5) = &H10 'version low nibble
        ' set hour
        frame(6) = Int32.Parse(cmbThermoIotOptionsPageSetHour.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ' set minute
        frame(7) = Int32.Parse(cmbThermoIotOptionsPageSetMinute.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ' set second
        frame(8) = Int32.Parse(0, Globalization.NumberStyles.AllowHexSpecifier)
        ' Set Day of week
        frame(9) = &HFF
        ' Set day 
        frame(10) = Int32.Parse(cmbThermoIotOptionsPageSetDay.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ' Set month
        frame(11) = Int32.Parse(cmbThermoIotOptionsPageSetMonth.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ' Set year
        frame(12) = Int32.Parse(cmbThermoIotOptionsPageSetYear.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF



        '----------------------------------------------------------------------------------------
        'Compute and writes the frame for the remaining bytes (Trailer 1 Trailer 2 )		
        crc = SupportFunctionsClass.crcCalc(frame, 0)

        'Writes the crc in the frame trailer
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)

        Return (frame)

    End Function

    ' ------------------------------------------------------------------------
    ' PROCEDURE: 	thermoIotOptionsPageFillPage
    ' PURPOSE:      Fill Date time routine mask
    '             
    ' PARAMETERS:    layer input buffer	
    '               structAveMsg Variable
    ' ------------------------------------------------------------------------
    Private Sub thermoIotOptionsPageFillPage(ByVal structAveMsg As frmMainMDI.StructAveMsg)

        ' Reads back the layout written by thermoIotOptionsPageCommanFrame: byte 11 is split by
        ' masks 128, 96 and 31, so 162 gives winter/summer index 1, mode index 1 and UTC index 2.
        cmbThermoIotOptionsPageWinterSummerTime.SelectedIndex = (structAveMsg.dataBytes(11) And 128) >> 7
        cmbThermoIotOptionsPageDateTimeSettingMode.SelectedIndex = (structAveMsg.dataBytes(11) And 96) >> 5
        cmbThermoIotOptionsPageUTC.SelectedIndex = (structAveMsg.dataBytes(11) And 31)

        cmbThermoIotOptionsPageTempUnit.SelectedIndex = (structAveMsg.dataBytes(12) And 4) >> 2
        cmbThermoIotOptionsPageSensTempType.SelectedIndex = structAveMsg.dataBytes(12) And 3
        cmbThermoHotelControAbil.SelectedIndex = (structAveMsg.dataBytes(12) And 8) >> 3
        ' Mask 112 takes bits 4 to 6, three bits, matching the builder's shift of 4.
        cmbThermoHotelLocalVariation.SelectedIndex = (structAveMsg.dataBytes(12) And 112) >> 4
        ' Bytes 13 and 14 are used directly as indices, so a value beyond the combo's item count
        ' raises an ArgumentOutOfRangeException.
        cmbThermoIotOptionsPageWintAwayTemp.SelectedIndex = structAveMsg.dataBytes(13)
        cmbThermoIotOptionsPageSummerAwayTemp.SelectedIndex = structAveMsg.dataBytes(14)
        cmbThermoIotOptionsPageTimeDisplayLedStandBy.SelectedIndex = (structAveMsg.dataBytes(15) And 240) >> 4
        cmbThermoIotOptionsPageTimerManualTempMode.SelectedIndex = (structAveMsg.dataBytes(15) And 15)
        ' Byte 16 is split as bit 3, bits 0 to 2, bits 4 and 5 (mask 48) and bit 6 (mask 64),
        ' mirroring the builder.
        cmbThermoIotOptionsPageSyncroEnable.SelectedIndex = (structAveMsg.dataBytes(16) And 8) >> 3

        cmbThermoIotOptionsPageLocalLanguage.SelectedIndex = (structAveMsg.dataBytes(16) And 7)
        cmbThermoIotOptionsPageRidLum.SelectedIndex = (structAveMsg.dataBytes(16) And 48) >> 4
        cmbThermoIotOptionsPageLedOff.SelectedIndex = (structAveMsg.dataBytes(16) And 64) >> 6
        cmbThermoUmidityControAbil.SelectedIndex() = structAveMsg.dataBytes(17) And 1
        cmbDeumidityActuatorType.SelectedIndex() = (structAveMsg.dataBytes(17) And 2) >> 1
        ' Mask 60 covers bits 2 to 5, so the delay index ranges from 0 to 15.
        cmbVentActuatorDelay.SelectedIndex() = (structAveMsg.dataBytes(17) And 60) >> 2


        ' The actuator addresses and both intervals are set by SelectedValue rather than index,
        ' matching how the builder read them.
        cmbDeumidityActuatorAddress.SelectedValue = structAveMsg.dataBytes(18)
        cmbVentActuatorAddress.SelectedValue = structAveMsg.dataBytes(19)

        ' Byte 20 holds summer in the low nibble and winter in the high nibble; for example, 0x35
        ' gives winter 3 and summer 5.
        cmbSummerTempInterval.SelectedValue = structAveMsg.dataBytes(20) And 15
        cmbWinterTempInterval.SelectedValue = (structAveMsg.dataBytes(20) And 240) >> 4


    End Sub

    Private Sub btnThermoIotOptionsPageInfoDataReq_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles btnThermoIotOptionsPageInfoDataReq.Click

        ' getActualDataTime runs before the request frame is built and sent.
        getActualDataTime()
        themoIotOptionsPageInfoDataReq()
    End Sub

#End Region

    Private Sub btnThemoIotOptionsPagePageExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnThermoIotOptionsPagePageExit.Click
        'close page
        closeRoutinePage()

    End Sub

    '--------------------------------------------------------------------
    ' 	SUB: 		thermoIotOptionsPageSendMessage
    '	PURPOSE:	invert and send the frame
    ' 	PARAMETER:  buffer - frame to send
    '--------------------------------------------------------------------
    Private Sub thermoIotOptionsPageSendMessage(ByVal buffer As Byte())

        ' The page stays disabled until thermoIotOptionsPageProgDrawResult re-enables it on a
        ' result or a timeout.
        disablePageElements()

        Dim result(buffer.Length - 1) As Byte

        ' Aids module 
        For i As Integer = 0 To buffer.Length - 1
            ' Not on a Byte flips every bit, so 120 (0x78) goes out as 135 (0x87). result is a
            ' separate array, so the caller's stored frame keeps its original bytes for the
            ' parser's comparisons.
            result(i) = Not buffer(i)
        Next

        ' Send data frame
        frmMainMDI.BRALANOR232_Write(result, 0, result.Length, False, True)

    End Sub

    Private Sub btnThermoSecondPage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnThermoSecondPage.Click
        ' Exactly one of the two option groups is shown at a time.
        grpThermoIotOptionsPageMap2.Visible = True
        grpThermoIotOptionsPageMap.Visible = False


    End Sub

    Private Sub btnThermoFirstPage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnThermoFirstPage.Click
        grpThermoIotOptionsPageMap2.Visible = False
        grpThermoIotOptionsPageMap.Visible = True
    End Sub

    Private Sub cmbThermoUmidityControAbil_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbThermoUmidityControAbil.SelectedIndexChanged

        ' Index 0 disables all four actuator combos, and any other index enables all four,
        ' whatever the actuator type.
        If cmbThermoUmidityControAbil.SelectedIndex = 0 Then
            cmbDeumidityActuatorAddress.Enabled = False
            cmbVentActuatorAddress.Enabled = False
            cmbVentActuatorDelay.Enabled = False
            cmbDeumidityActuatorType.Enabled = False

        Else
            cmbDeumidityActuatorAddress.Enabled = True
            cmbVentActuatorAddress.Enabled = True
            cmbVentActuatorDelay.Enabled = True
            cmbDeumidityActuatorType.Enabled = True
        End If

    End Sub

    Private Sub cmbDeumidityActuatorType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDeumidityActuatorType.SelectedIndexChanged

        ' Index 0 enables the vent address and delay combos, and any other index disables them.
        If cmbDeumidityActuatorType.SelectedIndex = 0 Then
            cmbVentActuatorAddress.Enabled = True
            cmbVentActuatorDelay.Enabled = True
        Else
            cmbVentActuatorAddress.Enabled = False
            cmbVentActuatorDelay.Enabled = False

        End If


    End Sub

    Private Sub cmbThermoIotOptionsPageDateTimeSettingMode_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' Setting-mode index 0 disables the UTC offset combo, and any other index enables it.
        If (cmbThermoIotOptionsPageDateTimeSettingMode.SelectedIndex = 0) Then
            cmbThermoIotOptionsPageUTC.Enabled = False
        Else
            cmbThermoIotOptionsPageUTC.Enabled = True
        End If
    End Sub
End Class
