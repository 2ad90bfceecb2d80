' Shows a device's bus statistics in a page and fetches them with a single request and response
' exchange. The entry routine copies the address, UID and UABC from the main window into labels,
' and the request builder later parses those labels back into a 12-byte frame. That frame is kept
' in a field so the reply can be checked against it. A background thread polls a shared waiting
' flag until either the reply handler clears it or about four seconds pass. Either way the outcome
' is drawn on the window's thread and the buttons are enabled again.
Imports System.IO.Ports
Imports System.Threading
Imports System.Media
Imports System.Xml.XPath
Imports System.Xml.XPath.Extensions
Imports System.Drawing
Public Class frmAvebusStatisticsPage
    'setup AveBUS 
    Public Sub avebusStatisticsPageEntry()
        grpAvebusStatisticsPage.Text = frmMainMDI.getLanguageText(792, 255)
        grpAvebusStatisticsDevInfo.Text = frmMainMDI.getLanguageText(725, 255)
        lblAvebusStatisticsPageUabcValue.Text = frmMainMDI.details.lblUABC.Text
        lblAvebusStatisticsAveAddressTitle.Text = frmMainMDI.getLanguageText(726, 255)
        ' Joins the hex digits of the high and low address parts, so high 1 and low 2 give "12",
        ' which the request builder parses back as 0x12.
        lblAvebusStatisticsAveAddressValue.Text = Hex(frmMainMDI.modules.AddHCh1.Value.ToString) & Hex(frmMainMDI.modules.AddLCh1.Value.ToString) ' addressing 1 canale 1
        If (frmMainMDI.details.txbUid.Text <> "----") Then
            lblAvebusStatisticsUidValue.Text = frmMainMDI.details.txbUid.Text
        Else
            ' When the UID box shows "----", "0000" is used so the later hex parse of this label
            ' still yields a number.
            lblAvebusStatisticsUidValue.Text = "0000"
        End If

        LabelPar1.Text = "-"
        LabelPar2.Text = "-"
        LabelPar3.Text = "-"
        LabelPar4.Text = "-"
        LabelPar5.Text = "-"
        LabelPar6.Text = "-"
        LabelPar7.Text = "-"
        LabelPar8.Text = "-"
        LabelPar9.Text = "-"
        LabelPar10.Text = "-"
        LabelPar11.Text = "-"
        LabelPar12.Text = "-"
        LabelPar13.Text = "-"
        btnAvebusStatisticsDataReq.Text = frmMainMDI.getLanguageText(734, 255)

    End Sub

    ''' <summary>
    ''' Outcome codes passed as Integer to the result drawer, both from the waiting thread and from
    ''' the reply handler.
    ''' </summary>
    Public Enum avebusStatisticsPageProgResult As Byte
        WAIT = 1
        REQ_OK = 2
        REQ_TIMEOUT = 3
    End Enum

    'EXIT
    Private Sub btnAvebusStatisticsPagePageExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvebusStatisticsPagePageExit.Click
        closeAvebusStatisticsPage()

    End Sub
    'LETTURA DATI da terminale
    Private Sub btnAvebusStatisticsDataReq_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAvebusStatisticsDataReq.Click
        AvebusStatisticsPageInfoDataReq()
    End Sub
    ' AVEBUS STATISTICS PAGE 
    Private avebusStatisticsPageDataRequestFrame(11) As Byte
    ''' <summary>
    ''' Shared between threads: it is set after sending, and cleared either by a valid reply or by
    ''' the timeout. While it is False, incoming replies are ignored.
    ''' </summary>
    Private avebusStatisticsPageDataResponseWaitingFlag As Boolean

    ''' <summary>
    ''' Hiding clears the three identity labels, so the entry routine must run again before the next
    ''' request.
    ''' </summary>
    Public Sub closeAvebusStatisticsPage()
        Me.Hide()
        resetAvebusStatisticsPage()
    End Sub

    ''' <summary>
    ''' Locks both buttons while a request is outstanding, so no second request can start. They stay
    ''' locked until the result drawer enables them again.
    ''' </summary>
    Public Sub disablePageElements()
        btnAvebusStatisticsDataReq.Enabled = False
        btnAvebusStatisticsPagePageExit.Enabled = False


        lblAvebusStatisticsResult.ForeColor = Color.Beige
        lblAvebusStatisticsResult.Text = "WAIT..."
        lblAvebusStatisticsResult.Visible = True
    End Sub

    Public Sub enablePageElements()
        btnAvebusStatisticsDataReq.Enabled = True
        btnAvebusStatisticsPagePageExit.Enabled = True


    End Sub

    Private Sub resetAvebusStatisticsPage()
        lblAvebusStatisticsPageUabcValue.Text = ""
        lblAvebusStatisticsAveAddressValue.Text = ""
        lblAvebusStatisticsUidValue.Text = ""

        lblAvebusStatisticsResult.Text = ""

    End Sub

    ''' <summary>
    ''' The waiting thread is started only after the frame has been sent and the flag set. The
    ''' shared counter is reset first so the new wait gets the full timeout.
    ''' </summary>
    Public Sub AvebusStatisticsPageInfoDataReq()
        Array.Clear(avebusStatisticsPageDataRequestFrame, 0, avebusStatisticsPageDataRequestFrame.Length)

        avebusStatisticsPageDataRequestFrame = avebusStatisticsPageInfoDataRequestFrame()

        avebusStatisticsPageSendMessage(avebusStatisticsPageDataRequestFrame)

        avebusStatisticsPageDataResponseWaitingFlag = True

        Dim avebusStatisticPageDataResponseWaitingThreadHandle As New System.Threading.Thread _
               (AddressOf _threadAvebusStatisticPageDataResponseWaiting)

        ' Storing the new thread lets any older waiting thread see that it is no longer current
        ' and exit when it next wakes.
        avebusStatisticsPageWaitingThread = avebusStatisticPageDataResponseWaitingThreadHandle
        timeoutCounter = 0
        avebusStatisticPageDataResponseWaitingThreadHandle.Start()

    End Sub

    ''' <summary>
    ''' Layout: bytes 0-1 are fixed, byte 2 is the address, byte 3 is the channel and byte 4 holds
    ''' the type in its high nibble. Bytes 5-6 hold the UID and bytes 7-8 the UABC, each high byte
    ''' first. Byte 9 is the reset-counters choice, and bytes 10-11 hold the checksum.
    ''' </summary>
    Public Function avebusStatisticsPageInfoDataRequestFrame() As Byte()
        Dim localChecksum() As Byte
        Dim iniAvebusStatisticsPageDataRequestFrame(11) As Byte

        iniAvebusStatisticsPageDataRequestFrame(0) = 24
        iniAvebusStatisticsPageDataRequestFrame(1) = 11
        iniAvebusStatisticsPageDataRequestFrame(2) = Int32.Parse _
                (lblAvebusStatisticsAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier)
        iniAvebusStatisticsPageDataRequestFrame(3) = 1  'solo canale 1
        ' A type of "3" becomes 0x30. The reply check shifts it back down to 3 to compare with the
        ' sender type.
        iniAvebusStatisticsPageDataRequestFrame(4) = Int32.Parse _
                (frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4 'solo canale 1                                                  
        ' The UID is split high byte first: "1A2B" gives 0x1A here and 0x2B in the next byte.
        iniAvebusStatisticsPageDataRequestFrame(5) = Int32.Parse _
                (lblAvebusStatisticsUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        iniAvebusStatisticsPageDataRequestFrame(6) = Int32.Parse _
                (lblAvebusStatisticsUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        iniAvebusStatisticsPageDataRequestFrame(7) = Int32.Parse _
                (lblAvebusStatisticsPageUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8 'solo canale 1
        iniAvebusStatisticsPageDataRequestFrame(8) = Int32.Parse _
                (lblAvebusStatisticsPageUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF 'solo canale 1
        iniAvebusStatisticsPageDataRequestFrame(9) = ResetCounters.Checked

        ' The two checksum bytes returned fill the last two positions of the frame.
        localChecksum = crcCalc(iniAvebusStatisticsPageDataRequestFrame, 0)
        iniAvebusStatisticsPageDataRequestFrame(iniAvebusStatisticsPageDataRequestFrame.Length - 2) = localChecksum(0)
        iniAvebusStatisticsPageDataRequestFrame(iniAvebusStatisticsPageDataRequestFrame.Length - 1) = localChecksum(1)
        Return iniAvebusStatisticsPageDataRequestFrame
    End Function

    Private timerOverflow As Integer = 40
    Private timeoutCounter As Integer
    Private avebusStatisticsPageWaitingThread As Thread
    ''' <summary>
    ''' Wakes every 100 ms, and the timeout fires on the 41st tick, roughly 4.1 seconds after the
    ''' start.
    ''' </summary>
    Private Sub _threadAvebusStatisticPageDataResponseWaiting()
        Do While True
            Thread.Sleep(100)
            ' A newer request has replaced this thread, so this one stops without touching the
            ' counter or the page.
            If Thread.CurrentThread IsNot avebusStatisticsPageWaitingThread Then
                Exit Sub
            End If
            timeoutCounter += 1
            If timeoutCounter > timerOverflow Then
                Console.WriteLine("frmAveBusStatisticsPage: TimeOut AVEBUS STATISTICS PAGE DATA RESPONSE")

                avebusStatisticsPageDataResponseWaitingFlag = False

                avebusStatisticsPageProgDrawResult(avebusStatisticsPageProgResult.REQ_TIMEOUT)

                timeoutCounter = 0
                Exit Do

            End If

            ' A reply cleared the flag, so the thread ends quietly; the reply handler has already
            ' drawn the result.
            If Not avebusStatisticsPageDataResponseWaitingFlag Then
                timeoutCounter = 0
                Exit Sub
            End If
        Loop
    End Sub

    ''' <summary>
    ''' The checks run in order: checksum, then waiting flag, then sender address, then sender type,
    ''' then the echoed UID and UABC. Any failure logs a message and leaves the flag set, so the
    ''' wait continues until a matching reply or the timeout.
    ''' </summary>
    Public Sub avebusStatisticsPageReceivedCheckAndParse _
                    (StructAveMsg As frmMainMDI.StructAveMsg)


        Dim receivedChecksum(1) As Byte
        Dim calculatedChecksum(1) As Byte

        receivedChecksum(0) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 2)
        receivedChecksum(1) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 1)

        ' The checksum is computed over the first msgLen bytes and compared with the two bytes at
        ' the end of the message.
        calculatedChecksum = crcCalc(StructAveMsg.dataBytes, StructAveMsg.msgLen)

        If Not byteArrayEqualCheck(receivedChecksum, calculatedChecksum) Then
            Console.WriteLine("frmAveBusStatisticsPage: CRC error ")
            Exit Sub
        End If


        If avebusStatisticsPageDataResponseWaitingFlag Then
            Console.WriteLine("frmAveBusStatisticsPage: THERMO IOT OPTIONS PAGE DATA RESPONSE received ")
            If avebusStatisticsPageDataRequestFrame(2) <> StructAveMsg.emetA Then
                Console.WriteLine("frmAveBusStatisticsPage: Avebus Address incoerence.Message received from another address")
                Exit Sub
            End If
            ' For these message codes the sender-type comparison is skipped, and only the address,
            ' UID and UABC have to match.
            If StructAveMsg.dataBytes(9) = 0 And (StructAveMsg.dataBytes(10) = 53 Or StructAveMsg.dataBytes(10) = 54 Or StructAveMsg.dataBytes(10) = 48 And frmMainMDI.getNumberOfFuntionForThisDevice = "4") Then
                'i msg 53 e 54 vengono emessi ciclicamente e quindi non c'è coincidenza di tipo.L'emet_num dei msg 50 (provenieniti da scalda acqua aventi ingressi analogici tipo 4)
                'non è determinante per la cerca della pagina ma lo è per richiedere una pagina di un certo tipo                                  
            Else
                If ((avebusStatisticsPageDataRequestFrame(4) And &HF0) >> 4) <> StructAveMsg.emet Then
                    Console.WriteLine("frmAveBusStatisticsPage: Avebus Address incoerence.Message received from another type")
                    Exit Sub
                End If

            End If

            Dim receivedUabc(1) As Byte
            Dim sentUid(1) As Byte
            Dim receivedUid(1) As Byte
            Dim sentUabc(1) As Byte

            receivedUid(0) = StructAveMsg.dataBytes(5)
            receivedUid(1) = StructAveMsg.dataBytes(6)

            receivedUabc(0) = StructAveMsg.dataBytes(7)
            receivedUabc(1) = StructAveMsg.dataBytes(8)

            sentUid(0) = avebusStatisticsPageDataRequestFrame(5)
            sentUid(1) = avebusStatisticsPageDataRequestFrame(6)

            sentUabc(0) = avebusStatisticsPageDataRequestFrame(7)
            sentUabc(1) = avebusStatisticsPageDataRequestFrame(8)

            ' The reply must echo the UID and UABC sent in bytes 5-8; otherwise it belongs to
            ' another device.
            If Not byteArrayEqualCheck(receivedUid, sentUid) Then
                Console.WriteLine("frmAveBusStatisticsPage: UID error   ")
                Exit Sub
            End If

            If Not byteArrayEqualCheck(receivedUabc, sentUabc) Then
                Console.WriteLine("frmAveBusStatisticsPage: UABC error   ")
                Exit Sub
            End If

            ' Clearing the flag before filling the page makes the waiting thread exit at its next
            ' wake.
            avebusStatisticsPageDataResponseWaitingFlag = False

            avebusStatisticsPageFillPage(StructAveMsg)

            avebusStatisticsPageProgDrawResult(avebusStatisticsPageProgResult.REQ_OK)

        Else
            Console.WriteLine("frmThermoIotOptionsPage: unexpected ROUTINE DATA RESPONSE  received ")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Bytes 10-17 form four 16-bit values, high byte first: 0x01 and 0x2C give 256 + 44 = 300.
    ''' Bytes 19-26 go one each to the fifth through twelfth labels, and byte 18 goes to the last
    ''' label.
    ''' </summary>
    Private Sub avebusStatisticsPageFillPage(StructAveMsg As frmMainMDI.StructAveMsg)
        Dim LocalDOUT As Integer = 0
        LocalDOUT = CType(StructAveMsg.dataBytes(10), Decimal)
        LocalDOUT <<= 8
        LabelPar1.Text = (LocalDOUT + CType(StructAveMsg.dataBytes(11), Decimal)).ToString

        LocalDOUT = CType(StructAveMsg.dataBytes(12), Decimal)
        LocalDOUT <<= 8
        LabelPar2.Text = (LocalDOUT + CType(StructAveMsg.dataBytes(13), Decimal)).ToString

        LocalDOUT = CType(StructAveMsg.dataBytes(14), Decimal)
        LocalDOUT <<= 8
        LabelPar3.Text = (LocalDOUT + CType(StructAveMsg.dataBytes(15), Decimal)).ToString

        LocalDOUT = CType(StructAveMsg.dataBytes(16), Decimal)
        LocalDOUT <<= 8
        LabelPar4.Text = (LocalDOUT + CType(StructAveMsg.dataBytes(17), Decimal)).ToString

        LabelPar5.Text = CType(StructAveMsg.dataBytes(19), Decimal).ToString
        LabelPar6.Text = CType(StructAveMsg.dataBytes(20), Decimal).ToString
        LabelPar7.Text = CType(StructAveMsg.dataBytes(21), Decimal).ToString
        LabelPar8.Text = CType(StructAveMsg.dataBytes(22), Decimal).ToString
        LabelPar9.Text = CType(StructAveMsg.dataBytes(23), Decimal).ToString
        LabelPar10.Text = CType(StructAveMsg.dataBytes(24), Decimal).ToString
        LabelPar11.Text = CType(StructAveMsg.dataBytes(25), Decimal).ToString
        LabelPar12.Text = CType(StructAveMsg.dataBytes(26), Decimal).ToString
        LabelPar13.Text = CType(StructAveMsg.dataBytes(18), Decimal).ToString
    End Sub

    Private Sub avebusStatisticsPageProgDrawResult _
                (result As Integer)
        ' A waiting thread hands its result to the window's thread.
        If InvokeRequired Then
            BeginInvoke(New Action(Of Integer)(AddressOf avebusStatisticsPageProgDrawResult), result)
            Exit Sub
        End If

        Select Case result

            Case avebusStatisticsPageProgResult.WAIT

            Case avebusStatisticsPageProgResult.REQ_OK

                indirectRefreshLabel(lblAvebusStatisticsResult, "", Color.White, True)


            Case avebusStatisticsPageProgResult.REQ_TIMEOUT

                indirectRefreshLabel _
                    (lblAvebusStatisticsResult, "< REQ TIMEOUT >", Color.Red, True)

        End Select

        ' Runs for every result, including WAIT, so the buttons come back whatever the outcome.
        enablePageElements()

    End Sub

    ''' <summary>
    ''' Every byte is bitwise inverted before writing, so 0x18 goes out as 0xE7. The stored frame
    ''' keeps the plain bytes that the reply handler compares against.
    ''' </summary>
    Private Sub avebusStatisticsPageSendMessage(buffer() As Byte)


        disablePageElements()
        Dim complementedBuffer(buffer.Length - 1) As Byte

        For index As Integer = 0 To buffer.Length - 1
            complementedBuffer(index) = Not buffer(index)
        Next

        frmMainMDI.BRALANOR232_Write _
            (complementedBuffer, 0, complementedBuffer.Length, False, True)


    End Sub

End Class
