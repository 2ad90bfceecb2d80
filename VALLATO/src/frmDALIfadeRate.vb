''' <summary>
''' Reads and writes sixteen per-group fade-rate settings of a DALI device whose Avebus address is
''' typed into frmMainMDI.lights. A read builds a short request frame, sends it with every byte
''' inverted, raises a waiting flag and starts a background thread that polls that flag every 100
''' ms. The thread stops when DALIfadeRateBufferReceivedCheckAndParse accepts a matching reply,
''' clears the flag and loads the sixteen combo boxes, or it reports a timeout when its counter
''' passes the limit. A write builds a longer frame from the combos' selected indexes and shows
''' success as soon as it is sent. DALIfadeRateFormInit must run before any frame is built, so that
''' each combo has its sixteen items and a selection.
''' </summary>
Public Class frmDALIfadeRate
    ''' <summary>
    ''' Results shown in the status label, numbered 0 to 3 in this order; DALIfadeRateProgDrawResult
    ''' takes them widened to Integer.
    ''' </summary>
    Public enum DALIfadeRateResult As Byte
        PRG_OK
        REQ_TIMEOUT
        WAIT
        DATA_RECEIVED
    End Enum

    Dim DALIdimmerPartenerInfo(63) As Integer   'DALI opertional gear list ,indice da 0 a 63 pari 64 lampade dimmerabili potenzialmente presenti su una scheda
    ''' <summary>
    ''' Holds the last read request built, and it is not cleared after sending. The reply check
    ''' compares its address byte and type nibble against the incoming message, so a reply can only
    ''' be matched after DALIfadeRateValuesRequest has filled it.
    ''' </summary>
    dim DALIfadeRateTypeRequestFrame(8) as Byte  'frame di richiesta dimmeraggio
    ''' <summary>
    ''' Last write frame built by DALIdimmerTypeConfigModify; it is kept only as a field and nothing
    ''' reads it back after sending.
    ''' </summary>
    Dim DALIfadeRateConfigModfyFrame(8) As Byte  'frame di modifica dimmeraggio
    ''' <summary>
    ''' Shared between the UI side and the waiting thread: the request sets it after sending, and a
    ''' timeout or an accepted reply clears it. The parser ignores every reply while it is False.
    ''' </summary>
    Dim DALIfadeRateTypeResponseFlagWaiting as Boolean=false  'flag che segnala se è stata inviata la richiesta e si è in 
    
    ''' <summary>
    ''' Limit in 100 ms ticks. The thread times out only when the counter exceeds it, which is tick
    ''' 41 and roughly 4.1 seconds after the request.
    ''' </summary>
    Dim timerOverflow as integer = 40
    ''' <summary>
    ''' Tick count of the waiting thread. It is reset to 0 on both exit paths, so the next request
    ''' starts from zero.
    ''' </summary>
    Dim timeoutCounter As Integer

    ''' <summary>
    ''' Hide keeps the form instance, so the combo items and the current selections are still there
    ''' when the form is shown again.
    ''' </summary>
    Private Sub btnDALIfadeRateExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDALIfadeRateExit.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Sends the current combo selections to the device, with no wait for an answer.
    ''' </summary>
    Private Sub btnUpdateFadeRateConf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateFadeRateConf.Click
        DALIdimmerTypeConfigModify()
    End Sub

    ''' <summary>
    ''' Asks the device for its stored values; the combos change only when a matching reply arrives.
    ''' </summary>
    Private Sub btnReloadFadeRateConf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReloadFadeRateConf.Click
        DALIfadeRateValuesRequest()

    End Sub
   
    ''' <summary>
    ''' Only the designer controls are created here. The combos stay empty until
    ''' DALIfadeRateFormInit fills them.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' The order matters: the frame is built and stored in the field before the reply check reads
    ''' it, and the flag is raised before the thread starts, so the thread's first check does not
    ''' return at once. The label shows WAIT and the panel stays disabled until a result re-enables
    ''' it.
    ''' </summary>
    public Sub DALIfadeRateValuesRequest()
        Array.Clear(DALIfadeRateTypeRequestFrame, 0, DALIfadeRateTypeRequestFrame.Length)
        DALIfadeRateTypeRequestFrame = createDALIFadeRateRequestFrame()
        DALIfadeRateSendMessage(DALIfadeRateTypeRequestFrame)
        DALIfadeRateTypeResponseFlagWaiting = True
        DALIfadeRateProgDrawResult(DALIfadeRateResult.WAIT)
        ' A fresh thread is started on each call and runs _threadDALIfadeRateResponseWaiting until
        ' a timeout or a cleared flag.
        dim tr as New Threading.Thread( AddressOf  _threadDALIfadeRateResponseWaiting)
        tr.Start()

    End Sub

    
    ''' <summary>
    ''' Unlike the read, this sets no waiting flag and starts no thread. PRG_OK is drawn right after
    ''' the write call returns, and drawing it re-enables the panel that the send disabled.
    ''' </summary>
    Public Sub DALIdimmerTypeConfigModify()
        Array.Clear(DALIfadeRateConfigModfyFrame, 0, DALIfadeRateConfigModfyFrame.Length)
        DALIfadeRateConfigModfyFrame = createfadeRateModfyFrame()
        DALIfadeRateSendMessage(DALIfadeRateConfigModfyFrame)   'invio il messaggio al device 
        DALIfadeRateProgDrawResult(DALIfadeRateResult.PRG_OK)
    End Sub

    ''' <summary>
    ''' Runs off the UI thread. It touches the form only through DALIfadeRateProgDrawResult, which
    ''' marshals itself back to the UI thread.
    ''' </summary>
    private sub _threadDALIfadeRateResponseWaiting()
        While (True)
            ' The sleep comes before each check, so an accepted reply is noticed here at most one
            ' tick, about 100 ms, later.
            System.Threading.Thread.Sleep(100)
            timeoutcounter = timeoutcounter + 1
            ' The timeout is tested before the flag. The flag is cleared here so that a reply
            ' arriving after the timeout is logged as unexpected and does not fill the combos.
            If (timeoutCounter > timerOverflow ) Then
                Console.WriteLine("FrmDALIdimmer: TimeOut xxxxx")
                DALIfadeRateTypeResponseFlagWaiting = False
                DALIfadeRateProgDrawResult(DALIfadeRateResult.REQ_TIMEOUT)
                timeoutCounter = 0
                Return
                
            End If
             ' The flag was cleared by an accepted reply. Exit quietly, because the parser has
             ' already drawn DATA_RECEIVED.
             If (DALIfadeRateTypeResponseFlagWaiting = False) Then
                timeoutCounter = 0
                Return
            End If

        End While
    end Sub

    ''' <summary>
    ''' Builds the 8-byte read request: a fixed header, the device address, the block, type and
    ''' subtype bytes, and a two-byte CRC in the last two slots.
    ''' </summary>
    Public Function createDALIFadeRateRequestFrame() As Byte()
        ' crea gli elementi per l'invio del messaggio 
        Dim crcStruct As Byte()
        ' Indexes 0 to 7 give 8 bytes. Slots 6 and 7 are still zero when the CRC is computed over
        ' the array.
        Dim requestFrame(7) As Byte
        requestFrame(0) = &H98
        ' Equals the frame's highest index (7). The write frame puts its own highest index (&H17 =
        ' 23) in the same slot.
        requestFrame(1) = &H7
        ' The two address text boxes are joined and read as hex; for example "1" and "A" give
        ' "1A", which is 26. Empty or non-hex text makes Integer.Parse throw, and a joined value
        ' above &HFF, such as "1" and "FF", makes CByte throw an overflow.
        requestFrame(2) = CByte(Integer.Parse(frmMainMDI.lights.addH.Text & frmMainMDI.lights.addL.Text, Globalization.NumberStyles.AllowHexSpecifier))
        requestFrame(3) = &H1      'blocco di configurazione
        requestFrame(4) = &H30    'tipo di messaggio
        requestFrame(5) = &HD3    'sottotipo di messaggio " richiesta massimo livello dimmeraggio dei devices partner DALI  "
        ' The CRC is computed before its own slots are filled, and it is then written into the
        ' last two bytes in the order crcCalc returns them.
        crcStruct = SupportFunctionsClass.crcCalc(requestFrame, 0)
        requestFrame(requestFrame.Length - 2) = crcStruct(0)
        requestFrame(requestFrame.Length - 1) = crcStruct(1)
        Return requestFrame
    End Function

    ''' <summary>
    ''' Builds the 24-byte write frame with the same header layout as the request, then the sixteen
    ''' group values in bytes 6 to 21, then the CRC in bytes 22 and 23.
    ''' </summary>
    Public Function createfadeRateModfyFrame() As Byte()
        ' crea gli elementi per l'invio del messaggio 
        Dim crcStruct As Byte()
        ' &H17 is the upper bound, so the array holds 24 bytes, indexes 0 to 23.
        Dim ModifyFrame(&H17) As Byte
        ModifyFrame(0) = &H98
        ModifyFrame(1) = &H17
        ModifyFrame(2) = CByte(Integer.Parse(frmMainMDI.lights.addH.Text & frmMainMDI.lights.addL.Text, Globalization.NumberStyles.AllowHexSpecifier))
        ModifyFrame(3) = &H1      'blocco di configurazione
        ModifyFrame(4) = &H30    'tipo di messaggio
        ModifyFrame(5) = &HD5    'sottotipo di messaggio "modifica livello dimmeraggio lampade DALI "
        ' Each combo's SelectedIndex (0 to 15) is the value sent for that group. An index of -1,
        ' meaning no selection, cannot convert to Byte and throws, so every combo must hold a
        ' selection, which DALIdimmerSetDefaultValues provides.
        ModifyFrame(6) = Me.cmbfadeRateG0.SelectedIndex
        ModifyFrame(7) = Me.cmbfadeRateG1.SelectedIndex
        ModifyFrame(8) = Me.cmbfadeRateG2.SelectedIndex
        ModifyFrame(9) = Me.cmbfadeRateG3.SelectedIndex
        ModifyFrame(10) = Me.cmbfadeRateG4.SelectedIndex
        ModifyFrame(11) = Me.cmbfadeRateG5.SelectedIndex
        ModifyFrame(12) = Me.cmbfadeRateG6.SelectedIndex
        ModifyFrame(13) = Me.cmbfadeRateG7.SelectedIndex
        ModifyFrame(14) = Me.cmbfadeRateG8.SelectedIndex
        ModifyFrame(15) = Me.cmbfadeRateG9.SelectedIndex
        ModifyFrame(16) = Me.cmbfadeRateG10.SelectedIndex
        ModifyFrame(17) = Me.cmbfadeRateG11.SelectedIndex
        ModifyFrame(18) = Me.cmbfadeRateG12.SelectedIndex
        ModifyFrame(19) = Me.cmbfadeRateG13.SelectedIndex
        ModifyFrame(20) = Me.cmbfadeRateG14.SelectedIndex
        ModifyFrame(21) = Me.cmbfadeRateG15.SelectedIndex
        ' The CRC is taken over the whole array while bytes 22 and 23 are still zero, the same way
        ' as the request frame.
        crcStruct = SupportFunctionsClass.crcCalc(ModifyFrame, 0)
        ModifyFrame(ModifyFrame.Length - 2) = crcStruct(0)
        ModifyFrame(ModifyFrame.Length - 1) = crcStruct(1)
        Return ModifyFrame
    End Function

    ''' <summary>
    ''' Every byte is sent bitwise inverted; for example &amp;H98 goes out as &amp;H67 and &amp;H00
    ''' as &amp;HFF. The caller's buffer is left unchanged because the inversion goes into a new
    ''' array.
    ''' </summary>
    Private Sub DALIfadeRateSendMessage(buffer As Byte())
        ' The panel holds both buttons and all combos. It stays disabled until a PRG_OK,
        ' DATA_RECEIVED or REQ_TIMEOUT result re-enables it. The exit button sits outside the
        ' panel and stays usable.
        disablePageElements()
        ' VB array bounds are inclusive, so an upper bound of Length - 1 gives the same length as
        ' the buffer.
        Dim txCommand(buffer.Length - 1) As Byte
        For i = 0 To buffer.Length - 1
            txCommand(i) = Not buffer(i)
        Next
        ' The whole inverted buffer is written from offset 0.
        frmMainMDI.BRALANOR232_Write(txCommand, 0, txCommand.Length, False, True)
    End Sub

    ''' <summary>
    ''' Validates an incoming message and, only while a read is pending, copies bytes 6 to 21 into
    ''' the sixteen combos. These are the same positions the write frame uses.
    ''' </summary>
    Public Sub DALIfadeRateBufferReceivedCheckAndParse(StructAveMsg As frmMainMDI.StructAveMsg)
        Dim CRClow As Integer = 0
        Dim CRChigh As Integer = 0
        Dim byteToStr As Integer = 0
        Dim calculatedCRC(1) As Byte
        Dim receivedCRC(1) As Byte
       

        ' The last two bytes of the msgLen-long payload are the received CRC, and the value
        ' computed over the message is compared with them byte by byte. A mismatch is logged and
        ' dropped without touching the waiting flag, so the thread can still time out.
        receivedCRC(0) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 2)
        receivedCRC(1) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 1)
        calculatedCRC = SupportFunctionsClass.crcCalc(StructAveMsg.dataBytes, StructAveMsg.msgLen)
        If (SupportFunctionsClass.byteArrayEqualCheck(receivedCRC, calculatedCRC) = False) Then
            Console.WriteLine("FrmFadeRate: CRC error ")
            Return
        End If
        
        ' messaggi in ingresso da considerare solo se il controllo della stessa address 
        ' e type code  messaggi considerati per questo oggetto: 30 DC
        If DALIfadeRateTypeResponseFlagWaiting Then
            ' Reached only while a read is pending; any other message falls through to the
            ' unexpected log below.
            Console.WriteLine("FrmFadeRate:  DALI GROUP REPRESENTATIVE FADE RATE received ")
            ' emetA must equal the address byte stored in the last request, for example 26 for
            ' address "1A". Otherwise the reply belongs to another device and the wait continues.
            If DALIfadeRateTypeRequestFrame(2) <> StructAveMsg.emetA Then
                Console.WriteLine("FrmFadeRate: Avebus Address incoerence.Message received from another address")
                Return   ' l'addresso del messaggio DI richiesta cominicia dal byte 2 , e il messaggio ricevuto contiene nel byte 0 address Ll  a 255 == byte  4
            End If
            ' The request's type byte &H30 gives high nibble (&H30 And &HF0) >> 4 = 3, so emet
            ' must be 3.
            If ((DALIfadeRateTypeRequestFrame(4) And &HF0) >> 4 <> StructAveMsg.emet) Then
                Console.WriteLine("FrmFadeRate: Avebus Address incoerence.Message received from another type")
                Return  ' la type code del messaggio DI richiesta cominicia dal byte 2 , e il messaggio ricevuto contiene nel byte 0 address Hh == byte 4 nella sua parte piu significativa , 
            End If
            ' Clearing the flag first stops the waiting thread on its next tick and makes any
            ' duplicate reply fall to the unexpected branch.
            DALIfadeRateTypeResponseFlagWaiting = False
            ' Each byte becomes a SelectedIndex directly. The combos have 16 items, so a byte
            ' above 15 is rejected by the combo and throws before the remaining groups are set.
            cmbfadeRateG0.SelectedIndex = StructAveMsg.dataBytes(6)
            cmbfadeRateG1.SelectedIndex = StructAveMsg.dataBytes(7)
            cmbfadeRateG2.SelectedIndex = StructAveMsg.dataBytes(8)
            cmbfadeRateG3.SelectedIndex = StructAveMsg.dataBytes(9)
            cmbfadeRateG4.SelectedIndex = StructAveMsg.dataBytes(10)
            cmbfadeRateG5.SelectedIndex = StructAveMsg.dataBytes(11)
            cmbfadeRateG6.SelectedIndex = StructAveMsg.dataBytes(12)
            cmbfadeRateG7.SelectedIndex = StructAveMsg.dataBytes(13)
            cmbfadeRateG8.SelectedIndex = StructAveMsg.dataBytes(14)
            cmbfadeRateG9.SelectedIndex = StructAveMsg.dataBytes(15)
            cmbfadeRateG10.SelectedIndex = StructAveMsg.dataBytes(16)
            cmbfadeRateG11.SelectedIndex = StructAveMsg.dataBytes(17)
            cmbfadeRateG12.SelectedIndex = StructAveMsg.dataBytes(18)
            cmbfadeRateG13.SelectedIndex = StructAveMsg.dataBytes(19)
            cmbfadeRateG14.SelectedIndex = StructAveMsg.dataBytes(20)
            cmbfadeRateG15.SelectedIndex = StructAveMsg.dataBytes(21)
            Console.WriteLine("FrmFadeRate: DALI GROUP REPRESENTATIVE FADE RATE MESSAGE received ")
            ' Clears the label and re-enables the panel; the waiting thread then exits on its own
            ' without drawing anything.
            DALIfadeRateProgDrawResult(DALIfadeRateResult.DATA_RECEIVED)
            Return

        End If
        ' Any valid-CRC message that arrives while no read is pending is only logged.
        Console.WriteLine("FrmFadeRate: unexpected DALI MESSAGE  received ")
    End Sub

    ''' <summary>
    ''' Re-enables the panel for PRG_OK, DATA_RECEIVED and REQ_TIMEOUT; WAIT leaves it disabled.
    ''' On a timeout the waiting thread hands it to the UI thread.
    ''' </summary>
    private sub DALIfadeRateProgDrawResult (result As Integer)
        ' A call from the waiting thread is re-posted to the UI thread with BeginInvoke and
        ' returns at once, so the timeout path does not block on the UI.
        If InvokeRequired Then
            BeginInvoke(New Action(Of Integer)(AddressOf DALIfadeRateProgDrawResult), result)
            Exit Sub
        End If
        Select Case result
            
            ' Write sent: green text from the language table.
            Case DALIfadeRateResult.PRG_OK
                SupportFunctionsClass.IndirectRefreshLabel(lblDALIFadeRateMessage, frmMainMDI.getLanguageText(697, 255), System.Drawing.Color.Lime, True)
                enablePageElements()

            ' The label shows the address exactly as typed in the two text boxes, after a literal
            ' "0x".
            Case DALIfadeRateResult.REQ_TIMEOUT
                SupportFunctionsClass.IndirectRefreshLabel(lblDALIFadeRateMessage, "Connection Time out with device with AveBus address 0x" + frmMainMDI.lights.addH.Text & frmMainMDI.lights.addL.Text, Color.Red, True)
                enablePageElements()
            ' The panel is left disabled while the request is pending.
            Case DALIfadeRateResult.WAIT
                SupportFunctionsClass.IndirectRefreshLabel(lblDALIFadeRateMessage, frmMainMDI.getLanguageText(695, 255) + frmMainMDI.lights.addH.Text & frmMainMDI.lights.addL.Text, System.Drawing.Color.Yellow, True)

            ' An empty black label means the combos now show the device's values.
            Case DALIfadeRateResult.DATA_RECEIVED
                SupportFunctionsClass.IndirectRefreshLabel(lblDALIFadeRateMessage, "", System.Drawing.Color.Black, True)
                enablePageElements()


        End Select
    End sub


    ''' <summary>
    ''' The panel holds every control except the exit button, so disabling it blocks new reads and
    ''' writes while one is in progress.
    ''' </summary>
    Public sub disablePageElements()
        pnlDALIFadeRate.Enabled=False
    end sub
    public sub enablePageElements()
        pnlDALIFadeRate.Enabled=True
    end sub

    ''' <summary>
    ''' Fills each of the sixteen group combos with the same sixteen entries. The insert position is
    ''' the value exchanged with the device, with 0 meaning not applicable and 1 to 15 meaning
    ''' decreasing step rates.
    ''' </summary>
    Public Sub DALIfadeRateFormInit()
        ' Insert runs at fixed positions 0 to 15. A second call would put the new entries ahead of
        ' the old ones, giving 32 items per combo.
        cmbfadeRateG0.Items.Insert(0, "not app")
        cmbfadeRateG0.Items.Insert(1, "358 step/sec")
        cmbfadeRateG0.Items.Insert(2, "253 step/sec")
        cmbfadeRateG0.Items.Insert(3, "179 step/sec")
        cmbfadeRateG0.Items.Insert(4, "127 step/sec")
        cmbfadeRateG0.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG0.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG0.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG0.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG0.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG0.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG0.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG0.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG0.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG0.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG0.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG1.Items.Insert(0, "not app")
        cmbfadeRateG1.Items.Insert(1, "358 step/sec")
        cmbfadeRateG1.Items.Insert(2, "253 step/sec")
        cmbfadeRateG1.Items.Insert(3, "179 step/sec")
        cmbfadeRateG1.Items.Insert(4, "127 step/sec")
        cmbfadeRateG1.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG1.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG1.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG1.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG1.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG1.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG1.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG1.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG1.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG1.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG1.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG2.Items.Insert(0, "not app")
        cmbfadeRateG2.Items.Insert(1, "358 step/sec")
        cmbfadeRateG2.Items.Insert(2, "253 step/sec")
        cmbfadeRateG2.Items.Insert(3, "179 step/sec")
        cmbfadeRateG2.Items.Insert(4, "127 step/sec")
        cmbfadeRateG2.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG2.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG2.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG2.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG2.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG2.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG2.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG2.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG2.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG2.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG2.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG3.Items.Insert(0, "not app")
        cmbfadeRateG3.Items.Insert(1, "358 step/sec")
        cmbfadeRateG3.Items.Insert(2, "253 step/sec")
        cmbfadeRateG3.Items.Insert(3, "179 step/sec")
        cmbfadeRateG3.Items.Insert(4, "127 step/sec")
        cmbfadeRateG3.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG3.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG3.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG3.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG3.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG3.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG3.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG3.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG3.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG3.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG3.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG4.Items.Insert(0, "not app")
        cmbfadeRateG4.Items.Insert(1, "358 step/sec")
        cmbfadeRateG4.Items.Insert(2, "253 step/sec")
        cmbfadeRateG4.Items.Insert(3, "179 step/sec")
        cmbfadeRateG4.Items.Insert(4, "127 step/sec")
        cmbfadeRateG4.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG4.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG4.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG4.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG4.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG4.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG4.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG4.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG4.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG4.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG4.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG5.Items.Insert(0, "not app")
        cmbfadeRateG5.Items.Insert(1, "358 step/sec")
        cmbfadeRateG5.Items.Insert(2, "253 step/sec")
        cmbfadeRateG5.Items.Insert(3, "179 step/sec")
        cmbfadeRateG5.Items.Insert(4, "127 step/sec")
        cmbfadeRateG5.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG5.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG5.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG5.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG5.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG5.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG5.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG5.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG5.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG5.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG5.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG6.Items.Insert(0, "not app")
        cmbfadeRateG6.Items.Insert(1, "358 step/sec")
        cmbfadeRateG6.Items.Insert(2, "253 step/sec")
        cmbfadeRateG6.Items.Insert(3, "179 step/sec")
        cmbfadeRateG6.Items.Insert(4, "127 step/sec")
        cmbfadeRateG6.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG6.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG6.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG6.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG6.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG6.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG6.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG6.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG6.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG6.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG6.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG7.Items.Insert(0, "not app")
        cmbfadeRateG7.Items.Insert(1, "358 step/sec")
        cmbfadeRateG7.Items.Insert(2, "253 step/sec")
        cmbfadeRateG7.Items.Insert(3, "179 step/sec")
        cmbfadeRateG7.Items.Insert(4, "127 step/sec")
        cmbfadeRateG7.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG7.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG7.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG7.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG7.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG7.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG7.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG7.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG7.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG7.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG7.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG8.Items.Insert(0, "not app")
        cmbfadeRateG8.Items.Insert(1, "358 step/sec")
        cmbfadeRateG8.Items.Insert(2, "253 step/sec")
        cmbfadeRateG8.Items.Insert(3, "179 step/sec")
        cmbfadeRateG8.Items.Insert(4, "127 step/sec")
        cmbfadeRateG8.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG8.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG8.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG8.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG8.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG8.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG8.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG8.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG8.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG8.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG8.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG9.Items.Insert(0, "not app")
        cmbfadeRateG9.Items.Insert(1, "358 step/sec")
        cmbfadeRateG9.Items.Insert(2, "253 step/sec")
        cmbfadeRateG9.Items.Insert(3, "179 step/sec")
        cmbfadeRateG9.Items.Insert(4, "127 step/sec")
        cmbfadeRateG9.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG9.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG9.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG9.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG9.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG9.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG9.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG9.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG9.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG9.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG9.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG10.Items.Insert(0, "not app")
        cmbfadeRateG10.Items.Insert(1, "358 step/sec")
        cmbfadeRateG10.Items.Insert(2, "253 step/sec")
        cmbfadeRateG10.Items.Insert(3, "179 step/sec")
        cmbfadeRateG10.Items.Insert(4, "127 step/sec")
        cmbfadeRateG10.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG10.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG10.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG10.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG10.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG10.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG10.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG10.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG10.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG10.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG10.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG11.Items.Insert(0, "not app")
        cmbfadeRateG11.Items.Insert(1, "358 step/sec")
        cmbfadeRateG11.Items.Insert(2, "253 step/sec")
        cmbfadeRateG11.Items.Insert(3, "179 step/sec")
        cmbfadeRateG11.Items.Insert(4, "127 step/sec")
        cmbfadeRateG11.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG11.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG11.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG11.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG11.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG11.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG11.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG11.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG11.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG11.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG11.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG12.Items.Insert(0, "not app")
        cmbfadeRateG12.Items.Insert(1, "358 step/sec")
        cmbfadeRateG12.Items.Insert(2, "253 step/sec")
        cmbfadeRateG12.Items.Insert(3, "179 step/sec")
        cmbfadeRateG12.Items.Insert(4, "127 step/sec")
        cmbfadeRateG12.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG12.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG12.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG12.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG12.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG12.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG12.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG12.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG12.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG12.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG12.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG13.Items.Insert(0, "not app")
        cmbfadeRateG13.Items.Insert(1, "358 step/sec")
        cmbfadeRateG13.Items.Insert(2, "253 step/sec")
        cmbfadeRateG13.Items.Insert(3, "179 step/sec")
        cmbfadeRateG13.Items.Insert(4, "127 step/sec")
        cmbfadeRateG13.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG13.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG13.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG13.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG13.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG13.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG13.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG13.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG13.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG13.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG13.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG14.Items.Insert(0, "not app")
        cmbfadeRateG14.Items.Insert(1, "358 step/sec")
        cmbfadeRateG14.Items.Insert(2, "253 step/sec")
        cmbfadeRateG14.Items.Insert(3, "179 step/sec")
        cmbfadeRateG14.Items.Insert(4, "127 step/sec")
        cmbfadeRateG14.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG14.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG14.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG14.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG14.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG14.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG14.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG14.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG14.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG14.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG14.Items.Insert(15, "2,8 step/sec")

        cmbfadeRateG15.Items.Insert(0, "not app")
        cmbfadeRateG15.Items.Insert(1, "358 step/sec")
        cmbfadeRateG15.Items.Insert(2, "253 step/sec")
        cmbfadeRateG15.Items.Insert(3, "179 step/sec")
        cmbfadeRateG15.Items.Insert(4, "127 step/sec")
        cmbfadeRateG15.Items.Insert(5, "89,4 step/sec")
        cmbfadeRateG15.Items.Insert(6, "63,3 step/sec")
        cmbfadeRateG15.Items.Insert(7, "44.7 step/sec")
        cmbfadeRateG15.Items.Insert(8, "31,6 step/sec")
        cmbfadeRateG15.Items.Insert(9, "22,4 step/sec")
        cmbfadeRateG15.Items.Insert(10, "15,8 step/sec")
        cmbfadeRateG15.Items.Insert(11, "11,2 step/sec")
        cmbfadeRateG15.Items.Insert(12, "7,9 step/sec")
        cmbfadeRateG15.Items.Insert(13, "5,6 step/sec")
        cmbfadeRateG15.Items.Insert(14, "4,0 step/sec")
        cmbfadeRateG15.Items.Insert(15, "2,8 step/sec")

        ' This must come after the inserts, because index 6 exists only once each combo has at
        ' least seven items.
        DALIdimmerSetDefaultValues()


    End Sub

    ''' <summary>
    ''' Gives every group the same starting value, so a write is possible even before a successful
    ''' read.
    ''' </summary>
    Public Sub DALIdimmerSetDefaultValues()
        ' Index 6 is the "63,3 step/sec" entry, so a frame built from these defaults carries the
        ' byte 6 for each of the sixteen groups.
        cmbfadeRateG0.SelectedIndex = 6
        cmbfadeRateG1.SelectedIndex = 6
        cmbfadeRateG2.SelectedIndex = 6
        cmbfadeRateG3.SelectedIndex = 6
        cmbfadeRateG4.SelectedIndex = 6
        cmbfadeRateG5.SelectedIndex = 6
        cmbfadeRateG6.SelectedIndex = 6
        cmbfadeRateG7.SelectedIndex = 6
        cmbfadeRateG8.SelectedIndex = 6
        cmbfadeRateG9.SelectedIndex = 6
        cmbfadeRateG10.SelectedIndex = 6
        cmbfadeRateG11.SelectedIndex = 6
        cmbfadeRateG12.SelectedIndex = 6
        cmbfadeRateG13.SelectedIndex = 6
        cmbfadeRateG14.SelectedIndex = 6
        cmbfadeRateG15.SelectedIndex = 6
    End Sub

End Class
