' Builds a device programming frame from the values in the modules and details panels and sends
' it, in one of two modes chosen by modules.loadMode and programmingOpenFromField. Both modes lay
' out the same frame: header bytes whose size values depend on the device code, an
' address/function pair per channel, parameter bytes decoded from the character pairs returned by
' programChParams, then a two-byte sum of the inverted bytes. In field mode the method may first
' write a separate UID-assignment frame, then writes the main frame through BRALANOR232_Write,
' waits up to five seconds for AveAnswerPrgMsg and shows OK, KO or ERR in the modules panel. In
' local mode the finished frame goes to a frmProgSemplificata child form, created on first use.
Imports System.Threading

Partial Public Class frmMainMDI
    Inherits Form

#Region "Manage Uc functions"

    Function goProgram() As Boolean

        ' progreso is only set in the field-mode branch, so every other path returns its default
        ' False.
        Dim progreso As Boolean
        Dim tmpUid, newUidFromPanel As Integer
        Dim numChan, ch As Integer
        Dim i As Integer
        Dim cmb01str As Byte
        Dim UCode, k As Integer
        ' msgPrg is the whole outgoing frame; ch is used as the running write index into it and
        ' ends as the number of bytes to send.
        Dim msgPrg(UABC_53ABRTM_PV - 1) As Byte
        Dim strConf, strMsgPrg, strFromChars As String
        Dim expired As New Stopwatch
        Dim arrayIndex As Integer = 0
        Dim providedUid As Integer
        Dim tmpCmd() As Byte
        Dim comandoInizializzazione As Byte()
        Dim indexCRC As Integer
        Dim DevName, dimMsg, nrCh, NrFunct As Integer

        Dim loop1 As Integer
        ' Bytes that are never written later, such as the slot skipped after the parameters for
        ' &H8012/&H8412, are sent as zero (then inverted like the rest).
        For loop1 = arrayIndex To msgPrg.Length - 1
            msgPrg(loop1) = 0
        Next

        ' Field mode runs when loadMode is 1 or the dialog was opened from the field; local mode
        ' needs loadMode 0 and no field flag. Any other loadMode value without the field flag
        ' falls through both branches and returns False.
        If modules.loadMode = 1 Or programmingOpenFromField Then

            ' The Program button stays disabled while the frame is sent and the reply awaited; it
            ' is re-enabled after the result is shown.
            modules.btnProgram.Enabled = False
            modules.lblBtnProgram.Visible = True

            '------------------------------------------------------------------------------
            ' Costruzione comando di programmazione
            ' Set default rout and ext (cosa significano???)
            '------------------------------------------------------------------------------
            msgPrg(0) = 104 + AvePrgMsg.rout
            ' In every branch that uses a formula, byte 1 equals byte 10 plus 12 plus two bytes
            ' per channel. For these four codes the parameter size grows by one above four
            ' channels: CInt(True) is -1 in VB, so Abs gives k = 1. Example: 6 channels gives k =
            ' 1, byte 1 = 16 + 12 + 1 = 29, byte 10 = 5.
            If AvePrgMsg.AVECode = &H800F Or AvePrgMsg.AVECode = &H8013 Or AvePrgMsg.AVECode = &H840F Or AvePrgMsg.AVECode = &H8413 Then
                numChan = Integer.Parse(details.lblChannels.Text)
                k = CInt(numChan > 4)
                k = Math.Abs(k)
                msgPrg(1) = 16 + 2 * numChan + k
                msgPrg(10) = 4 + k
                AvePrgMsg.NrChan = numChan
                AvePrgMsg.NrByteParam = 4 + k

            ElseIf AvePrgMsg.AVECode = &H8012 Or AvePrgMsg.AVECode = &H8412 Then
                ' One extra byte is counted after the per-channel parameters. Example: NrChan 4
                ' and NrByteParam 3 give byte 1 = 12 + 8 + 12 + 1 = 33 and byte 10 = 13.
                msgPrg(1) = 12 + 2 * AvePrgMsg.NrChan + AvePrgMsg.NrByteParam * AvePrgMsg.NrChan + 1
                msgPrg(10) = AvePrgMsg.NrChan * AvePrgMsg.NrByteParam + 1
                ' The Right("00" + Hex(...), 2) round trip keeps only the low two hex digits, so
                ' the stored byte is the combo value Mod 256; for example 300 becomes "12C", then
                ' "2C", which is 44.
                msgPrg(27) = Convert.ToByte(Strings.Right("00" + Hex(modules.cmbParam3Ch1.SelectedValue), 2), 16)

            ElseIf AvePrgMsg.AVECode = 32 Or AvePrgMsg.AVECode = 1056 Then
                msgPrg(1) = 31
                msgPrg(10) = 11

            ElseIf AvePrgMsg.AVECode = &H8414 Or AvePrgMsg.AVECode = &H8014 Or AvePrgMsg.AVECode = &H8411 Then
                msgPrg(1) = 12 + 2 * AvePrgMsg.NrChan + 5
                msgPrg(10) = 5

            ElseIf AvePrgMsg.AVECode = &H8410 Then

                msgPrg(1) = 12 + 2 * AvePrgMsg.NrChan + 9
                msgPrg(10) = 9

            ElseIf AvePrgMsg.AVECode = &H2F Then

                msgPrg(1) = 16
                msgPrg(10) = 2

            ElseIf AvePrgMsg.AVECode = &H2E Then

                msgPrg(1) = UABC_44_ABDI
                msgPrg(10) = 4

            ElseIf AvePrgMsg.AVECode = &H3F Then

                msgPrg(1) = 19
                msgPrg(10) = 5

            ElseIf AvePrgMsg.AVECode = &H43 Then

                msgPrg(1) = UABC_44_ABDI
                msgPrg(10) = 4

            ElseIf AvePrgMsg.AVECode = &H40 Then

                msgPrg(1) = 31
                msgPrg(10) = 13

            ElseIf AvePrgMsg.AVECode = &H41 Then

                msgPrg(1) = 29
                msgPrg(10) = 15

            ElseIf AvePrgMsg.AVECode = &H42 Then

                msgPrg(1) = 29
                msgPrg(10) = 11

            ElseIf AvePrgMsg.AVECode = &H31 Then

                msgPrg(1) = 23
                msgPrg(10) = 9

            ElseIf AvePrgMsg.AVECode = &H32 Then

                msgPrg(1) = 27
                msgPrg(10) = 13

            ElseIf AvePrgMsg.AVECode = &H2A Or AvePrgMsg.AVECode = &H2B Or AvePrgMsg.AVECode = &H2C Then

                msgPrg(1) = 19
                msgPrg(10) = 5

            ElseIf AvePrgMsg.AVECode = &H35 Or AvePrgMsg.AVECode = &H36 Then

                msgPrg(1) = 31
                msgPrg(10) = 17

            ElseIf AvePrgMsg.AVECode = &H39 Or AvePrgMsg.AVECode = &H3E Then

                msgPrg(1) = 19
                msgPrg(10) = 5

            ElseIf AvePrgMsg.AVECode = &H3C Then

                msgPrg(1) = 22
                msgPrg(10) = 8

            ElseIf AvePrgMsg.AVECode = &H45 Then

                msgPrg(1) = 19
                msgPrg(10) = 5

            Else

                ' Generic layout with no fixed sizes: 2 channels of 3 parameter bytes give byte 1
                ' = 12 + 4 + 6 = 22 and byte 10 = 6.
                msgPrg(1) = 12 + 2 * AvePrgMsg.NrChan + AvePrgMsg.NrByteParam * AvePrgMsg.NrChan
                msgPrg(10) = AvePrgMsg.NrChan * AvePrgMsg.NrByteParam

            End If

            '------------------------------------------------------------------------------
            ' Elaborazione comando di programmazione verso le varie schede
            '------------------------------------------------------------------------------
            msgPrg(1) = msgPrg(1) + (AvePrgMsg.ext << 7) + CByte(AvePrgMsg.level << 5)
            ' By here byte 1 also carries ext shifted to bit 7 and level shifted to bit 5 on top
            ' of its size value. Bytes 2 to 10 complete the header from AvePrgMsg; byte 4 puts
            ' emet in the high nibble.
            msgPrg(2) = AvePrgMsg.emetA
            msgPrg(3) = 1
            msgPrg(4) = AvePrgMsg.emet * 16
            msgPrg(5) = &H99
            ' The 16-bit device code is split big-endian, for example &H8412 becomes 84 then 12.
            msgPrg(6) = AvePrgMsg.AVECode \ 256
            msgPrg(7) = AvePrgMsg.AVECode Mod 256
            msgPrg(8) = AvePrgMsg.NrChan
            msgPrg(9) = AvePrgMsg.NrFunct
            ' Each channel address packs two nibbles into one byte: AddH 3 and AddL 5 give &H35
            ' (53).
            msgPrg(11) = modules.AddHCh1.Value * 16 + modules.AddLCh1.Value
            msgPrg(12) = modules.cmbFunzioneCh1.SelectedValue
            ' Channel pairs follow from index 13. The conditions below are cumulative, so NrChan 3
            ' writes pairs at 13-14 and 15-16, leaving ch at 17. Only up to 8 channels are laid
            ' out.
            ch = 13

            If AvePrgMsg.NrChan > 1 Then
                msgPrg(ch) = modules.AddHCh2.Value * 16 + modules.AddLCh2.Value
                msgPrg(ch + 1) = modules.cmbFunzioneCh2.SelectedValue
                ch = ch + 2
            End If

            If AvePrgMsg.NrChan > 2 Then
                msgPrg(ch) = modules.AddHCh3.Value * 16 + modules.AddLCh3.Value
                msgPrg(ch + 1) = modules.cmbFunzioneCh3.SelectedValue
                ch = ch + 2
            End If

            If AvePrgMsg.NrChan > 3 Then
                msgPrg(ch) = modules.AddHCh4.Value * 16 + modules.AddLCh4.Value
                msgPrg(ch + 1) = modules.cmbFunzioneCh4.SelectedValue
                ch = ch + 2
            End If

            If AvePrgMsg.NrChan > 4 Then
                msgPrg(ch) = modules.AddHCh5.Value * 16 + modules.AddLCh5.Value
                msgPrg(ch + 1) = modules.cmbFunzioneCh5.SelectedValue
                ch = ch + 2
            End If

            If AvePrgMsg.NrChan > 5 Then
                msgPrg(ch) = modules.AddHCh6.Value * 16 + modules.AddLCh6.Value
                msgPrg(ch + 1) = modules.cmbFunzioneCh6.SelectedValue
                ch = ch + 2
            End If

            If AvePrgMsg.NrChan > 6 Then
                msgPrg(ch) = modules.AddHCh7.Value * 16 + modules.AddLCh7.Value
                msgPrg(ch + 1) = modules.cmbFunzioneCh7.SelectedValue
                ch = ch + 2
            End If

            If AvePrgMsg.NrChan > 7 Then
                msgPrg(ch) = modules.AddHCh8.Value * 16 + modules.AddLCh8.Value
                msgPrg(ch + 1) = modules.cmbFunzioneCh8.SelectedValue
                ch = ch + 2
            End If

            '------------------------------------------------------------------------------------------
            ' Elaborazione comando di programmazione verso le varie schede
            '------------------------------------------------------------------------------------------
            strFromChars = programChParams(AvePrgMsg.AVECode, AvePrgMsg.NrChan, AvePrgMsg.NrParam, modules.cmbFunzioneCh1.SelectedValue, modules.cmbFunzioneCh2.SelectedValue, modules.cmbFunzioneCh3.SelectedValue, modules.cmbFunzioneCh4.SelectedValue, _
                                            modules.cmbFunzioneCh5.SelectedValue, modules.cmbFunzioneCh6.SelectedValue, modules.cmbFunzioneCh7.SelectedValue, modules.cmbFunzioneCh8.SelectedValue)

            ' For codes &H35 and &H36, a result of "0" from programChParams stops programming
            ' before anything is sent.
            If strFromChars = "0" And (AvePrgMsg.AVECode = &H35 Or AvePrgMsg.AVECode = &H36) Then
                programmingOpenFromField = False
                Return False
            End If

            '------------------------------------------------------------------------------------------
            ' Elaborazione comando di programmazione verso le varie schede
            '------------------------------------------------------------------------------------------
            For i = 1 To Len(strFromChars) - 1 Step 2              ' elaborazione bizzarra del messaggio che sara' composto da coppie ascii
                ' Each pair of characters becomes one byte: the first gives the high nibble and
                ' the second the low nibble. Each character is offset by UABC_442053STW, and
                ' offsets above 9 lose a further 7. Example: offsets 1 and 17 give 1*16 + 10 = 26.
                ' An odd trailing character is ignored because the loop stops at Len - 1.
                cmb01str = Asc(Mid(strFromChars, i, 1)) - UABC_442053STW    ' lettura codice ascii a partire da carattere (carattere 0 /I)
                If cmb01str > 9 Then cmb01str = cmb01str - 7              ' per carattere A e successivi togliere 17: siamo partiti da 30, devo arrivare a 9 +1 (0000 1001)
                cmb01str = cmb01str * 16
                msgPrg(ch) = cmb01str
                cmb01str = Asc(Mid(strFromChars, i + 1, 1)) - UABC_442053STW
                If cmb01str > 9 Then cmb01str = cmb01str - 7
                msgPrg(ch) = msgPrg(ch) + cmb01str
                ch = ch + 1

            Next

            '------------------------------------------------------------------------------------------
            ' Elaborazione comando di programmazione verso le varie schede
            '------------------------------------------------------------------------------------------
            If AvePrgMsg.AVECode = &H8012 Or AvePrgMsg.AVECode = &H8412 Then ch = ch + 1 'ultimo valore non programmato

            '------------------------------------------------------------------------------------------
            ' Elaborazione comando di programmazione verso le varie schede
            '------------------------------------------------------------------------------------------
            newDeviceUid = details.txbUid.Text

            ' The UIDs are parsed as hex only when both are set or a virgin UID was flagged from
            ' the panel. Otherwise tmpUid and newUidFromPanel stay 0, so the comparison below
            ' treats them as equal.
            If (actualDeviceUid <> "----" And newDeviceUid <> "----") Or details.setVirginUIDFromPanel = True Then

                tmpUid = Integer.Parse(actualDeviceUid, Globalization.NumberStyles.AllowHexSpecifier)
                newUidFromPanel = Integer.Parse(newDeviceUid, Globalization.NumberStyles.AllowHexSpecifier)

            End If

            ' A separate UID-assignment frame is sent first when a virgin UID other than "----"
            ' was entered, or when the panel UID differs from the device's current UID.
            If (details.txbNewUidForVirgin.Enabled = True And Not String.Equals(details.txbNewUidForVirgin.Text, "----")) Or (details.txbNewUidForVirgin.Enabled = False And tmpUid <> newUidFromPanel) Then

                ' ReDim (10) gives 11 bytes: indices 0 to 8 carry the fields, and 9 and 10 receive
                ' the two bytes returned by crcCalc.
                ReDim tmpCmd(10)        'espando l'array di msgPrg

                searchActiveFromSingleDevice = False

                tmpCmd(0) = 104
                tmpCmd(1) = 10
                tmpCmd(2) = msgPrg(2)
                tmpCmd(3) = 1
                tmpCmd(4) = msgPrg(4)
                tmpCmd(5) = UABC_53ABC3S_TRIFASE

                If details.txbNewUidForVirgin.Enabled = True Then
                    details.txbNewUidForVirgin.Enabled = False

                    ' The virgin UID is consumed once: the box is disabled and newUidForVirgin is
                    ' reset to "----".
                    providedUid = Integer.Parse(details.txbNewUidForVirgin.Text, Globalization.NumberStyles.HexNumber)
                    newUidForVirgin = "----"

                Else

                    providedUid = Integer.Parse(details.txbUid.Text, Globalization.NumberStyles.HexNumber)

                End If

                ' The UID is sent big-endian in two bytes, for example hex 1A2B gives 1A then 2B.
                ' Bits above 16 are dropped by the mask.
                tmpCmd(6) = (providedUid And &HFF00) >> 8
                tmpCmd(7) = providedUid And &HFF

                tmpCmd(8) = 1
                comandoInizializzazione = SupportFunctionsClass.crcCalc(tmpCmd, 0)
                tmpCmd(tmpCmd.Length - 2) = comandoInizializzazione(0)
                tmpCmd(tmpCmd.Length - 1) = comandoInizializzazione(1)

                ' Every byte of this frame, including the two check bytes, is bitwise inverted
                ' before writing, as the main frame is below.
                For indexCRC = 0 To tmpCmd.Length - 1
                    tmpCmd(indexCRC) = Not tmpCmd(indexCRC)
                Next

                BRALANOR232_Write(tmpCmd, 0, tmpCmd.Length, False, True)

            End If

            '------------------------------------------------------------------------------------------
            ' Elaborazione comando di programmazione verso le varie schede
            '------------------------------------------------------------------------------------------
            Thread.Sleep(UABC_44xABTMSO_V2)            ' evita l'indirizzamento verso la scheda nell'avvio dell'uc
            ' UCode sums the inverted value of each frame byte, while strMsgPrg keeps the
            ' uninverted hex for comparison with the reply. Each byte is then inverted in place.
            ' Example: a first byte of 104 (&H68) adds 151 (&H97) to UCode and appends "68".
            UCode = 0
            strMsgPrg = ""

            For i = 1 To ch
                UCode = UCode + Not msgPrg(i - 1)    ' calcolo CRC
                strMsgPrg = strMsgPrg & Strings.Right("00" + Hex(msgPrg(i - 1)), 2)
                msgPrg(i - 1) = Not msgPrg(i - 1)       ' preparazione del messaggio invertendo i bit
            Next

            ' The two sum bytes are stored without inversion. The expected string appends their
            ' inverse, matching the rest of strMsgPrg, which is written in uninverted form.
            msgPrg(ch) = UCode \ 256                     ' parte alta del CRC
            msgPrg(ch + 1) = UCode Mod 256               ' parte bassa del CRC
            ch = ch + 2
            strMsgPrg = strMsgPrg & Strings.Right("00" + Hex(Not msgPrg(ch - 2)), 2)            ' aggiunta risposta attesa al msg inviato per la programmazione
            strMsgPrg = strMsgPrg & Strings.Right("00" + Hex(Not msgPrg(ch - 1)), 2)

            ' Clearing the previous answer makes the wait loop below end only when a new reply
            ' sets msgString, or on timeout.
            AveAnswerPrgMsg = Nothing

            BRALANOR232_Write(msgPrg, 0, ch, False, True)

            expired.Restart()

            ' Busy-waits up to 5000 ms while DoEvents keeps processing window messages, so the
            ' form stays responsive during the wait.
            Do

                My.Application.DoEvents()

            Loop Until expired.ElapsedMilliseconds >= 5000 Or AveAnswerPrgMsg.msgString <> Nothing

            strConf = AveAnswerPrgMsg.msgString

            If strConf = Nothing Then

                ' No reply within the timeout is reported as KO, and dontSubscribeUIDFlag is
                ' cleared.
                modules.pBoxEsito.BackgroundImage = My.Resources.isError
                modules.lblEsitoPrg.ForeColor = Color.Red
                modules.lblEsitoPrg.Text = "< DATA PRG KO >"
                progreso = False
                dontSubscribeUIDFlag = False

            ElseIf Strings.Left(strMsgPrg, 4) = Strings.Left(strConf, 4) And Mid(strMsgPrg, 11, 2) = "99" And Mid(strConf, 11, 2) = "A9" Then

                ' A reply counts as success only when its first two bytes (hex characters 1 to 4)
                ' match the sent frame and byte 5 (characters 11 to 12, Mid being 1-based) reads
                ' "99" in the frame and "A9" in the reply. Any other reply is reported as ERR.
                modules.pBoxEsito.BackgroundImage = My.Resources.isOK
                modules.lblEsitoPrg.ForeColor = Color.LimeGreen
                modules.lblEsitoPrg.Text = "< DATA PRG OK >"

                progreso = True

            Else

                modules.pBoxEsito.BackgroundImage = My.Resources.isAlert
                modules.lblEsitoPrg.ForeColor = Color.Orange
                modules.lblEsitoPrg.Text = "< DATA PRG ERR >"
                progreso = False
                dontSubscribeUIDFlag = False

            End If

            ' These UI resets run after every reply outcome: OK, KO or ERR.
            modules.btnProgram.Enabled = True
            modules.lblBtnProgram.Visible = False
            modules.grpEsitoPrg.Visible = True
            goProgram = progreso
            modules.bProgRequested = False
            modules.dgwPanels.Enabled = True
            modules.lblEsitoUidPrg.Visible = False

        ElseIf modules.loadMode = 0 And programmingOpenFromField = False Then

            ' Local mode builds the same layout from the details labels instead of AvePrgMsg. Byte
            ' 0 has no rout added, and ext and level are not merged into byte 1.
            msgPrg(0) = 104

            ' The device code is read as hex; the channel and function counts are read as decimal.
            DevName = Integer.Parse(details.lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier)
            nrCh = Integer.Parse(details.lblCanali.Text)
            NrFunct = Integer.Parse(details.lblFunzioni.Text)

            ' dimMsg is the number of parameter bytes per channel: fixed for the listed devices,
            ' otherwise read from the parameters label.
            If DevName = UABC_44xABTM03B Or DevName = UABC_THERMO_IOT Or DevName = UABC_44xABTM03C Or DevName = UABC_THERMO_AVEBUS_IOT_LIKE Then

                dimMsg = 11

            ElseIf DevName = UABC_ABAN02 Then

                dimMsg = 7

            ElseIf DevName = UABC_44xABRTM_PV Or DevName = UABC_44xABRTM_PV_V2 Or DevName = UABC_ABRTM_PV Or DevName = UABC_ABRTM_PV_V2 Then

                dimMsg = 4

            ElseIf DevName = 6 Or DevName = UABC_44_ABDI Or DevName = UABC_44_ABDI_V1 Or DevName = UABC_53ABRTM_AFC Then

                dimMsg = 5

            ElseIf DevName = UABC_44ABIN06 Then

                dimMsg = 6

            ElseIf DevName = UABC_442TCW3MODULI Or DevName = UABC_442TCW2MODULI Then

                dimMsg = 17

            Else

                dimMsg = Integer.Parse(details.lblParametri.Text)

            End If

            ' Same rule as the first field-mode group: one more parameter byte above four
            ' channels. This also updates AvePrgMsg.
            If DevName = UABC_442ABTC6 Or DevName = UABC_44_ABT6S Or DevName = UABC_442ABTC6V1 Or DevName = UABC_44_ABT6SV1 Then

                nrCh = Integer.Parse(details.lblChannels.Text)

                k = CInt(nrCh > 4)
                k = Math.Abs(k)
                msgPrg(1) = 16 + 2 * nrCh + k
                msgPrg(10) = 4 + k
                AvePrgMsg.NrChan = nrCh
                AvePrgMsg.NrByteParam = 4 + k

            ElseIf DevName = UABC_442ABT4R2_4TX Or DevName = UABC_442ABT4R2_4TXV1 Then

                ' One parameter byte per channel is dropped and one extra byte is counted at the
                ' end. Example: nrCh 4 and dimMsg 4 (reduced to 3) give byte 1 = 33 and byte 10 =
                ' 13.
                dimMsg = dimMsg - 1
                msgPrg(1) = 12 + 2 * nrCh + dimMsg * nrCh + 1
                msgPrg(10) = nrCh * dimMsg + 1
                msgPrg(27) = Convert.ToByte(Strings.Right("00" + Hex(modules.cmbParam3Ch1.SelectedValue), 2), 16)

            ElseIf DevName = UABC_53ABRTM_PV Or DevName = UABC_53ABRTM_PV_V2 Then

                msgPrg(1) = 31
                msgPrg(10) = 11

            ElseIf DevName = UABC_444ABT2XXV1 Or DevName = UABC_444ABT2XXV0 Or DevName = UABC_44_ABT21V1 Then

                msgPrg(1) = 12 + 2 * nrCh + 5
                msgPrg(10) = 5

            ElseIf DevName = UABC_44_ABT4V1 Then

                msgPrg(1) = 12 + 2 * nrCh + 9
                msgPrg(10) = 9

            ElseIf DevName = UABC_442002W Then

                msgPrg(1) = 16
                msgPrg(10) = 2

            ElseIf DevName = UABC_44ABIN06 Then

                msgPrg(1) = 30
                msgPrg(10) = 6

            ElseIf DevName = UABC_44074W Then

                msgPrg(1) = UABC_44_ABDI
                msgPrg(10) = 4

            ElseIf DevName = UABC_44xABTMSO Then

                msgPrg(1) = 23
                msgPrg(10) = 9

            ElseIf DevName = UABC_44xABTMSO_V2 Then

                msgPrg(1) = 27
                msgPrg(10) = 13

            ElseIf AvePrgMsg.AVECode = &H2A Or AvePrgMsg.AVECode = &H2B Or AvePrgMsg.AVECode = &H2C Then

                msgPrg(1) = 19
                msgPrg(10) = 5

            ElseIf DevName = UABC_442TCW3MODULI Or DevName = UABC_442TCW2MODULI Then
                'Corregge valori heap-size, read e write program

                msgPrg(1) = 31 'head-size
                msgPrg(10) = 17 ' read program

            ElseIf DevName = UABC_DIMMER_IOT Then

                msgPrg(1) = 22
                msgPrg(10) = 8


            ElseIf DevName = UABC_53ABRTM_AFC Then 'ABC_53ABRTM_AFC

                msgPrg(1) = 19 'head-size
                msgPrg(10) = 5 ' read program

            Else

                msgPrg(1) = 12 + 2 * nrCh + dimMsg * nrCh
                msgPrg(10) = nrCh * dimMsg

            End If

            ' Unlike field mode, byte 2 here takes the channel-1 address, and byte 4 takes the hex
            ' type label shifted into the high nibble. Convert.ToByte throws if a packed address
            ' exceeds 255.
            msgPrg(2) = Convert.ToByte(modules.AddHCh1.Value * 16 + modules.AddLCh1.Value)
            msgPrg(3) = 1
            msgPrg(4) = Integer.Parse(details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) * 16
            msgPrg(5) = &H99
            msgPrg(6) = DevName \ 256
            msgPrg(7) = DevName Mod 256
            msgPrg(8) = nrCh
            msgPrg(9) = NrFunct
            msgPrg(11) = Convert.ToByte(modules.AddHCh1.Value * 16 + modules.AddLCh1.Value)
            msgPrg(12) = modules.cmbFunzioneCh1.SelectedValue
            ch = 13

            If nrCh > 1 Then

                msgPrg(ch) = Convert.ToByte(modules.AddHCh2.Value * 16 + modules.AddLCh2.Value)
                msgPrg(ch + 1) = modules.cmbFunzioneCh2.SelectedValue
                ch = ch + 2

            End If

            If nrCh > 2 Then
                msgPrg(ch) = Convert.ToByte(modules.AddHCh3.Value * 16 + modules.AddLCh3.Value)
                msgPrg(ch + 1) = modules.cmbFunzioneCh3.SelectedValue
                ch = ch + 2
            End If

            If nrCh > 3 Then
                msgPrg(ch) = Convert.ToByte(modules.AddHCh4.Value * 16 + modules.AddLCh4.Value)
                msgPrg(ch + 1) = modules.cmbFunzioneCh4.SelectedValue
                ch = ch + 2
            End If

            If nrCh > 4 Then
                msgPrg(ch) = Convert.ToByte(modules.AddHCh5.Value * 16 + modules.AddLCh5.Value)
                msgPrg(ch + 1) = modules.cmbFunzioneCh5.SelectedValue
                ch = ch + 2
            End If
            If nrCh > 5 Then
                msgPrg(ch) = Convert.ToByte(modules.AddHCh6.Value * 16 + modules.AddLCh6.Value)
                msgPrg(ch + 1) = modules.cmbFunzioneCh6.SelectedValue
                ch = ch + 2
            End If

            If nrCh > 6 Then
                msgPrg(ch) = Convert.ToByte(modules.AddHCh7.Value * 16 + modules.AddLCh7.Value)
                msgPrg(ch + 1) = modules.cmbFunzioneCh7.SelectedValue
                ch = ch + 2
            End If
            If nrCh > 7 Then
                msgPrg(ch) = Convert.ToByte(modules.AddHCh8.Value * 16 + modules.AddLCh8.Value)
                msgPrg(ch + 1) = modules.cmbFunzioneCh8.SelectedValue
                ch = ch + 2
            End If

            ' dimMsg is passed where field mode passes NrParam, so the decremented value for the
            ' 4TX devices reaches programChParams.
            strFromChars = programChParams(DevName, nrCh, dimMsg, modules.cmbFunzioneCh1.SelectedValue, modules.cmbFunzioneCh2.SelectedValue, modules.cmbFunzioneCh3.SelectedValue, modules.cmbFunzioneCh4.SelectedValue, _
                                           modules.cmbFunzioneCh5.SelectedValue, modules.cmbFunzioneCh6.SelectedValue, modules.cmbFunzioneCh7.SelectedValue, modules.cmbFunzioneCh8.SelectedValue)

            ' For the listed devices, a result of "0" aborts before the frame is handed on.
            If strFromChars = "0" And (DevName = UABC_442TCW3MODULI Or DevName = UABC_442TCW2MODULI) Then

                Return False

            End If

            For i = 1 To Len(strFromChars) - 1 Step 2              ' elaborazione bizzarra del messaggio che sara' composto da coppie ascii
                cmb01str = Asc(Mid(strFromChars, i, 1)) - UABC_442053STW    ' lettura codice ascii a partire da carattere (carattere 0 /I)
                If cmb01str > 9 Then cmb01str = cmb01str - 7              ' per carattere A e successivi togliere 17: siamo partiti da 30, devo arrivare a 9 +1 (0000 1001)
                cmb01str = cmb01str * 16
                msgPrg(ch) = cmb01str
                cmb01str = Asc(Mid(strFromChars, i + 1, 1)) - UABC_442053STW
                If cmb01str > 9 Then cmb01str = cmb01str - 7
                msgPrg(ch) = msgPrg(ch) + cmb01str
                ch = ch + 1

            Next

            ' Same trailing unprogrammed byte as the &H8012/&H8412 case in field mode.
            If DevName = UABC_442ABT4R2_4TX Or DevName = UABC_442ABT4R2_4TXV1 Then ch = ch + 1

            ' Identical sum-and-invert step as in field mode; see the loop there.
            UCode = 0
            strMsgPrg = ""

            For i = 1 To ch
                UCode = UCode + Not msgPrg(i - 1)    ' calcolo CRC
                strMsgPrg = strMsgPrg & Strings.Right("00" + Hex(msgPrg(i - 1)), 2)
                msgPrg(i - 1) = Not msgPrg(i - 1)       ' preparazione del messaggio invertendo i bit
            Next

            msgPrg(ch) = UCode \ 256                     ' parte alta del CRC
            msgPrg(ch + 1) = UCode Mod 256               ' parte bassa del CRC
            ch = ch + 2
            strMsgPrg = strMsgPrg & Strings.Right("00" + Hex(Not msgPrg(ch - 2)), 2)            ' aggiunta risposta attesa al msg inviato per la programmazione
            strMsgPrg = strMsgPrg & Strings.Right("00" + Hex(Not msgPrg(ch - 1)), 2)

            ' The child form is created once and kept in progSemplificata as an MDI child; its
            ' initial location is saved in progSemplificataPos.
            If progSemplificata Is Nothing Then
                progSemplificata = New frmProgSemplificata
                colorsAsOnWindows(progSemplificata)
                progSemplificata.MdiParent = Me
                progSemplificataPos = progSemplificata.Location
            End If

            ' Local mode does not write to the port or wait for a reply here: the frame and its
            ' length ch go to singleProg, with Nothing as the UID when none is set or the UID box
            ' is disabled.
            If String.Equals(details.txbUid.Text, "----") Or Not details.txbUid.Enabled Then
                progSemplificata.singleProg(DevName, msgPrg, ch, Nothing)
            Else
                ' The UID is left-padded to four hex characters and written back to the textbox,
                ' for example "A3" becomes "00A3". Empty text or text longer than four characters
                ' is passed unchanged.
                If details.txbUid.Text.Length = 3 Then
                    details.txbUid.Text = "0" + details.txbUid.Text

                ElseIf details.txbUid.Text.Length = 2 Then
                    details.txbUid.Text = "00" + details.txbUid.Text

                ElseIf details.txbUid.Text.Length = 1 Then
                    details.txbUid.Text = "000" + details.txbUid.Text
                End If
                progSemplificata.singleProg(DevName, msgPrg, ch, details.txbUid.Text)
            End If


        End If

        ' Local mode never sets progreso, so this path returns False even after the frame is
        ' handed to singleProg.
        goProgram = progreso
        ' This reset is skipped by the two early Return False exits; the field-mode exit resets
        ' programmingOpenFromField itself.
        programmingOpenFromField = False

    End Function

#End Region

End Class
