' Edits a 64-bit setting for one DALI dimmer through 64 text boxes whose back colour is the data:
' blue means set, black means clear. A read builds a request frame, sends it bit-inverted through
' frmMainMDI, raises a waiting flag and starts a polling thread.
' DALIdimmerBufferReceivedCheckAndParse clears that flag when a reply with a matching CRC, address
' and type arrives, then repaints the boxes from the reply's bitmap; otherwise the thread reports
' a timeout. A write packs the current colours back into a frame and sends it without waiting.
' Clicking a box marks or unmarks a run of four consecutive boxes, tracked in
' DALIdimmerPartenerInfo, and DALIdimmerFormInit must run once first because every loop and index
' walks the box list it fills.
Imports System.Threading

Public Class frmDALIdimmerRGBW

    ''' <summary>
    ''' Holds the 64 boxes in order txtRgbw01 to txtRgbw64, so list index i maps to bit i of the
    ''' 8-byte bitmap in frames. Their BackColor is the only copy of that bitmap on this side:
    ''' Color.Blue is read as 1 and any other colour as 0.
    ''' </summary>
    Private DALIdimmerCollection As New List(Of TextBox)
    ''' <summary>
    ''' One entry per box, 0 when the box is in no run, otherwise its position 1 to 4 inside a run
    ''' of four consecutive boxes. setUnsetPartner uses the position to find the run's ends; for
    ''' example, value 3 at index 12 means the run is 10 to 13.
    ''' </summary>
    Private DALIdimmerPartenerInfo(63) As Integer

    ''' <summary>
    ''' Keeps the last request frame built, which the parser reads to check that a reply comes from
    ''' the address and type asked for; DALIdimmerTypeRequest replaces this array with the 8-byte
    ''' one from createDALIdimmerTypeRequestFrame.
    ''' </summary>
    Private DALIdimmerTypeRequestFrame(8) As Byte
    ''' <summary>
    ''' Last configuration frame sent; replaced by the 16-byte array from
    ''' createDALIdimmerConfigModfyFrame on each write.
    ''' </summary>
    Private DALIdimmerTypeConfigModfyFrame(8) As Byte
    ''' <summary>
    ''' True only between sending a request and either a matching reply or the timeout; the parser
    ''' ignores replies while it is False, and the polling thread ends when it drops.
    ''' </summary>
    Private DALIdimmerTypeResponseFlagWaiting As Boolean = False

    ''' <summary>
    ''' Tick limit for the polling thread; at 100 ms per tick a timeout is reported on the 41st
    ''' tick.
    ''' </summary>
    Private timerOverflow As Integer = 40
    ''' <summary>
    ''' Shared between the UI thread, which zeroes it at each request, and the polling thread, which
    ''' counts it up.
    ''' </summary>
    Private timeoutCounter As Integer
    ''' <summary>
    ''' Only the thread stored here may count and report; an older thread sees it has been replaced
    ''' and exits.
    ''' </summary>
    Private currentWaitingThread As Thread

    ''' <summary>
    ''' Codes passed to DALIdimmerProgDrawResult, which takes them as Integer and picks the label
    ''' text, the colour and whether the controls come back.
    ''' </summary>
    Public Enum DALIdimmerResult As Byte
        PRG_OK = 0
        REQ_TIMEOUT = 1
        WAIT = 2
        DATA_RECEIVED = 3
    End Enum

    ''' <summary>
    ''' Must run exactly once before the other methods. With an empty list the loops do nothing and
    ''' setUnsetPartner fails on indexing. A second call adds the boxes again, giving 128 entries
    ''' whose bit positions run past the 16-byte config frame (index 127 maps to byte 21).
    ''' </summary>
    Public Sub DALIdimmerFormInit()

        'Add Indoor manual button On of Collection
        DALIdimmerCollection.Add(txtRgbw01)
        DALIdimmerCollection.Add(txtRgbw02)
        DALIdimmerCollection.Add(txtRgbw03)
        DALIdimmerCollection.Add(txtRgbw04)
        DALIdimmerCollection.Add(txtRgbw05)
        DALIdimmerCollection.Add(txtRgbw06)
        DALIdimmerCollection.Add(txtRgbw07)
        DALIdimmerCollection.Add(txtRgbw08)
        DALIdimmerCollection.Add(txtRgbw09)
        DALIdimmerCollection.Add(txtRgbw10)
        DALIdimmerCollection.Add(txtRgbw11)
        DALIdimmerCollection.Add(txtRgbw12)
        DALIdimmerCollection.Add(txtRgbw13)
        DALIdimmerCollection.Add(txtRgbw14)
        DALIdimmerCollection.Add(txtRgbw15)
        DALIdimmerCollection.Add(txtRgbw16)
        DALIdimmerCollection.Add(txtRgbw17)
        DALIdimmerCollection.Add(txtRgbw18)
        DALIdimmerCollection.Add(txtRgbw19)
        DALIdimmerCollection.Add(txtRgbw20)
        DALIdimmerCollection.Add(txtRgbw21)
        DALIdimmerCollection.Add(txtRgbw22)
        DALIdimmerCollection.Add(txtRgbw23)
        DALIdimmerCollection.Add(txtRgbw24)
        DALIdimmerCollection.Add(txtRgbw25)
        DALIdimmerCollection.Add(txtRgbw26)
        DALIdimmerCollection.Add(txtRgbw27)
        DALIdimmerCollection.Add(txtRgbw28)
        DALIdimmerCollection.Add(txtRgbw29)
        DALIdimmerCollection.Add(txtRgbw30)
        DALIdimmerCollection.Add(txtRgbw31)
        DALIdimmerCollection.Add(txtRgbw32)
        DALIdimmerCollection.Add(txtRgbw33)
        DALIdimmerCollection.Add(txtRgbw34)
        DALIdimmerCollection.Add(txtRgbw35)
        DALIdimmerCollection.Add(txtRgbw36)
        DALIdimmerCollection.Add(txtRgbw37)
        DALIdimmerCollection.Add(txtRgbw38)
        DALIdimmerCollection.Add(txtRgbw39)
        DALIdimmerCollection.Add(txtRgbw40)
        DALIdimmerCollection.Add(txtRgbw41)
        DALIdimmerCollection.Add(txtRgbw42)
        DALIdimmerCollection.Add(txtRgbw43)
        DALIdimmerCollection.Add(txtRgbw44)
        DALIdimmerCollection.Add(txtRgbw45)
        DALIdimmerCollection.Add(txtRgbw46)
        DALIdimmerCollection.Add(txtRgbw47)
        DALIdimmerCollection.Add(txtRgbw48)
        DALIdimmerCollection.Add(txtRgbw49)
        DALIdimmerCollection.Add(txtRgbw50)
        DALIdimmerCollection.Add(txtRgbw51)
        DALIdimmerCollection.Add(txtRgbw52)
        DALIdimmerCollection.Add(txtRgbw53)
        DALIdimmerCollection.Add(txtRgbw54)
        DALIdimmerCollection.Add(txtRgbw55)
        DALIdimmerCollection.Add(txtRgbw56)
        DALIdimmerCollection.Add(txtRgbw57)
        DALIdimmerCollection.Add(txtRgbw58)
        DALIdimmerCollection.Add(txtRgbw59)
        DALIdimmerCollection.Add(txtRgbw60)
        DALIdimmerCollection.Add(txtRgbw61)
        DALIdimmerCollection.Add(txtRgbw62)
        DALIdimmerCollection.Add(txtRgbw63)
        DALIdimmerCollection.Add(txtRgbw64)

        ' Starts every box outside any run; each entry becomes 0, which setUnsetPartner reads as
        ' free.
        Array.Clear(DALIdimmerPartenerInfo, 0, DALIdimmerPartenerInfo.Length)

    End Sub
    ''' <summary>
    ''' Paints every box black, meaning all 64 bits clear, without touching DALIdimmerPartenerInfo,
    ''' so run positions recorded earlier stay in the table.
    ''' </summary>
    Public Sub DALIdimmerSetDefaultValues()

        'Set default BackColor
        For i As Integer = 0 To DALIdimmerCollection.Count - 1
            DALIdimmerCollection(i).BackColor = Color.Black
        Next

    End Sub
    ''' <summary>
    ''' Steps of a read, in order: the frame goes out first, which also disables the controls. Then
    ''' the waiting flag is raised so the parser accepts the reply. Then WAIT is drawn and a fresh
    ''' polling thread starts. The controls come back only through DATA_RECEIVED or REQ_TIMEOUT.
    ''' </summary>
    Public Sub DALIdimmerTypeRequest()

        'Clear Indoor frame
        Array.Clear(DALIdimmerTypeRequestFrame, 0, DALIdimmerTypeRequestFrame.Length)
        'create the message
        DALIdimmerTypeRequestFrame = createDALIdimmerTypeRequestFrame()
        'enable sending process elements
        DALIdimmerSendMessage(DALIdimmerTypeRequestFrame)
        'Set the Flag Waiting
        DALIdimmerTypeResponseFlagWaiting = True
        'Draw something in the Motor prg Control for inform the user
        DALIdimmerProgDrawResult(DALIdimmerResult.WAIT)
        'Start timeout waiting Thread
        Dim waitingThread As New Threading.Thread(AddressOf _threadDALIdimmerTypeResponseWaiting)
        ' Stored before Start so the new thread already sees itself as current; a thread from an
        ' earlier request stops at its next tick instead of reporting a stale timeout.
        currentWaitingThread = waitingThread
        ' Zeroed before Start so the new thread counts a full 41 ticks from this request.
        timeoutCounter = 0
        waitingThread.Start()

    End Sub
    ''' <summary>
    ''' Unlike a read, this raises no waiting flag and starts no thread. PRG_OK is drawn straight
    ''' after sending, which re-enables the controls that DALIdimmerSendMessage has just disabled.
    ''' </summary>
    Public Sub DALIdimmerTypeConfigModify()

        'Clear indoor
        Array.Clear(DALIdimmerTypeConfigModfyFrame, 0, DALIdimmerTypeConfigModfyFrame.Length)

        'create the message -> for now fetch the Array in the Motor Prg Array
        DALIdimmerTypeConfigModfyFrame = createDALIdimmerConfigModfyFrame()

        'send Grab Motor
        DALIdimmerSendMessage(DALIdimmerTypeConfigModfyFrame)  'grab motor

        'Draw something in the Motor prg Control for inform the user
        DALIdimmerProgDrawResult(DALIdimmerResult.PRG_OK)

    End Sub

    ''' <summary>
    ''' Builds the 8-byte read request: the header, a length byte of 7 (the frame size minus one),
    ''' the driver address, the command bytes, and a two-byte CRC in bytes 6 and 7. The address is
    ''' the two hex text boxes in frmMainMDI.lights joined as one string; for example, "1" and "A"
    ''' give "1A", parsed as hex to 26.
    ''' </summary>
    Public Function createDALIdimmerTypeRequestFrame() As Byte()

        Dim DALIdimmerTypeRequestFrame(7) As Byte

        DALIdimmerTypeRequestFrame(0) = &H98 'Header for DALI command
        DALIdimmerTypeRequestFrame(1) = &H7 'Lenght of the message
        ' Integer.Parse throws FormatException on empty or non-hex text. CByte throws
        ' OverflowException above 255, for example "1" and "00" giving 256. Either exception
        ' leaves the frame unbuilt and nothing is sent.
        DALIdimmerTypeRequestFrame(2) = CByte(Integer.Parse(frmMainMDI.lights.addH.Text + frmMainMDI.lights.addL.Text, System.Globalization.NumberStyles.AllowHexSpecifier)) 'Driver Address
        DALIdimmerTypeRequestFrame(3) = 1   'Command
        ' The parser takes the high nibble of this byte as the expected reply type: (&H30 And
        ' &HF0) >> 4 = 3.
        DALIdimmerTypeRequestFrame(4) = &H30 'Command characteristics
        DALIdimmerTypeRequestFrame(5) = &HD0  ' Command Lenght
        ' crcCalc receives the frame while bytes 6 and 7 are still zero; its two result bytes are
        ' then stored in that order at the end.
        Dim DALIdimmerTypeCrcChar() As Byte = SupportFunctionsClass.crcCalc(DALIdimmerTypeRequestFrame, 0) ' command CRC
        DALIdimmerTypeRequestFrame(DALIdimmerTypeRequestFrame.Length - 2) = DALIdimmerTypeCrcChar(0)
        DALIdimmerTypeRequestFrame(DALIdimmerTypeRequestFrame.Length - 1) = DALIdimmerTypeCrcChar(1)

        Return DALIdimmerTypeRequestFrame

    End Function
    ''' <summary>
    ''' Builds the 16-byte write frame. The header, address and bytes 3 to 4 match the request. The
    ''' length byte is 15 (6 + 9, the frame size minus one) and byte 5 is &amp;HD2. The 64 box bits
    ''' are packed into bytes 6 to 13, and the CRC fills bytes 14 and 15.
    ''' </summary>
    Public Function createDALIdimmerConfigModfyFrame() As Byte()

        Dim DALIdimmerTypeConfigModify As Byte() = New Byte(15) {}

        Dim byteLocal As Integer = 0
        Dim bitLocal As Integer = 0
        Dim byteResult As Integer = 0

        DALIdimmerTypeConfigModify(0) = &H98  '80 OR 88 CMD for AMP
        DALIdimmerTypeConfigModify(1) = (6 + 9) '0F
        DALIdimmerTypeConfigModify(2) = CByte(Integer.Parse(frmMainMDI.lights.addH.Text + frmMainMDI.lights.addL.Text, System.Globalization.NumberStyles.AllowHexSpecifier)) 'Driver Address
        DALIdimmerTypeConfigModify(3) = 1  '01                       'Command
        DALIdimmerTypeConfigModify(4) = &H30   '48                 'Command characteristics
        DALIdimmerTypeConfigModify(5) = &HD2   '210                 'Command Lenght

        ' here the indoor special
        For i As Integer = 0 To DALIdimmerCollection.Count - 1
            ' Box i goes to byte i \ 8 + 6, bit i Mod 8: box 10 lands in byte 7, bit 2, adding 4.
            ' Each bit is added once into a byte that starts at zero, so += acts as an OR, and a
            ' full byte reaches at most 255.
            byteLocal = (i \ 8) + 6
            bitLocal = (i Mod 8)
            ' Only exact Color.Blue counts as set; any other colour, not just black, packs as 0.
            If (DALIdimmerCollection(i).BackColor = Color.Blue) Then
                DALIdimmerTypeConfigModify(byteLocal) += (1 << bitLocal)
            End If
        Next

        ' As in the request, the CRC is computed with the last two bytes still zero and written
        ' into them afterwards.
        Dim DALIdimmerTypeCrcChar() As Byte = SupportFunctionsClass.crcCalc(DALIdimmerTypeConfigModify, 0)

        DALIdimmerTypeConfigModify(DALIdimmerTypeConfigModify.Length - 2) = DALIdimmerTypeCrcChar(0)
        DALIdimmerTypeConfigModify(DALIdimmerTypeConfigModify.Length - 1) = DALIdimmerTypeCrcChar(1)

        Return DALIdimmerTypeConfigModify

    End Function

    ''' <summary>
    ''' Polls every 100 ms. After the 41st tick, when the counter exceeds timerOverflow = 40 (about
    ''' 4.1 s), it reports REQ_TIMEOUT. The count starts from zero at each request, and a thread
    ''' replaced by a newer request ends without counting or reporting.
    ''' </summary>
    Private Sub _threadDALIdimmerTypeResponseWaiting()

        ' The loop ends only by being replaced, by timing out, or by seeing the flag cleared.
        While (True)

            ' wait for the answer
            Thread.Sleep(100)
            ' Checked after the sleep, so a thread replaced during its 100 ms pause leaves before
            ' touching the shared counter or the flag.
            If Thread.CurrentThread IsNot currentWaitingThread Then
                Exit While
            End If
            timeoutCounter += 1

            If (timeoutCounter > timerOverflow) Then 'TimeOut TUrn ON response period
                Console.WriteLine("FrmDALIdimmer: TimeOut DALI DEVICE TYPE RESPONSE")
                ' Dropping the flag before reporting makes a late reply to this request fall into
                ' the parser's unexpected-message branch.
                DALIdimmerTypeResponseFlagWaiting = False
                ' Called from the waiting thread, which hands the result to the UI thread.
                DALIdimmerProgDrawResult(DALIdimmerResult.REQ_TIMEOUT)
                timeoutCounter = 0
                Exit While
            ElseIf (DALIdimmerTypeResponseFlagWaiting = False) Then
                ' The parser cleared the flag after a matching reply and has already drawn
                ' DATA_RECEIVED, so this exit reports nothing.
                timeoutCounter = 0
                Exit While
            End If
        End While
    End Sub

    ''' <summary>
    ''' A frame is dropped on a CRC mismatch. Otherwise it counts only while a read is pending, only
    ''' from the address in byte 2 of the last request, and only with the type in that request's
    ''' byte 4 high nibble (3). A matching reply clears the flag, which ends the polling thread at
    ''' its next tick. It then repaints the boxes from bytes 6 to 13 and draws DATA_RECEIVED.
    ''' </summary>
    Public Sub DALIdimmerBufferReceivedCheckAndParse(ByVal StructAveMsg As frmMainMDI.StructAveMsg)

        Dim byteLocal As Integer = 0
        Dim bitLocal As Integer = 0
        Dim byteResult As Integer = 0
        Dim crcReceivedByte(1) As Byte
        Dim crcCalcByte(1) As Byte

        'check CRC
        crcReceivedByte(0) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 2) ' penultimo byte
        crcReceivedByte(1) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 1) ' ultimo byte
        crcCalcByte = SupportFunctionsClass.crcCalc(StructAveMsg.dataBytes, StructAveMsg.msgLen)
        ' On mismatch the frame is dropped before any state changes, so a pending read keeps
        ' waiting.
        If (Not SupportFunctionsClass.byteArrayEqualCheck(crcReceivedByte, crcCalcByte)) Then
            Console.WriteLine("FrmDALIdimmer: CRC error ")
            Return
        End If

        ' While no read is pending the frame is only logged, so replies to writes and late replies
        ' change nothing.
        If DALIdimmerTypeResponseFlagWaiting Then

            'OK signal arrived
            Console.WriteLine("FrmDALIdimmer: DALI DEVICE TYPE RESPONSE received ")

            'Stop the waiting
            If (DALIdimmerTypeRequestFrame(2) <> StructAveMsg.emetA) Then
                Console.WriteLine("FrmDALIdimmer: Avebus Address incoerence.Message received from another address")
                Return
            Else
                ' Reached only once the address matched. On either mismatch the flag stays raised,
                ' so the thread keeps waiting for the right sender until its timeout.
                If ((DALIdimmerTypeRequestFrame(4) And &HF0) >> 4 <> StructAveMsg.emet) Then
                    Console.WriteLine("FrmDALIdimmer: Avebus Address incoerence.Message received from another type")
                    Return
                Else
                    ' Cleared only after both checks pass; this is the signal the polling thread
                    ' watches.
                    DALIdimmerTypeResponseFlagWaiting = False
                End If
            End If

            ' Reverses the packing in createDALIdimmerConfigModfyFrame: box 10 reads byte 7, masks
            ' bit 2 with 4 and shifts the result down to 0 or 1. Only colours change and
            ' DALIdimmerPartenerInfo keeps its values, so a later write sends back exactly the
            ' colours drawn here.
            For i As Integer = 0 To DALIdimmerCollection.Count - 1
                byteLocal = (i \ 8) + 6
                bitLocal = (i Mod 8)
                byteResult = (StructAveMsg.dataBytes(byteLocal) And (1 << bitLocal)) >> bitLocal
                If byteResult = 1 Then
                    DALIdimmerCollection(i).BackColor = Color.Blue
                Else
                    DALIdimmerCollection(i).BackColor = Color.Black
                End If
            Next

            Console.WriteLine("FrmDALIdimmer: DALI DEVICE TYPE MESSAGE received ")

            ' Drawn after every box is repainted, so the controls come back only once the new
            ' bitmap is shown.
            DALIdimmerProgDrawResult(DALIdimmerResult.DATA_RECEIVED)

        Else
            Console.WriteLine("FrmDALIdimmer: unexpected DALI DEVICE TYPE MESSAGE  received ")
        End If

    End Sub

    ''' <summary>
    ''' PRG_OK, DATA_RECEIVED and REQ_TIMEOUT re-enable the controls; WAIT only changes the
    ''' message.
    ''' </summary>
    Private Sub DALIdimmerProgDrawResult(ByVal result As Integer)
        ' The waiting thread's timeout hands the result to the window's thread.
        If InvokeRequired Then
            ' BeginInvoke queues this same method with the same code on the window's thread and
            ' returns at once, so a caller such as the polling thread never blocks on the UI.
            BeginInvoke(New Action(Of Integer)(AddressOf DALIdimmerProgDrawResult), result)
            Exit Sub
        End If
        ' Every case below runs on the window's thread because of the check above.
        Select Case result
            Case DALIdimmerResult.PRG_OK
                SupportFunctionsClass.IndirectRefreshLabel(lblDALIdimmerMessage, frmMainMDI.getLanguageText(697, 255), Color.Lime, True)
                enablePageElements()
            Case DALIdimmerResult.REQ_TIMEOUT
                SupportFunctionsClass.IndirectRefreshLabel(lblDALIdimmerMessage, "Connection Time out with device with AveBus address 0x" + frmMainMDI.lights.addH.Text + frmMainMDI.lights.addL.Text, Color.Red, True)
                ' Here enablePageElements is queued once more rather than called directly, so it
                ' runs after the current message finishes; the controls still come back.
                Me.BeginInvoke(New MethodInvoker(AddressOf enablePageElements))
            Case DALIdimmerResult.WAIT
                ' The address text is read again at draw time, so the label shows whatever the
                ' boxes hold now.
                SupportFunctionsClass.IndirectRefreshLabel(lblDALIdimmerMessage, frmMainMDI.getLanguageText(695, 255) + frmMainMDI.lights.addH.Text + frmMainMDI.lights.addL.Text, Color.Yellow, True)
            Case DALIdimmerResult.DATA_RECEIVED
                SupportFunctionsClass.IndirectRefreshLabel(lblDALIdimmerMessage, "", Color.Black, True)
                enablePageElements()
        End Select
    End Sub

    ''' <summary>
    ''' Disabled boxes raise no Click, so run edits are blocked while a frame is in flight.
    ''' </summary>
    Public Sub disablePageElements()

        btnReloadDimConf.Enabled = False
        btnUpdateDimConf.Enabled = False

        For i As Integer = 0 To (DALIdimmerCollection.Count - 1)
            DALIdimmerCollection(i).Enabled = False
        Next

    End Sub
    ''' <summary>
    ''' Counterpart of disablePageElements; DALIdimmerProgDrawResult calls it for every result
    ''' except WAIT.
    ''' </summary>
    Public Sub enablePageElements()

        btnReloadDimConf.Enabled = True
        btnUpdateDimConf.Enabled = True

        For i As Integer = 0 To (DALIdimmerCollection.Count - 1)
            DALIdimmerCollection(i).Enabled = True
        Next

    End Sub
    Private Sub DALIdimmerSendMessage(ByVal buffer As Byte())

        ' The buttons and address boxes stay disabled until DALIdimmerProgDrawResult reports
        ' PRG_OK, DATA_RECEIVED or REQ_TIMEOUT.
        disablePageElements()
        ' The complemented copy leaves the caller's frame unchanged, so the stored request still
        ' holds the plain bytes the parser compares. Each byte is inverted: the header &H98 goes
        ' out as &H67, and the length 7 as &HF8.
        Dim buffToSend(buffer.Length - 1) As Byte
        For i As Integer = 0 To buffer.Length - 1
            buffToSend(i) = Not buffer(i)
        Next
        frmMainMDI.BRALANOR232_Write(buffToSend, 0, buffToSend.Length, False, True)

    End Sub
    ''' <summary>
    ''' Here elem is the index parsed from the clicked box's text, not the box's place in the list.
    ''' On a free entry it marks elem to elem+3 blue with positions 1 to 4, but only if elem is
    ''' below 61 and the next three are free; otherwise nothing changes. On a marked entry it clears
    ''' the whole run that entry belongs to.
    ''' </summary>
    Private Sub setUnsetPartner(ByVal elem As Integer)

        If DALIdimmerPartenerInfo(elem) = 0 Then ' set
            ' Index 60 is the last start that fits: 60 + 3 = 63, the top of both arrays. A free
            ' entry at 61, 62 or 63 cannot start a run.
            If elem < 61 Then ' check boundary before setting the elements
                For i2 As Integer = 1 To 3
                    ' One taken entry among the next three cancels the whole run, so runs never
                    ' overlap; for example, runs starting at 10 and 12 cannot both exist.
                    If DALIdimmerPartenerInfo(elem + i2) <> 0 Then
                        Return
                    End If
                Next
                For i As Integer = 0 To (4 - 1)
                    DALIdimmerCollection(elem + i).BackColor = Color.Blue
                    DALIdimmerPartenerInfo(elem + i) = i + 1
                Next
            End If
        ElseIf (DALIdimmerPartenerInfo(elem) > 0) Then ' unset three
            ' From position k the run spans elem-(k-1) to elem+(4-k). Clicking index 12 with value
            ' 3 clears 12, 11 and 10 going down, and 12 and 13 going up. elem itself is cleared
            ' twice, and exactly four boxes end black.
            Dim variable1 As Integer = DALIdimmerPartenerInfo(elem) - 1
            Dim variable2 As Integer = 4 - DALIdimmerPartenerInfo(elem)

            For ind As Integer = 0 To variable1
                DALIdimmerPartenerInfo(elem - ind) = 0
                DALIdimmerCollection(elem - ind).BackColor = Color.Black
            Next
            For ind As Integer = 0 To variable2
                DALIdimmerPartenerInfo(elem + ind) = 0
                DALIdimmerCollection(elem + ind).BackColor = Color.Black
            Next
        End If

    End Sub
    ''' <summary>
    ''' Goes through the instance held by frmMainMDI.DALIdimmerRGBW, so the flag, frame and thread
    ''' state used are that instance's.
    ''' </summary>
    Private Sub ReadDALIDimmerConf(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReloadDimConf.Click

        frmMainMDI.DALIdimmerRGBW.DALIdimmerTypeRequest()

    End Sub

    ''' <summary>
    ''' Writes at once without a prior read; what goes out is whatever colours the boxes show.
    ''' </summary>
    Private Sub WriteDALIDimmerConf(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdateDimConf.Click

        DALIdimmerTypeConfigModify()

    End Sub

    ''' <summary>
    ''' Hide keeps the form object alive, so the colours, the run table and the box list are still
    ''' there the next time it is shown.
    ''' </summary>
    Private Sub btnCloseDALIdimmer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDALIdimmerExit.Click

        Hide()

    End Sub

    ''' <summary>
    ''' Each handler parses its own box's Text as the index for setUnsetPartner. Non-numeric text
    ''' throws FormatException, and a value outside 0 to 63 throws IndexOutOfRangeException there.
    ''' </summary>
    Private Sub txtRgbw01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw01.Click
        Dim temp As Integer = Integer.Parse(txtRgbw01.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw02.Click
        Dim temp As Integer = Integer.Parse(txtRgbw02.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw03.Click
        Dim temp As Integer = Integer.Parse(txtRgbw03.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw04.Click
        Dim temp As Integer = Integer.Parse(txtRgbw04.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw05.Click
        Dim temp As Integer = Integer.Parse(txtRgbw05.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw06.Click
        Dim temp As Integer = Integer.Parse(txtRgbw06.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw07.Click
        Dim temp As Integer = Integer.Parse(txtRgbw07.Text)
        setUnsetPartner(temp)
    End Sub

    ''' <summary>
    ''' Same as the other handlers; the blank lines change nothing.
    ''' </summary>
    Private Sub txtRgbw08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw08.Click

        Dim temp As Integer = Integer.Parse(txtRgbw08.Text)
        setUnsetPartner(temp)

    End Sub

    Private Sub txtRgbw09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw09.Click
        Dim temp As Integer = Integer.Parse(txtRgbw09.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw10.Click
        Dim temp As Integer = Integer.Parse(txtRgbw10.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw11.Click
        Dim temp As Integer = Integer.Parse(txtRgbw11.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw12.Click
        Dim temp As Integer = Integer.Parse(txtRgbw12.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw13.Click
        Dim temp As Integer = Integer.Parse(txtRgbw13.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw14.Click
        Dim temp As Integer = Integer.Parse(txtRgbw14.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw15.Click
        Dim temp As Integer = Integer.Parse(txtRgbw15.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw16.Click
        Dim temp As Integer = Integer.Parse(txtRgbw16.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw17.Click
        Dim temp As Integer = Integer.Parse(txtRgbw17.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw18.Click
        Dim temp As Integer = Integer.Parse(txtRgbw18.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw19.Click
        Dim temp As Integer = Integer.Parse(txtRgbw19.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw20.Click
        Dim temp As Integer = Integer.Parse(txtRgbw20.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw21.Click
        Dim temp As Integer = Integer.Parse(txtRgbw21.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw22.Click
        Dim temp As Integer = Integer.Parse(txtRgbw22.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw23.Click
        Dim temp As Integer = Integer.Parse(txtRgbw23.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw24.Click
        Dim temp As Integer = Integer.Parse(txtRgbw24.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw25.Click
        Dim temp As Integer = Integer.Parse(txtRgbw25.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw26.Click
        Dim temp As Integer = Integer.Parse(txtRgbw26.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw27.Click
        Dim temp As Integer = Integer.Parse(txtRgbw27.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw28.Click
        Dim temp As Integer = Integer.Parse(txtRgbw28.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw29.Click
        Dim temp As Integer = Integer.Parse(txtRgbw29.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw30.Click
        Dim temp As Integer = Integer.Parse(txtRgbw30.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw31.Click
        Dim temp As Integer = Integer.Parse(txtRgbw31.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw32.Click
        Dim temp As Integer = Integer.Parse(txtRgbw32.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw33.Click
        Dim temp As Integer = Integer.Parse(txtRgbw33.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw34.Click
        Dim temp As Integer = Integer.Parse(txtRgbw34.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw35.Click
        Dim temp As Integer = Integer.Parse(txtRgbw35.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw36.Click
        Dim temp As Integer = Integer.Parse(txtRgbw36.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw37.Click
        Dim temp As Integer = Integer.Parse(txtRgbw37.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw38.Click
        Dim temp As Integer = Integer.Parse(txtRgbw38.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw39.Click
        Dim temp As Integer = Integer.Parse(txtRgbw39.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw40.Click
        Dim temp As Integer = Integer.Parse(txtRgbw40.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw41.Click
        Dim temp As Integer = Integer.Parse(txtRgbw41.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw42.Click
        Dim temp As Integer = Integer.Parse(txtRgbw42.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw43.Click
        Dim temp As Integer = Integer.Parse(txtRgbw43.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw44.Click
        Dim temp As Integer = Integer.Parse(txtRgbw44.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw45.Click
        Dim temp As Integer = Integer.Parse(txtRgbw45.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw46.Click
        Dim temp As Integer = Integer.Parse(txtRgbw46.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw47.Click
        Dim temp As Integer = Integer.Parse(txtRgbw47.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw48.Click
        Dim temp As Integer = Integer.Parse(txtRgbw48.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw49.Click
        Dim temp As Integer = Integer.Parse(txtRgbw49.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw50.Click
        Dim temp As Integer = Integer.Parse(txtRgbw50.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw51.Click
        Dim temp As Integer = Integer.Parse(txtRgbw51.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw52.Click
        Dim temp As Integer = Integer.Parse(txtRgbw52.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw53_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw53.Click
        Dim temp As Integer = Integer.Parse(txtRgbw53.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw54.Click
        Dim temp As Integer = Integer.Parse(txtRgbw54.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw55.Click
        Dim temp As Integer = Integer.Parse(txtRgbw55.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw56_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw56.Click
        Dim temp As Integer = Integer.Parse(txtRgbw56.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw57_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw57.Click
        Dim temp As Integer = Integer.Parse(txtRgbw57.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw58_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw58.Click
        Dim temp As Integer = Integer.Parse(txtRgbw58.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw59_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw59.Click
        Dim temp As Integer = Integer.Parse(txtRgbw59.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw60_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw60.Click
        Dim temp As Integer = Integer.Parse(txtRgbw60.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw61_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw61.Click
        Dim temp As Integer = Integer.Parse(txtRgbw61.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw62_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw62.Click
        Dim temp As Integer = Integer.Parse(txtRgbw62.Text)
        setUnsetPartner(temp)
    End Sub

    Private Sub txtRgbw63_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw63.Click
        Dim temp As Integer = Integer.Parse(txtRgbw63.Text)
        setUnsetPartner(temp)
    End Sub

    ''' <summary>
    ''' The last box in the list. If its text parses to 61, 62 or 63 and that entry is free, a click
    ''' does nothing, but it can still clear a run the entry belongs to.
    ''' </summary>
    Private Sub txtRgbw64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRgbw64.Click
        Dim temp As Integer = Integer.Parse(txtRgbw64.Text)
        setUnsetPartner(temp)
    End Sub

End Class
