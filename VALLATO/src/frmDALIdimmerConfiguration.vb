' Reads and writes the configuration of one DALI device that sits behind a bus peripheral, whose
' hex address comes from frmMainMDI.lights addH and addL. A read or a write builds a byte frame
' ending in a two-byte CRC, sends the complement of each byte through
' frmMainMDI.BRALANOR232_Write, raises a waiting flag and starts a thread that polls that flag
' every 100 ms. The receive side calls DALIdimmerDataBufferReceivedCheckAndParse, which checks the
' CRC and clears the pending flag. It then either fills the controls from the reply or reports the
' write status; if nothing clears the flag in time, the polling thread reports a timeout. Every
' outcome goes through DALIdimmerProgDrawResult on the window's thread, which also re-enables the
' controls that sending disabled. levelMinByCurve is the shared offset between combo indices and
' level bytes in both directions, so it must match the selected curve before a frame is built or a
' reply is mapped.
Imports VALLATO.SupportFunctionsClass
Imports System.Threading
Imports VALLATO.frmMainMDI

Public Class frmDALIdimmerConfiguration

    ''' <summary>
    ''' Outcomes shown by DALIdimmerProgDrawResult. These values are internal and differ from the
    ''' status codes in a write reply, where 0, 1, 4 and 8 map to PRG_OK, PRG_OK_ADDR_ERROR,
    ''' PRG_KO_VALUE_OUT_OF_RANGE and PRG_KO_DEVICE_NOT_PRESENT.
    ''' </summary>
    Public Enum DALIdimmerResult As Byte
        PRG_OK = 0
        REQ_TIMEOUT = 1
        WAIT = 2
        DATA_RECEIVED = 3
        PRG_OK_ADDR_ERROR = 4
        PRG_KO_VALUE_OUT_OF_RANGE = 5
        PRG_KO_DEVICE_NOT_PRESENT = 6
    End Enum

    Private DALIdimmerCollection As New List(Of TextBox)
    Private DALIdimmerPartenerInfo(63) As Integer
    ''' <summary>
    ''' Kept after sending because the reply check compares the responder's address with byte 2 and
    ''' its type with the high nibble of byte 4.
    ''' </summary>
    Dim DALIdimmerDataRequestFrame(10) As Byte
    Dim DALIdimmerTypeConfigModfyFrame(8) As Byte
    ''' <summary>
    ''' True from sending a read request until a matching reply is parsed or the wait times out.
    ''' While it is true, an incoming message is treated as a read reply, ahead of any write
    ''' acknowledgement.
    ''' </summary>
    Dim DALIdimmerDataResponseFlagWaiting As Boolean = False
    ''' <summary>
    ''' True from sending a write frame until a CRC-valid message arrives that is not taken as a
    ''' read reply, or until the wait times out.
    ''' </summary>
    Dim DALIdimmerDataACKFlagWaiting As Boolean = False
    ''' <summary>
    ''' Number of 100 ms polls before a timeout. The counter must exceed 70, so a wait ends after 71
    ''' polls, about 7.1 seconds.
    ''' </summary>
    Dim timerOverflow As Integer = 70
    ''' <summary>
    ''' Advanced by both waiting threads and reset to zero only when a wait ends.
    ''' </summary>
    Dim timeoutCounter As Integer
    ''' <summary>
    ''' Level byte that index 0 of the min and max lists stands for: 170 on the exponential curve
    ''' and 26 on the linear one, both close to 10 percent (170 gives 10.09, 26 gives 10.24). Fail
    ''' and power-on lists have Off at index 0, so their levels sit one index higher.
    ''' </summary>
    Public levelMinByCurve As Integer = 0
    ''' <summary>
    ''' Set when the curve drop-down opens, so that only a choice made from the open list rebuilds
    ''' the level lists; it holds 0 otherwise.
    ''' </summary>
    Dim curveTypeManChange As Integer = 0

    Private Sub btnDALIDeviceParametersExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDALIDeviceParametersExit.Click
        Me.Hide()
    End Sub

    Private Sub btnDALIdimmerExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDALIdimmerExit.Click
        Me.Hide()
    End Sub

    Private Sub btnReloadDimConf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReloadDimConf.Click
        frmMainMDI.DALIDimmerConf.DALIdimmerDataRequest()
    End Sub


    Private Sub WriteDALIDimmerConf(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdateDimConf.Click

        ' Both level lists begin at the same level, so comparing indices compares levels. A
        ' minimum equal to or above the maximum is rejected with a message and nothing is sent.
        If (cmbDaliDevParamsMinLevelVal.SelectedIndex + 1) >= (cmbDaliDevParamsMaxLevVal.SelectedIndex + 1) Then


            IndirectRefreshLabel(lblDALIdimmerMessage, globalForm.getLanguageText(950, 255), Drawing.Color.Red, True)
        Else
            frmMainMDI.DALIDimmerConf.DALIdimmerDataWrite()

        End If

    End Sub
    ''' <summary>
    ''' Returns the form to its unread state: every list at its first entry, texts cleared, detail
    ''' controls hidden and update disabled until a read reports the device present. levelMinByCurve
    ''' goes back to the exponential floor to match curve index 0.
    ''' </summary>
    Public Sub DALIdimmerDataSetDefaultValues()

        cmbDaliDevParamsMinLevelVal.SelectedIndex = 0
        cmbDaliDevParamsFadeRateLevVal.SelectedIndex = 0
        cmbDaliDevParamsMaxLevVal.SelectedIndex = 0
        cmbDaliDevParamsFadeTimeVal.SelectedIndex = 0
        cmbDaliDevParamsFailLevVal.SelectedIndex = 0
        cmbDaliDevParamsPoweOnLevel.SelectedIndex = 0
        txtDimmerType.Text = ""
        cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0
        txtPresence.Text = ""
        cmbDaliDevParamsAddrVal.SelectedIndex = 0
        lblDALIdimmerMessage.Text = ""
        Call hidePageElements()

        btnReloadDimConf.Visible = True
        btnUpdateDimConf.Visible = True
        btnUpdateDimConf.Enabled = False
        levelMinByCurve = 170 'exponential

    End Sub

    'legge la configurazione del dimmer dal periferico selezionato con il cmb dell'indirizzo
    Public Sub DALIdimmerDataRequest()


        Array.Clear(DALIdimmerDataRequestFrame, 0, DALIdimmerDataRequestFrame.Length)
        ' The field keeps the new frame because the reply check reads it; sending disables the
        ' page controls before the flag is raised.
        DALIdimmerDataRequestFrame = createDALIdimmerDataRequestFrame()
        DALIdimmerDataSendMessage(DALIdimmerDataRequestFrame)
        DALIdimmerDataResponseFlagWaiting = True ' inizializza i flag che verranno messi a false dalle routine di gestione della ricezione dopo la ricezione della risp
        ' WAIT only changes the label, so the controls stay disabled until a reply or the timeout
        ' draws another result.
        DALIdimmerProgDrawResult(DALIdimmerResult.WAIT)  'standard result for waiting purpose
        ' Waiting runs on a separate thread so the window stays responsive; the thread ends when
        ' the flag is cleared or the timeout fires.
        Dim DALIdimmerTheading As New Threading.Thread(AddressOf _threadDALIdimmerDataResponseWaiting)
        DALIdimmerTheading.Start()


    End Sub
    ''' <summary>
    ''' Builds the 10-byte read request: header and destination in bytes 0 to 5, request type and
    ''' device address in bytes 6 and 7, and the CRC in bytes 8 and 9.
    ''' </summary>
    Public Function createDALIdimmerDataRequestFrame() As Byte()
        Dim dataRequestFrame(9) As Byte
        Dim crcBytes() As Byte
        dataRequestFrame(0) = &H98                             'comando
        dataRequestFrame(1) = &H9                              'Msg len ( byte da start escluso a crc escluso)
        ' addH and addL are joined and parsed as hex, so "1" and "A" give 0x1A, 26. Non-hex text
        ' throws while parsing, and a value above FF overflows when stored in a Byte.
        dataRequestFrame(2) = Integer.Parse(frmMainMDI.lights.addH.Text & frmMainMDI.lights.addL.Text,
                                               Globalization.NumberStyles.AllowHexSpecifier) 'indirizzo di destinazione 
        dataRequestFrame(3) = &H1                             ' AvebusA (dipende da delle impo,tazioni da generare ex novo dall'utente)
        dataRequestFrame(4) = &H30                           '(emetA|E)
        dataRequestFrame(5) = &HD6                           '(COMANDO RICHIESTA LISTA DISPOSITIVI NEL RANGE DI INDIRIZZI)
        ' Request type 1 goes with the bus-address list, and 3 with the DALI 0 to 63 list.
        If rdbAveDevParams.Checked Then                      'request type
            dataRequestFrame(6) = 1
        Else
            dataRequestFrame(6) = 3
        End If

        ' In bus-address mode index 0 is the "----" placeholder and index i shows Hex(i), so index
        ' 16 shows "10" and sends 16. In DALI mode index i is address i.
        dataRequestFrame(7) = cmbDaliDevParamsAddrVal.SelectedIndex 'indirizzo di richiesta

        'evaluate crc
        crcBytes = crcCalc(dataRequestFrame, 0)

        ' The CRC occupies the last two bytes, so it is computed after every other byte is set.
        ' Any change to the frame size must keep these two slots last.
        dataRequestFrame(dataRequestFrame.Length - 2) = crcBytes(0)
        dataRequestFrame(dataRequestFrame.Length - 1) = crcBytes(1)
        createDALIdimmerDataRequestFrame = dataRequestFrame
    End Function
    ''' <summary>
    ''' Follows the same order as a read: build, send (which disables the controls), raise the
    ''' acknowledgement flag, show WAIT, then start the waiting thread.
    ''' </summary>
    Public Sub DALIdimmerDataWrite()


        Array.Clear(DALIdimmerTypeConfigModfyFrame, 0, DALIdimmerTypeConfigModfyFrame.Length)
        DALIdimmerTypeConfigModfyFrame = createDALIdimmerConfigModfyFrame()
        DALIdimmerDataSendMessage(DALIdimmerTypeConfigModfyFrame)
        DALIdimmerDataACKFlagWaiting = True
        DALIdimmerProgDrawResult(DALIdimmerResult.WAIT)  'standard result for waiting purpose
        Dim DALIdimmerTheading As New Threading.Thread(AddressOf _threadDALIdimmerDataACKWaiting)
        DALIdimmerTheading.Start()


    End Sub
    ''' <summary>
    ''' Builds the 19-byte write frame from the controls, turning each combo index back into a level
    ''' byte with levelMinByCurve. The mapping is the inverse of the one applied when a reply is
    ''' parsed.
    ''' </summary>
    Public Function createDALIdimmerConfigModfyFrame() As Byte()
        'non dovrebbe funzionare se questa info viene inserita manualmente se non è compresa nel range

        Dim configModfyFrame(18) As Byte
        Dim crcBytes() As Byte
        configModfyFrame(0) = &H98                           'start byte
        configModfyFrame(1) = &H12                           'lunghezza
        configModfyFrame(2) = Integer.Parse(frmMainMDI.lights.addH.Text & frmMainMDI.lights.addL.Text,
                                          Globalization.NumberStyles.AllowHexSpecifier)  'indirizzo di destinazione
        configModfyFrame(3) = &H1                               'avebus A (vedi rete)
        configModfyFrame(4) = &H30                             'emetA|E
        configModfyFrame(5) = &HD8                             ' comando imposta parametri dispositivo
        Dim temp_presence As UInteger
        Dim temp_type As UInteger
        Dim temp_curve As UInteger
        Dim temp_function As UInteger

        If rdbAveDevParams.Checked Then                      'request type
            configModfyFrame(6) = &H1
        Else
            configModfyFrame(6) = &H3
        End If
        temp_presence = &H0
        temp_type = &H0
        temp_curve = &H0
        temp_function = &H0

        ' Presence and dimmer type are read back from the text boxes that a reply filled, so a
        ' write sends what the last read reported.
        If txtPresence.Text = "Yes" Then
            temp_presence = &H1
        Else
            temp_presence = &H0
        End If

        If txtDimmerType.Text = "RGBW" Then
            temp_type = &H1
        Else
            temp_type = &H0
        End If

        If cmbDaliDevParamsCurveTypeVal.SelectedIndex = 1 Then
            temp_curve = &H1
        Else
            temp_curve = &H0
        End If

        ' Uses the same address index as the read request, so the write goes to the device
        ' currently selected.
        configModfyFrame(7) = cmbDaliDevParamsAddrVal.SelectedIndex        'indirizzo destinazione

        ' Function byte: bit 2 for RGBW, bit 1 for the linear curve, bit 0 for present. A present
        ' RGBW device on the exponential curve gives 4 Or 0 Or 1 = 5.
        configModfyFrame(8) = (temp_type << 2) Or (temp_curve << 1) Or (temp_presence) 'evaluating function bit

        configModfyFrame(9) = 0       'spare

        ' Power-on index 0 is Off and sends byte 0. For DT4 the list is Off, On, No change, so On
        ' sends 254 and No change sends 255. Otherwise index i sends i + levelMinByCurve − 1, so
        ' on the exponential curve index 1 sends 170 and the trailing No change at index 86 sends
        ' 255.
        If cmbDaliDevParamsPoweOnLevel.SelectedIndex = 0 Then

            configModfyFrame(10) = 0

        ElseIf txtDaliTypeVaL.Text = "DT4 Dimmer" And cmbDaliDevParamsPoweOnLevel.SelectedIndex = 2 Then
            configModfyFrame(10) = 255
        ElseIf txtDaliTypeVaL.Text = "DT4 Dimmer" And cmbDaliDevParamsPoweOnLevel.SelectedIndex = 1 Then
            configModfyFrame(10) = 254
        Else
            configModfyFrame(10) = cmbDaliDevParamsPoweOnLevel.SelectedIndex + levelMinByCurve - 1
        End If

        configModfyFrame(11) = 0                                                   'spare
        ' Min and max lists have no Off entry, so index i sends level i + levelMinByCurve;
        ' exponential index 84 sends 254.
        configModfyFrame(12) = cmbDaliDevParamsMinLevelVal.SelectedIndex + levelMinByCurve   'min level byte
        configModfyFrame(13) = cmbDaliDevParamsMaxLevVal.SelectedIndex + levelMinByCurve      'max level byte

        ' The fail list mirrors the power-on list: Off sends 0, index i sends i + levelMinByCurve
        ' − 1, and the trailing No change lands on 255.
        If cmbDaliDevParamsFailLevVal.SelectedIndex = 0 Then
            configModfyFrame(14) = 0
        Else
            configModfyFrame(14) = cmbDaliDevParamsFailLevVal.SelectedIndex + levelMinByCurve - 1
        End If


        ' Fade time index fills the high nibble and fade rate index + 1 the low nibble. Time index
        ' 2 with rate index 3 gives (2 << 4) Or 4 = 0x24, 36. The parser undoes this with −1 on
        ' the low nibble.
        configModfyFrame(15) = (cmbDaliDevParamsFadeTimeVal.SelectedIndex << 4) Or (cmbDaliDevParamsFadeRateLevVal.SelectedIndex + 1)
        configModfyFrame(16) = 0    'SPARE

        'creization of crc
        crcBytes = crcCalc(configModfyFrame, 0)

        configModfyFrame(configModfyFrame.Length - 2) = crcBytes(0)
        configModfyFrame(configModfyFrame.Length - 1) = crcBytes(1)


        createDALIdimmerConfigModfyFrame = configModfyFrame


    End Function


    ''' <summary>
    ''' Polls every 100 ms with the wait cursor until the parser clears the read flag or the counter
    ''' passes timerOverflow. On timeout it clears the flag itself, so a late reply is logged as
    ''' unexpected, and posts REQ_TIMEOUT.
    ''' </summary>
    Private Sub _threadDALIdimmerDataResponseWaiting()
        While True
            IndirectChangeCursor(Me, System.Windows.Forms.Cursors.WaitCursor)

            Threading.Thread.Sleep(100)
            timeoutCounter += 1
            If timeoutCounter > timerOverflow Then
                Console.WriteLine("FrmDALIdimmer: TimeOut DALI DEVICE DATA RESPONSE")
                DALIdimmerDataResponseFlagWaiting = False
                IndirectChangeCursor(Me, System.Windows.Forms.Cursors.Default)
                DALIdimmerProgDrawResult(DALIdimmerResult.REQ_TIMEOUT)
                timeoutCounter = 0
                Exit While
            End If
            If DALIdimmerDataResponseFlagWaiting = False Then
                IndirectChangeCursor(Me, System.Windows.Forms.Cursors.Default)
                timeoutCounter = 0
                Exit While
            End If
        End While
    End Sub
    ''' <summary>
    ''' Same loop as the read wait, but it watches the acknowledgement flag; both loops advance the
    ''' same timeoutCounter.
    ''' </summary>
    Private Sub _threadDALIdimmerDataACKWaiting()
        While True
            IndirectChangeCursor(Me, System.Windows.Forms.Cursors.WaitCursor)

            Threading.Thread.Sleep(100)
            timeoutCounter += 1
            If timeoutCounter > timerOverflow Then
                Console.WriteLine("FrmDALIdimmer: TimeOut DALI DEVICE ACK RESPONSE")
                DALIdimmerDataACKFlagWaiting = False
                IndirectChangeCursor(Me, System.Windows.Forms.Cursors.Default)
                DALIdimmerProgDrawResult(DALIdimmerResult.REQ_TIMEOUT)
                timeoutCounter = 0
                Exit While
            End If
            If DALIdimmerDataACKFlagWaiting = False Then
                IndirectChangeCursor(Me, System.Windows.Forms.Cursors.Default)
                timeoutCounter = 0
                Exit While
            End If
        End While
    End Sub
    ''' <summary>
    ''' Disables the editing controls first, then writes the complement of every byte through
    ''' frmMainMDI.BRALANOR232_Write; the start byte 0x98 goes out as 0x67. The caller's buffer is
    ''' left unchanged.
    ''' </summary>
    Private Sub DALIdimmerDataSendMessage(ByVal buffer() As Byte)
        disablePageElements()
        Dim inverseBuffer(buffer.Length - 1) As Byte

        For i = 0 To buffer.Length - 1
            inverseBuffer(i) = (Not buffer(i))
        Next i
        frmMainMDI.BRALANOR232_Write(inverseBuffer, 0, inverseBuffer.Length, False, True)

    End Sub

    ''' <summary>
    ''' Locks every input while a request is pending; enablePageElements, reached through
    ''' DALIdimmerProgDrawResult, unlocks them.
    ''' </summary>
    Public Sub disablePageElements()
        btnReloadDimConf.Enabled = False
        btnUpdateDimConf.Enabled = False
        rdbDaliDevParams.Enabled = False
        rdbAveDevParams.Enabled = False

        cmbDaliDevParamsAddrVal.Enabled = False
        txtPresence.Enabled = False
        cmbDaliDevParamsCurveTypeVal.Enabled = False
        cmbDaliDevParamsPoweOnLevel.Enabled = False
        cmbDaliDevParamsMinLevelVal.Enabled = False
        cmbDaliDevParamsMaxLevVal.Enabled = False
        cmbDaliDevParamsFailLevVal.Enabled = False
        cmbDaliDevParamsFadeRateLevVal.Enabled = False
        cmbDaliDevParamsFadeTimeVal.Enabled = False
        txtDimmerType.Enabled = False

    End Sub

    ''' <summary>
    ''' Hides both labels and value controls; the reply parser decides which ones to show again from
    ''' presence and device type.
    ''' </summary>
    Public Sub hidePageElements()

        btnReloadDimConf.Visible = False
        btnUpdateDimConf.Visible = False
        txtDaliDevParamsPres.Visible = False
        txtDaliDevParamsDaliType.Visible = False
        txtDaliDevParamsActualValue.Visible = False
        txtDaliDevParamsDimmerType.Visible = False
        txtPresence.Visible = False
        cmbDaliDevParamsMinLevelVal.Visible = False
        cmbDaliDevParamsMaxLevVal.Visible = False
        cmbDaliDevParamsFailLevVal.Visible = False
        cmbDaliDevParamsPoweOnLevel.Visible = False
        cmbDaliDevParamsFadeRateLevVal.Visible = False
        cmbDaliDevParamsFadeTimeVal.Visible = False
        cmbDaliDevParamsMinLevelVal.Visible = False
        txtDimmerType.Visible = False
        cmbDaliDevParamsCurveTypeVal.Visible = False
        txtDaliDevParamsCurveType.Visible = False
        txtDaliDevParamsOnLevel.Visible = False
        txtDaliDevParamsMinLevel.Visible = False
        txtDaliDevParamsMaxLev.Visible = False
        txtDaliDevParamsFailLev.Visible = False
        txtDaliDevParamsFadeRateLev.Visible = False

        txtDaliDevParamsFadeTime.Visible = False
        txtDaliDevParamsDimmerType.Visible = False
        txtDaliTypeVaL.Visible = False
        txtActualVal.Visible = False

    End Sub

    ''' <summary>
    ''' Update stays disabled for a device reported absent. Fade and curve settings are editable
    ''' only when the dimmer type reads "Normal".
    ''' </summary>
    Public Sub enablePageElements()
        btnReloadDimConf.Enabled = True
        If txtPresence.Text = "No" Then
            btnUpdateDimConf.Enabled = False
        Else
            btnUpdateDimConf.Enabled = True
        End If
        rdbDaliDevParams.Enabled = True
        rdbAveDevParams.Enabled = True
        cmbDaliDevParamsAddrVal.Enabled = True
        txtPresence.Enabled = True
        cmbDaliDevParamsMinLevelVal.Enabled = True
        cmbDaliDevParamsPoweOnLevel.Enabled = True
        cmbDaliDevParamsMaxLevVal.Enabled = True
        cmbDaliDevParamsFailLevVal.Enabled = True
        If txtDimmerType.Text = "Normal" Then
            cmbDaliDevParamsFadeRateLevVal.Enabled = True
            cmbDaliDevParamsFadeTimeVal.Enabled = True
            cmbDaliDevParamsCurveTypeVal.Enabled = True
        Else
            cmbDaliDevParamsFadeRateLevVal.Enabled = False
            cmbDaliDevParamsFadeTimeVal.Enabled = False
            cmbDaliDevParamsCurveTypeVal.Enabled = False
        End If


        txtDimmerType.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows a result in the message label and, for every result except WAIT, re-enables the
    ''' controls that sending disabled.
    ''' </summary>
    Private Sub DALIdimmerProgDrawResult(ByVal result As Integer)
        ' The waiting thread's timeout hands the result to the window's thread.
        If InvokeRequired Then
            BeginInvoke(New Action(Of Integer)(AddressOf DALIdimmerProgDrawResult), result)
            Exit Sub
        End If
        'scrive i risultati delle optn nel riquadro del risultato
        Select Case result

            Case DALIdimmerResult.PRG_OK 'PROGRAMMAZIONE OK
                IndirectRefreshLabel(lblDALIdimmerMessage, globalForm.getLanguageText(697, 255), Drawing.Color.Lime, True)
                enablePageElements()

            Case DALIdimmerResult.REQ_TIMEOUT 'PROGRAMMAZIONE KO REQ TIMEOUT
                IndirectRefreshLabel(lblDALIdimmerMessage, globalForm.getLanguageText(944, 255), Drawing.Color.Red, True)
                enablePageElements()

            Case DALIdimmerResult.WAIT 'ATTESA RISPOSTA
                IndirectRefreshLabel(lblDALIdimmerMessage, frmMainMDI.getLanguageText(695, 255) & " " & globalForm.lights.addH.Text & globalForm.lights.addL.Text, Drawing.Color.Yellow, True)
            Case DALIdimmerResult.DATA_RECEIVED
                IndirectRefreshLabel(lblDALIdimmerMessage, "", Drawing.Color.Black, True)
                enablePageElements()

            Case DALIdimmerResult.PRG_KO_DEVICE_NOT_PRESENT
                IndirectRefreshLabel(lblDALIdimmerMessage, globalForm.getLanguageText(946, 255), Drawing.Color.Red, True)
                enablePageElements()

            Case DALIdimmerResult.PRG_KO_VALUE_OUT_OF_RANGE
                IndirectRefreshLabel(lblDALIdimmerMessage, globalForm.getLanguageText(947, 255), Drawing.Color.Red, True)
                enablePageElements()

            Case DALIdimmerResult.PRG_OK_ADDR_ERROR
                IndirectRefreshLabel(lblDALIdimmerMessage, globalForm.getLanguageText(948, 255), Drawing.Color.Red, True)
                enablePageElements()


        End Select
    End Sub
    'parsa il buffer passatogli e posiziona i valori nei relativi campi della finestra dalidimmer
    Public Sub DALIdimmerDataBufferReceivedCheckAndParse(ByVal StructAveMsg As StructAveMsg)


        ' The last two of the msgLen data bytes hold the received CRC. A mismatch drops the
        ' message without touching either flag, so any wait continues.
        Dim dataCrc(1) As Byte
        Dim crcCalculated(1) As Byte
        Dim loopLen As Integer


        dataCrc(0) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 2)
        dataCrc(1) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 1)

        crcCalculated = crcCalc(StructAveMsg.dataBytes, StructAveMsg.msgLen) ' calcolo della crc

        'piedino anti errore 1
        If byteArrayEqualCheck(dataCrc, crcCalculated) = False Then
            Console.WriteLine("FrmDALIdimmer: CRC error ")
            GoTo DALIdimmer_SkipParsing
        End If

        ' A pending read takes precedence. The message counts as its reply only if it comes from
        ' the requested address (request byte 2) and the type in the high nibble of request byte 4
        ' (0x30 gives 3). A mismatch returns with the flag still set, so the wait goes on.
        If DALIdimmerDataResponseFlagWaiting = True Then
            Console.WriteLine("FrmDALIdimmer: DALI DEVICE TYPE RESPONSE received ")
            If DALIdimmerDataRequestFrame(2) <> StructAveMsg.emetA Then
                Console.WriteLine("FrmDALIdimmer: Avebus Address incoerence.Message received from another address")

                Exit Sub
            End If
            If ((DALIdimmerDataRequestFrame(4) And &HF0) >> 4) <> StructAveMsg.emet Then 'compara se la risposta proviene da una periferica dello stesso tipo
                Console.WriteLine("FrmDALIdimmer: Avebus Address incoerence.Message received from another type")
                Exit Sub
            End If

            ' Clearing the flag lets the waiting thread stop before the timeout.
            DALIdimmerDataResponseFlagWaiting = False
            ' Byte 8 carries the same function bits the write frame sends: bit 0 presence, bit 2
            ' RGBW, bit 1 linear curve.
            If (StructAveMsg.dataBytes(8) And &H1) = 0 Then
                txtPresence.Text = "No"
                btnUpdateDimConf.Enabled = False
            Else
                txtPresence.Text = "Yes"
                btnUpdateDimConf.Enabled = True

            End If

            If (StructAveMsg.dataBytes(8) And &H4) >> 2 = 0 Then

                txtDimmerType.Text = "Normal"

            Else
                txtDimmerType.Text = "RGBW"
            End If

            ' The curve sets levelMinByCurve before any list is built, because every list and
            ' index below is offset by it.
            If ((StructAveMsg.dataBytes(8) And &H2) >> 1) = 0 Then

                cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0

                levelMinByCurve = 170 'exponential


            Else
                cmbDaliDevParamsCurveTypeVal.SelectedIndex = 1
                levelMinByCurve = 26 'linear
            End If

            ' Byte 9 is the DALI device type, and unknown values are shown as their number. The
            ' exact text "DT4 Dimmer" later decides the power-on list and how the write maps it.
            Select Case StructAveMsg.dataBytes(9)
                Case 7
                    txtDaliTypeVaL.Text = "DT7 On/Off"
                Case 6
                    txtDaliTypeVaL.Text = "DT6 Dimmer Led"
                Case 4
                    txtDaliTypeVaL.Text = "DT4 Dimmer"

                Case Else
                    txtDaliTypeVaL.Text = StructAveMsg.dataBytes(9).ToString.ToString
            End Select
            ' Lists are rebuilt from levelMinByCurve. On the exponential curve, fail holds Off,
            ' 170 to 254 and No change (87 entries), while min and max hold 170 to 254 (85
            ' entries).
            cmbDaliDevParamsFailLevVal.Items.Clear()
            cmbDaliDevParamsMaxLevVal.Items.Clear()
            cmbDaliDevParamsMinLevelVal.Items.Clear()
            cmbDaliDevParamsPoweOnLevel.Items.Clear()
            cmbDaliDevParamsFailLevVal.Items.Add("Off")

            ' Level 255 becomes the No change entry rather than a level, so the fail list ends
            ' with it.
            For loopLen = levelMinByCurve To 255
                If loopLen = 255 Then
                    cmbDaliDevParamsFailLevVal.Items.Add("No change")
                Else
                    If cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0 Then 'exponential
                        cmbDaliDevParamsFailLevVal.Items.Add(loopLen & " (" & ExponentialConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                    Else

                        cmbDaliDevParamsFailLevVal.Items.Add(loopLen & " (" & linearConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                    End If

                End If

            Next

            For loopLen = levelMinByCurve To 254
                If cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0 Then 'exponential
                    cmbDaliDevParamsMaxLevVal.Items.Add(loopLen & " (" & ExponentialConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                Else

                    cmbDaliDevParamsMaxLevVal.Items.Add(loopLen & " (" & linearConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                End If

            Next

            For loopLen = levelMinByCurve To 254
                If cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0 Then 'exponential
                    cmbDaliDevParamsMinLevelVal.Items.Add(loopLen & " (" & ExponentialConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                Else

                    cmbDaliDevParamsMinLevelVal.Items.Add(loopLen & " (" & linearConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                End If

            Next
            ' A DT4 device gets only Off, On and No change; other devices get Off, each level and
            ' No change.
            cmbDaliDevParamsPoweOnLevel.Items.Add("Off")
            If txtDaliTypeVaL.Text = "DT4 Dimmer" Then
                cmbDaliDevParamsPoweOnLevel.Items.Add("On")
            Else

                For loopLen = levelMinByCurve To 254
                    If cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0 Then 'exponential
                        cmbDaliDevParamsPoweOnLevel.Items.Add(loopLen & " (" & ExponentialConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                    Else

                        cmbDaliDevParamsPoweOnLevel.Items.Add(loopLen & " (" & linearConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                    End If

                Next
            End If

            cmbDaliDevParamsPoweOnLevel.Items.Add("No change")


            ' Byte 11 is shown as a raw number, not converted to a percentage.
            txtActualVal.Text = StructAveMsg.dataBytes(11).ToString ' live level

            ' Levels below the curve floor select index 0, which for min and max is the lowest
            ' level rather than Off. Otherwise the index is level − levelMinByCurve, so 200 on the
            ' exponential curve selects 30.
            If StructAveMsg.dataBytes(12) < levelMinByCurve Then

                cmbDaliDevParamsMinLevelVal.SelectedIndex = 0
            Else

                cmbDaliDevParamsMinLevelVal.SelectedIndex = StructAveMsg.dataBytes(12) - levelMinByCurve
            End If
            ' Values below the floor, including 0, select Off. For a non-DT4 device the index is
            ' level − levelMinByCurve + 1, so 255 on the exponential curve selects 86, the No
            ' change entry.
            If StructAveMsg.dataBytes(10) < levelMinByCurve Then
                cmbDaliDevParamsPoweOnLevel.SelectedIndex = 0
            Else
                ' A DT4 power-on list holds only Off, On and No change, so 255 maps to index 2
                ' and any other level from the curve minimum up to 254 to On, index 1.
                If txtDaliTypeVaL.Text = "DT4 Dimmer" And StructAveMsg.dataBytes(10) <> 255 Then 'on
                    cmbDaliDevParamsPoweOnLevel.SelectedIndex = 1
                ElseIf txtDaliTypeVaL.Text = "DT4 Dimmer" And StructAveMsg.dataBytes(10) = 255 Then
                    cmbDaliDevParamsPoweOnLevel.SelectedIndex = 2
                Else

                    cmbDaliDevParamsPoweOnLevel.SelectedIndex = StructAveMsg.dataBytes(10) - levelMinByCurve + 1
                End If
            End If
            If StructAveMsg.dataBytes(13) < levelMinByCurve Then
                cmbDaliDevParamsMaxLevVal.SelectedIndex = 0
            Else
                cmbDaliDevParamsMaxLevVal.SelectedIndex = StructAveMsg.dataBytes(13) - levelMinByCurve
            End If

            ' Uses the same +1 shift as the power-on list, so fail level 255 selects the trailing
            ' No change.
            If StructAveMsg.dataBytes(14) < levelMinByCurve Then
                cmbDaliDevParamsFailLevVal.SelectedIndex = 0
            Else
                cmbDaliDevParamsFailLevVal.SelectedIndex = StructAveMsg.dataBytes(14) - levelMinByCurve + 1
            End If


            ' Inverse of the write encoding: low nibble − 1 is the fade rate index and the high
            ' nibble is the fade time index, so 0x24 gives rate 3 and time 2.
            cmbDaliDevParamsFadeRateLevVal.SelectedIndex = (StructAveMsg.dataBytes(15) And &HF) - 1
            cmbDaliDevParamsFadeTimeVal.SelectedIndex = (StructAveMsg.dataBytes(15) And &HF0) >> 4

            'set della visualizzazione dei parametri presenti dal tipo di lettura
            btnReloadDimConf.Visible = True
            btnUpdateDimConf.Visible = True

            ' An absent device shows only its presence. A present one also shows type, actual
            ' value, dimmer type and power-on level.
            If txtPresence.Text = "No" Then
                txtPresence.ForeColor = Color.Red
                txtDaliDevParamsPres.Visible = True

                txtDaliDevParamsDaliType.Visible = False
                txtDaliDevParamsOnLevel.Visible = False
                txtDaliDevParamsActualValue.Visible = False
                txtDaliDevParamsDimmerType.Visible = False
                cmbDaliDevParamsPoweOnLevel.Visible = False

                txtPresence.Visible = True

                txtDaliTypeVaL.Visible = False
                txtActualVal.Visible = False
            Else
                txtPresence.ForeColor = Color.Green
                txtDaliDevParamsPres.Visible = True

                txtDaliDevParamsDaliType.Visible = True
                txtDaliDevParamsActualValue.Visible = True
                txtDaliDevParamsDimmerType.Visible = True
                txtDaliDevParamsOnLevel.Visible = True
                cmbDaliDevParamsPoweOnLevel.Visible = True

                txtPresence.Visible = True

                txtDaliTypeVaL.Visible = True
                txtActualVal.Visible = True

            End If
            'visibilità dei parametri dipendente dal tipo di dimmer
            If (txtDaliTypeVaL.Text = "DT4 Dimmer") = False And txtPresence.Text = "Yes" Then
                cmbDaliDevParamsMinLevelVal.Visible = True

                cmbDaliDevParamsMaxLevVal.Visible = True
                cmbDaliDevParamsFailLevVal.Visible = True
                cmbDaliDevParamsFadeRateLevVal.Visible = True
                cmbDaliDevParamsFadeTimeVal.Visible = True
                txtDimmerType.Visible = True
                cmbDaliDevParamsCurveTypeVal.Visible = True
                txtDaliDevParamsCurveType.Visible = True

                txtDaliDevParamsMinLevel.Visible = True

                txtDaliDevParamsMaxLev.Visible = True
                txtDaliDevParamsFailLev.Visible = True
                txtDaliDevParamsFadeRateLev.Visible = True

                txtDaliDevParamsFadeTime.Visible = True
                txtDaliDevParamsDimmerType.Visible = True
            Else

                cmbDaliDevParamsMinLevelVal.Visible = False
                cmbDaliDevParamsMaxLevVal.Visible = False

                cmbDaliDevParamsFailLevVal.Visible = False
                cmbDaliDevParamsFadeRateLevVal.Visible = False
                cmbDaliDevParamsFadeTimeVal.Visible = False

                txtDimmerType.Visible = False
                cmbDaliDevParamsCurveTypeVal.Visible = False
                txtDaliDevParamsCurveType.Visible = False


                txtDaliDevParamsMinLevel.Visible = False
                txtDaliDevParamsMaxLev.Visible = False
                txtDaliDevParamsFailLev.Visible = False
                txtDaliDevParamsFadeRateLev.Visible = False

                txtDaliDevParamsFadeTime.Visible = False
                txtDaliDevParamsDimmerType.Visible = False

            End If

            Console.WriteLine("FrmDALIdimmer: DALI DEVICE DATA MESSAGE received ")
            ' DATA_RECEIVED clears the label and re-enables the controls; update is enabled only
            ' when presence is not "No".
            DALIdimmerProgDrawResult(DALIdimmerResult.DATA_RECEIVED)
        ElseIf DALIdimmerDataACKFlagWaiting = True Then
            ' While a write is pending, any CRC-valid message counts as its acknowledgement, and
            ' byte 8 is its status code. Codes other than 0, 1, 4 and 8 draw no result, yet the
            ' flag is still cleared and the wait ends.
            If StructAveMsg.dataBytes(8) = 0 Then 'PROGRAMMAZIONE OK
                DALIdimmerProgDrawResult(DALIdimmerResult.PRG_OK)
            ElseIf StructAveMsg.dataBytes(8) = 1 Then 'PROGRAMMAZIONE KO
                DALIdimmerProgDrawResult(DALIdimmerResult.PRG_OK_ADDR_ERROR)
            ElseIf StructAveMsg.dataBytes(8) = 4 Then 'PROGRAMMAZIONE KO
                DALIdimmerProgDrawResult(DALIdimmerResult.PRG_KO_VALUE_OUT_OF_RANGE)
            ElseIf StructAveMsg.dataBytes(8) = 8 Then 'PROGRAMMAZIONE KO, PERIFERICA SCONOSCIUTA
                DALIdimmerProgDrawResult(DALIdimmerResult.PRG_KO_DEVICE_NOT_PRESENT)
            End If
            DALIdimmerDataACKFlagWaiting = False
            GoTo DALIdimmer_SkipParsing
        Else
            ' With no flag raised, the message is only logged.
            Console.WriteLine("FrmDALIdimmer: unexpected DALI DEVICE TYPE MESSAGE  received ")
            GoTo DALIdimmer_SkipParsing
        End If
DALIdimmer_SkipParsing:


    End Sub

    ''' <summary>
    ''' DALI mode lists short addresses 0 to 63, so the index equals the address sent. Each radio
    ''' button's handler empties the list on any change, and only the checked button refills it.
    ''' </summary>
    Private Sub rdbDaliDevParams_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbDaliDevParams.CheckedChanged
        Call cmbDaliDevParamsAddrVal.Items.Clear()


        If rdbDaliDevParams.Checked = True Then
            For i = 0 To 63
                cmbDaliDevParamsAddrVal.Items.Insert(i, i)
            Next
        End If

        cmbDaliDevParamsAddrVal.SelectedValue = 0


    End Sub

    ''' <summary>
    ''' Bus-address mode also hides the detail controls and clears the message. Index 0 is the
    ''' "----" placeholder, and entries 1 to EF follow so that each index equals its address.
    ''' </summary>
    Private Sub rdbAveDevParams_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbAveDevParams.CheckedChanged

        Call hidePageElements()
        IndirectRefreshLabel(lblDALIdimmerMessage, "", Drawing.Color.Black, True)

        Call cmbDaliDevParamsAddrVal.Items.Clear()

        If rdbAveDevParams.Checked = True Then
            cmbDaliDevParamsAddrVal.Items.Clear()
            cmbDaliDevParamsAddrVal.Items.Add("----")
            For i = 1 To 239
                cmbDaliDevParamsAddrVal.Items.Add("" & Hex(i))
            Next

        End If

        cmbDaliDevParamsAddrVal.SelectedValue = 0

    End Sub

    Private Sub cmbDaliDevParamsAddrVal_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDaliDevParamsAddrVal.SelectionChangeCommitted
        ' Choosing the placeholder sends nothing; any other committed choice starts a read at
        ' once.
        If cmbDaliDevParamsAddrVal.Text <> "----" Then
            frmMainMDI.DALIDimmerConf.DALIdimmerDataRequest()
        End If
    End Sub


    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click


    End Sub

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Panel1.Visible = True Then
            Panel1.Visible = False
        Else
            Panel1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds only after the drop-down has been opened. The flag is an Integer compared with
    ''' True, which VB converts to −1, the same value the DropDown handler stores.
    ''' </summary>
    Private Sub cmbDaliDevParamsCurveTypeVal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDaliDevParamsCurveTypeVal.SelectedIndexChanged

        If curveTypeManChange = True Then



            If cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0 Then 'EXPONENTIAL
                levelMinByCurve = 170

            Else 'linear
                levelMinByCurve = 26

            End If
            ' Unlike the reply path, this rebuild always gives the power-on list the full level
            ' range, even for a DT4 device.
            cmbDaliDevParamsFailLevVal.Items.Clear()
            cmbDaliDevParamsMaxLevVal.Items.Clear()
            cmbDaliDevParamsMinLevelVal.Items.Clear()
            cmbDaliDevParamsPoweOnLevel.Items.Clear()
            cmbDaliDevParamsFailLevVal.Items.Add("Off")

            For loopLen = levelMinByCurve To 254

                If cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0 Then 'exponential
                    cmbDaliDevParamsFailLevVal.Items.Add(loopLen & " (" & ExponentialConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                Else

                    cmbDaliDevParamsFailLevVal.Items.Add(loopLen & " (" & linearConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                End If
            Next
            cmbDaliDevParamsFailLevVal.Items.Add("No change")


            cmbDaliDevParamsPoweOnLevel.Items.Add("Off")
            For loopLen = levelMinByCurve To 254
                If cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0 Then 'exponential
                    cmbDaliDevParamsPoweOnLevel.Items.Add(loopLen & " (" & ExponentialConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                Else

                    cmbDaliDevParamsPoweOnLevel.Items.Add(loopLen & " (" & linearConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                End If
            Next
            cmbDaliDevParamsPoweOnLevel.Items.Add("No change")

            For loopLen = levelMinByCurve To 254
                If cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0 Then 'exponential
                    cmbDaliDevParamsMaxLevVal.Items.Add(loopLen & " (" & ExponentialConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")
                Else

                    cmbDaliDevParamsMaxLevVal.Items.Add(loopLen & " (" & linearConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")
                End If
            Next


            For loopLen = levelMinByCurve To 254
                If cmbDaliDevParamsCurveTypeVal.SelectedIndex = 0 Then 'exponential
                    cmbDaliDevParamsMinLevelVal.Items.Add(loopLen & " (" & ExponentialConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")

                Else

                    cmbDaliDevParamsMinLevelVal.Items.Add(loopLen & " (" & linearConversionDimmerLevelToPercentage(loopLen).ToString("0") & "% )")
                End If
            Next


            ' Defaults after a curve change: Off for fail and power-on, the lowest level for min,
            ' and 254 for max. On the linear curve the max index is 254 − 26 = 228.
            cmbDaliDevParamsFailLevVal.SelectedIndex = 0
            cmbDaliDevParamsMaxLevVal.SelectedIndex = 254 - levelMinByCurve
            cmbDaliDevParamsMinLevelVal.SelectedIndex = 0
            cmbDaliDevParamsPoweOnLevel.SelectedIndex = 0

        End If

        ' Reset so that SelectedIndex changes made in code skip the rebuild.
        curveTypeManChange = 0

    End Sub

    Private Sub cmbDaliDevParamsCurveTypeVal_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDaliDevParamsCurveTypeVal.DropDown
        curveTypeManChange = True
    End Sub


    ''' <summary>
    ''' Converts a level to percent as 10^((level − 1) / 84.333 − 1): level 1 gives 0.1, 170 about
    ''' 10.09 and 254 gives 10^2 = 100. Levels 0 and 255 yield 0, and results are capped at 100.
    ''' </summary>
    Public Function ExponentialConversionDimmerLevelToPercentage(ByVal levelIn254esimi As Byte) As Single
        Dim result As Single = 0
        Select Case levelIn254esimi
            Case 0
                result = 0
            Case 255
                result = 0
            Case Else
                result = 10 ^ (((levelIn254esimi - 1.0F) / 84.333333F) - 1)

                If (result >= 100) Then
                    result = 100
                End If
                Return result
        End Select
    End Function


    ''' <summary>
    ''' Scales level × 100 / 254, so 127 gives 50 and 254 gives 100. Levels 0 and 255 yield 0.
    ''' </summary>
    Public Function linearConversionDimmerLevelToPercentage(ByVal levelIn254esimi As Byte) As Single
        Dim result As Single = 0
        Select Case levelIn254esimi
            Case 0
                result = 0
            Case 255
                result = 0
            Case Else
                result = (levelIn254esimi * 100) / 254
                If (result >= 100) Then
                    result = 100
                End If
                Return result
        End Select
    End Function


End Class
