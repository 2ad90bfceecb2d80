' Reads DALI device and group data from lighting controllers over the serial link, and repeatedly
' sends command frames to a selected device. Each frame is built as a spaced hex string, closed
' with the checksum from calcoloCRC, turned into bytes, bit-inverted and written with
' BRALANOR232_Write. The ABLIGHT1 path runs on the calling thread: it sends fixed commands, pumps
' DoEvents until the one-shot tmrWait sets bDelay, then reads the group banks in
' retrieveDALIgroups. The ABLIGHT2 path is a polled state machine driven by
' ABLIGHT2_step_DALIDataRetrivalProcedure, with one first-entry flag per stage and a shared tick
' counter for timeouts.
Imports System.Globalization
Imports System.Threading

Partial Public Class frmABLIGHT
    Inherits System.Windows.Forms.Form

    '### ABLIGHT2 GESTIONE SEQUENTIAL READING - INTERNAL LIGHT ###

    Private Sub _threadDALIdataRetrivalProcedure()
        'WARNING! THREAD CALLED EVERY 100ms. DO NOT INSERT HIGH ELABORATION ROUTINES TO AVOID OVERFLOW.

        While (True)

selectSteering:
            ' Each pass sleeps 100 ms and counts one tick while a retrieval is active, and leaves
            ' as soon as the step is IDLE. This loop only ever moves the step to IDLE (on
            ' timeout), never forward, so it stops only on timeout or when the step is set to
            ' IDLE.
            If (ABLIGHT2_step_DALIDataRetrivalProcedure <> IDLE) Then
                Thread.Sleep(100)
                ABLIGHT2_timeoutCounter += 1
            Else
                Exit While
            End If

            ' The programming-data stage sends no request of its own. Its first entry only zeroes
            ' the tick counter so the timeout is measured from here.
            If (ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_DI_PROGRAMMAZIONE_ABIGHT2) Then
                If (ABLIGHT2_deviceProgramDataFlagFirstEntry = False) Then
                    ABLIGHT2_deviceProgramDataFlagFirstEntry = True
                    ABLIGHT2_timeoutCounter = 0
                End If
                ' The timeout fires once the counter passes the limit. With a limit of 50, that is
                ' the 51st tick, about 5.1 s. On timeout the stage flag is cleared so a later run
                ' starts fresh, the step drops to IDLE and the buttons are re-enabled.
                If (ABLIGHT2_timeoutCounter > ABLIGHT2_timerOverflow) Then
                    ABLIGHT2_deviceProgramDataFlagFirstEntry = False
                    ABLIGHT2_timeoutCounter = 0
                    ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
                    globalForm.lights.changeBtnStatus(True)
                    Exit While
                End If
            End If

            ' On first entry this stage clears the previous stage's flag, so that stage re-arms
            ' for the next run, and sends the device-data request exactly once. Later passes only
            ' wait for the step to change or for the timeout.
            If (ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_DISPOSITIVI) Then
                If (ABLIGHT2_DALIDeviceDataResponseFlagFirstEntry = False) Then
                    ABLIGHT2_deviceProgramDataFlagFirstEntry = False
                    ABLIGHT2_DALIDeviceDataResponseFlagFirstEntry = True
                    globalForm.lights.DALIDeviceSendDataRequestFromABLIGHT2()
                    ABLIGHT2_timeoutCounter = 0
                End If
                If (ABLIGHT2_timeoutCounter > ABLIGHT2_timerOverflow) Then
                    ABLIGHT2_DALIDeviceDataResponseFlagFirstEntry = False
                    ABLIGHT2_timeoutCounter = 0
                    ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
                    globalForm.lights.changeBtnStatus(True)
                    Exit While
                End If
            End If

            ' Group stages pass a bank index to DALIGroupsSendDataRequestFromABLIGHT2: 0 for
            ' groups 1–8, 1 for 9–16, and so on up to 7 for 57–64. Each stage clears the flag of
            ' the stage before it.
            If (ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_GRUPPI_1_8) Then
                If (ABLIGHT2_DALIGroup_1_8DataResponseFlagFirstEntry = False) Then
                    ABLIGHT2_DALIDeviceDataResponseFlagFirstEntry = False
                    ABLIGHT2_DALIGroup_1_8DataResponseFlagFirstEntry = True
                    globalForm.lights.DALIGroupsSendDataRequestFromABLIGHT2(0)
                    ABLIGHT2_timeoutCounter = 0
                End If
                If (ABLIGHT2_timeoutCounter > ABLIGHT2_timerOverflow) Then
                    ABLIGHT2_DALIGroup_1_8DataResponseFlagFirstEntry = False
                    ABLIGHT2_timeoutCounter = 0
                    ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
                    globalForm.lights.changeBtnStatus(True)
                    Exit While
                End If
            End If

            ' Checks are separate Ifs, not ElseIf, so if the step changes during a pass, the stage
            ' now current can also run its entry in that same pass.
            If (ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_GRUPPI_9_16) Then
                If (ABLIGHT2_DALIGroup_9_16DataResponseFlagWaiting = False) Then
                    ABLIGHT2_DALIGroup_1_8DataResponseFlagFirstEntry = False
                    ABLIGHT2_DALIGroup_9_16DataResponseFlagWaiting = True
                    globalForm.lights.DALIGroupsSendDataRequestFromABLIGHT2(1)
                    ABLIGHT2_timeoutCounter = 0
                End If
                If (ABLIGHT2_timeoutCounter > ABLIGHT2_timerOverflow) Then
                    ABLIGHT2_DALIGroup_9_16DataResponseFlagWaiting = False
                    ABLIGHT2_timeoutCounter = 0
                    ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
                    globalForm.lights.changeBtnStatus(True)
                    Exit While
                End If
            End If

            If (ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_GRUPPI_17_24) Then
                If (ABLIGHT2_DALIGroup_17_24_ataResponseFlagWaiting = False) Then
                    ABLIGHT2_DALIGroup_9_16DataResponseFlagWaiting = False
                    ABLIGHT2_DALIGroup_17_24_ataResponseFlagWaiting = True
                    globalForm.lights.DALIGroupsSendDataRequestFromABLIGHT2(2)
                    ABLIGHT2_timeoutCounter = 0
                End If
                If (ABLIGHT2_timeoutCounter > ABLIGHT2_timerOverflow) Then
                    ABLIGHT2_DALIGroup_17_24_ataResponseFlagWaiting = False
                    ABLIGHT2_timeoutCounter = 0
                    ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
                    globalForm.lights.changeBtnStatus(True)
                    Exit While
                End If
            End If

            If (ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_GRUPPI_25_32) Then
                If (ABLIGHT2_DALIGroup_25_32DataResponseFlagWaiting = False) Then
                    ABLIGHT2_DALIGroup_17_24_ataResponseFlagWaiting = False
                    ABLIGHT2_DALIGroup_25_32DataResponseFlagWaiting = True
                    globalForm.lights.DALIGroupsSendDataRequestFromABLIGHT2(3)
                    ABLIGHT2_timeoutCounter = 0
                End If
                If (ABLIGHT2_timeoutCounter > ABLIGHT2_timerOverflow) Then
                    ABLIGHT2_DALIGroup_25_32DataResponseFlagWaiting = False
                    ABLIGHT2_timeoutCounter = 0
                    ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
                    globalForm.lights.changeBtnStatus(True)
                    Exit While
                End If
            End If

            If (ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_GRUPPI_33_40) Then
                If (ABLIGHT2_DALIGroup_33_40DataResponseFlagWaiting = False) Then
                    ABLIGHT2_DALIGroup_25_32DataResponseFlagWaiting = False
                    ABLIGHT2_DALIGroup_33_40DataResponseFlagWaiting = True
                    globalForm.lights.DALIGroupsSendDataRequestFromABLIGHT2(4)
                    ABLIGHT2_timeoutCounter = 0
                End If
                If (ABLIGHT2_timeoutCounter > ABLIGHT2_timerOverflow) Then
                    ABLIGHT2_DALIGroup_33_40DataResponseFlagWaiting = False
                    ABLIGHT2_timeoutCounter = 0
                    ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
                    globalForm.lights.changeBtnStatus(True)
                    Exit While
                End If
            End If

            If (ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_GRUPPI_41_48) Then
                If (ABLIGHT2_DALIGroup_41_48DataResponseFlagWaiting = False) Then
                    ABLIGHT2_DALIGroup_33_40DataResponseFlagWaiting = False
                    ABLIGHT2_DALIGroup_41_48DataResponseFlagWaiting = True
                    globalForm.lights.DALIGroupsSendDataRequestFromABLIGHT2(5)
                    ABLIGHT2_timeoutCounter = 0
                End If
                If (ABLIGHT2_timeoutCounter > ABLIGHT2_timerOverflow) Then
                    ABLIGHT2_DALIGroup_41_48DataResponseFlagWaiting = False
                    ABLIGHT2_timeoutCounter = 0
                    ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
                    globalForm.lights.changeBtnStatus(True)
                    Exit While
                End If
            End If

            If (ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_GRUPPI_49_56) Then
                If (ABLIGHT2_DALIGroup_49_56DataResponseFlagWaiting = False) Then
                    ABLIGHT2_DALIGroup_41_48DataResponseFlagWaiting = False
                    ABLIGHT2_DALIGroup_49_56DataResponseFlagWaiting = True
                    globalForm.lights.DALIGroupsSendDataRequestFromABLIGHT2(6)
                    ABLIGHT2_timeoutCounter = 0
                End If
                If (ABLIGHT2_timeoutCounter > ABLIGHT2_timerOverflow) Then
                    ABLIGHT2_DALIGroup_49_56DataResponseFlagWaiting = False
                    ABLIGHT2_timeoutCounter = 0
                    ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
                    globalForm.lights.changeBtnStatus(True)
                    Exit While
                End If
            End If

            ' Last bank, index 7. Its flag is cleared only on its own timeout, because no later
            ' stage exists to clear it.
            If (ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_GRUPPI_57_64) Then
                If (ABLIGHT2_DALIGroup_57_64DataResponseFlagWaiting = False) Then
                    ABLIGHT2_DALIGroup_49_56DataResponseFlagWaiting = False
                    ABLIGHT2_DALIGroup_57_64DataResponseFlagWaiting = True
                    globalForm.lights.DALIGroupsSendDataRequestFromABLIGHT2(7)
                    ABLIGHT2_timeoutCounter = 0
                End If
                If (ABLIGHT2_timeoutCounter > ABLIGHT2_timerOverflow) Then
                    ABLIGHT2_DALIGroup_57_64DataResponseFlagWaiting = False
                    ABLIGHT2_timeoutCounter = 0
                    ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
                    globalForm.lights.changeBtnStatus(True)
                    Exit While
                End If
            End If

        End While

    End Sub

    ''' <summary>
    ''' Inverts every byte into a new buffer and writes it to the serial link, leaving the caller's
    ''' array unchanged. For example, &amp;HF8 goes out as &amp;H07.
    ''' </summary>
    Private Sub ABLIGHT2SendMessage(ByVal buffer() As Byte)
        Dim i As Integer
        Dim Tx_Buffer(buffer.Length - 1) As Byte
        For i = 0 To buffer.Length - 1
            Tx_Buffer(i) = Not buffer(i)
        Next i
        globalForm.BRALANOR232_Write(Tx_Buffer, 0, Tx_Buffer.Length, False, True)
    End Sub

    Private Sub daliDataRetrivalFromABLIGHT1()

        Dim l As Byte
        Dim i As Byte
        Dim j As Integer
        Dim gr, sl As String
        Dim Tx_Buffer(32) As Byte      'fixed frame for normal serial operation

        ' With connectType 0 nothing is sent and the form is left untouched.
        If (frmMainMDI.connectType = 0) Then
        Else
            changeBtnStatus(False)
            lstConf.Items.Clear()
            lblResult.Items.Clear()
            lstGroups.Items.Clear()
            My.Application.DoEvents()

            ' addH and addL each give one hex digit, so together they form one address byte. For
            ' example, 3 and 10 give "3A ". A value above 15 would produce two digits and break
            ' the three-character token layout.
            sl = Hex(addH.Value).ToString + Hex(addL.Value).ToString + " "      'ABLIGHT 1 Address
            ' The same byte fills both address positions of the frame.
            sl = sl + sl

            ' #### DISABLE 154 - DISABLE 1288; ####
            gr = "F8 07 " + sl + "30 "       'Program local destination
            gr = gr + "02 "
            ' The checksum is appended last, as "HH LL" with no trailing space. The byte count
            ' below depends on that.
            gr = gr + calcoloCRC(gr)

            ' Each "XY " token becomes one byte. A digit's character code minus 48 gives its
            ' value, and 7 more is subtracted for A–F. "F8" gives 15*16+8 = 248, then Not gives 7.
            ' j = 1, 4, 7 maps to indexes 0, 1, 2.
            For j = 1 To Len(gr) Step 3
                i = Asc(Mid(gr, j, 1)) - 48
                If (i > 9) Then i = i - 7
                i = i * 16
                l = Asc(Mid(gr, j + 1, 1)) - 48
                If (l > 9) Then l = l - 7
                i = i + l
                i = Not i
                Tx_Buffer(j \ 3) = i
            Next j

            ' The timer is armed before the write, so the wait is a fixed delay from the send,
            ' whatever reply arrives.
            bDelay = False
            tmrWait.Interval = 1000
            tmrWait.Enabled = True

            ' Byte count is (Len+1)/3. "F8 07 3A 3A 30 02 HH LL" has 23 characters, and (23+1)/3 =
            ' 8 bytes.
            frmMainMDI.BRALANOR232_Write(Tx_Buffer, 0, ((Len(gr) + 1) / 3), False, True)
            ' DoEvents keeps the form responsive and lets tmrWait_Tick run, which is the only
            ' place in this document that sets bDelay.
            While bDelay = False
                My.Application.DoEvents()
            End While

            ' ### DISABLE_SELF_TEST ###
            gr = "78 0B " + sl + "30 "
            gr = gr + "AD 00 00 00 00 "
            gr = gr + calcoloCRC(gr)

            For j = 1 To Len(gr) Step 3
                i = Asc(Mid(gr, j, 1)) - 48
                If (i > 9) Then i = i - 7
                i = i * 16
                l = Asc(Mid(gr, j + 1, 1)) - 48
                If (l > 9) Then l = l - 7
                i = i + l
                i = Not i
                Tx_Buffer(j \ 3) = i
            Next j

            bDelay = False
            ' This command gets an 8 s wait instead of 1 s before the next frame.
            tmrWait.Interval = 8000
            tmrWait.Enabled = True

            frmMainMDI.BRALANOR232_Write(Tx_Buffer, 0, ((Len(gr) + 1) / 3), False, True)
            While bDelay = False
                My.Application.DoEvents()
            End While


            ' #### SET_FADE_RATE_1 ####
            gr = "F8 07 " + sl + "30 "
            gr = gr + "00 "
            gr = gr + calcoloCRC(gr)

            For j = 1 To Len(gr) Step 3
                i = Asc(Mid(gr, j, 1)) - 48
                If (i > 9) Then i = i - 7
                i = i * 16
                l = Asc(Mid(gr, j + 1, 1)) - 48
                If (l > 9) Then l = l - 7
                i = i + l
                i = Not i
                Tx_Buffer(j \ 3) = i
            Next j

            bDelay = False
            tmrWait.Interval = 1000
            tmrWait.Enabled = True

            frmMainMDI.BRALANOR232_Write(Tx_Buffer, 0, ((Len(gr) + 1) / 3), False, True)
            While bDelay = False
                My.Application.DoEvents()
            End While

            ' #### INITIALISE S_MARS + S_CI-PRG ####
            gr = "68 08 " + sl + "30 "
            gr = gr + "89 11 "
            gr = gr + calcoloCRC(gr)

            For j = 1 To Len(gr) Step 3
                i = Asc(Mid(gr, j, 1)) - 48
                If (i > 9) Then i = i - 7
                i = i * 16
                l = Asc(Mid(gr, j + 1, 1)) - 48
                If (l > 9) Then l = l - 7
                i = i + l
                i = Not i
                Tx_Buffer(j \ 3) = i
            Next j

            bDelay = False
            tmrWait.Interval = 1000
            tmrWait.Enabled = True

            frmMainMDI.BRALANOR232_Write(Tx_Buffer, 0, ((Len(gr) + 1) / 3), False, True)

            While bDelay = False
                My.Application.DoEvents()
            End While

            ' If no programming data has been flagged by the end of the 1 s wait, the buttons are
            ' restored and the sequence stops here.
            If (bProgDataRcvd = False) Then
                changeBtnStatus(True)
                Exit Sub
            End If

            'GRUPPO 4 - Disattivato estensione gestione configurazione FluxLED
            ' #### Set_MENU_DISABLE_FLUX_LED ####
            gr = "E8 07 " + sl + "30 "
            gr = gr + "11 "
            gr = gr + calcoloCRC(gr)

            For j = 1 To Len(gr) Step 3
                i = Asc(Mid(gr, j, 1)) - 48
                If (i > 9) Then i = i - 7
                i = i * 16
                l = Asc(Mid(gr, j + 1, 1)) - 48
                If (l > 9) Then l = l - 7
                i = i + l
                i = Not i
                Tx_Buffer(j \ 3) = i
            Next j

            bDelay = False
            ' Both received flags are cleared before this last command, so anything set from now
            ' on belongs to the replies that follow.
            bProgDataRcvd = False
            bConfDataRcvd = False

            tmrWait.Interval = 500
            tmrWait.Enabled = True

            frmMainMDI.BRALANOR232_Write(Tx_Buffer, 0, ((Len(gr) + 1) / 3), False, True)

            While bDelay = False
                My.Application.DoEvents()
            End While

            ' The group banks are read only after the fixed commands. The buttons are re-enabled
            ' whether or not every bank answered.
            retrieveDALIgroups()
            changeBtnStatus(True)
        End If
    End Sub


    Private Sub retrieveDALIgroups()

        Dim err As Byte
        Dim l As Integer
        Dim i As Byte
        Dim j As Integer
        Dim gr, sl As String
        Dim Tx_Buffer(32) As Byte      'fixed frame for normal serial operation

        sl = Hex(addH.Value).ToString + Hex(addL.Value).ToString + " "  'ABLIGHT 1 Address
        ' With device index 1, the ABLIGHT1 byte fills both address positions. Otherwise the
        ' second position is the fixed byte 01.
        If (ABLIGHT_cmbDevicesList.SelectedIndex = 1) Then
            sl = sl + sl
        Else
            sl = sl + "01 "                                                 'ABLIGHT 2 Address
        End If

        ' Eight requests, one per bank, carrying the payload "10 00" through "10 07".
        For l = 0 To 7

            gr = "98 08 " + sl + "30 "       'Gruppo 8
            ' Trim turns the integer into its digit, so l = 5 gives "10 05 ". This only works for
            ' single-digit values, which 0–7 are.
            gr = gr + "10 0" + Trim(l) + " "
            gr = gr + calcoloCRC(gr)

            For j = 1 To Len(gr) Step 3
                i = Asc(Mid(gr, j, 1)) - 48
                If (i > 9) Then i = i - 7
                i = i * 16
                err = Asc(Mid(gr, j + 1, 1)) - 48
                If (err > 9) Then err = err - 7
                i = i + err
                i = Not i
                Tx_Buffer(j \ 3) = i
            Next j

            bDelay = False
            tmrWait.Interval = 1000
            tmrWait.Enabled = True

            globalForm.BRALANOR232_Write(Tx_Buffer, 0, ((Len(gr) + 1) / 3), False, True)


            ' Unlike the fixed waits, this wait ends early once bGroupDataRcvd is set, or after 1
            ' s.
            While (bDelay = False) And (bGroupDataRcvd = False)
                My.Application.DoEvents()
            End While
            ' A bank with no reply stops the remaining banks. Otherwise the flag is reset so the
            ' next bank's reply can be detected.
            If (bGroupDataRcvd = False) Then
                changeBtnStatus(True)
                Exit For
            End If
            bGroupDataRcvd = False
        Next l

    End Sub


    ''' <summary>
    ''' Reads each two-digit hex token at positions 1, 4, 7 and so on, adds up 255 minus each byte
    ''' (the sum of the inverted bytes), and returns 65535 minus that sum as "HH LL". The input must
    ''' be spaced tokens with a trailing space.
    ''' </summary>
    Private Function calcoloCRC(ByVal msg As String) As String
        Dim la As Integer
        Dim lb As Integer = 0
        Dim lc As String
        la = 1
        Do While (la <= Len(msg))

            lb = lb + (255 - Int32.Parse(Mid(msg, la, 2), NumberStyles.AllowHexSpecifier))
            la = la + 3
        Loop

        ' Example: "F8 07 " adds 7 + 248 = 255. 65535 − 255 = 65280 = FF00, which gives "FF 00".
        lb = 65535 - lb
        ' Padding with zeros keeps four digits, so a result of FF becomes "00 FF". Taking the
        ' right four digits also keeps the low 16 bits if the sum ever went past 65535.
        lc = Strings.Right("0000" & Hex(lb), 4)
        lc = Strings.Left(lc, 2) + " " + Strings.Right(lc, 2)
        calcoloCRC = lc
    End Function

    Private Sub tmrWait_Tick(sender As Object, e As EventArgs) Handles tmrWait.Tick

        ' Makes tmrWait a one-shot. Each wait re-arms it and then watches bDelay.
        bDelay = True
        tmrWait.Enabled = False

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click

        lstConf.Items.Clear()
        lblResult.Items.Clear()
        ' Calls the selection handler by hand so anything tied to the selection refreshes with
        ' nothing selected.
        lstConf_SelectedIndexChanged(sender, e)

        lstGroups.Items.Clear()

        ' Clears all 16 entries of bGroups and all 64 of vGroups before the command buttons are
        ' disabled.
        For d = 0 To 15
            bGroups(d) = ""
        Next d

        For d = 0 To 63
            vGroups(d) = 0
        Next d

        btnCommand.Enabled = False
        btnGroup.Enabled = False

    End Sub

    Private Sub btnCommand_Click(sender As Object, e As EventArgs) Handles btnCommand.Click

        Dim sdl, sItem As String

        Dim ua As Color

        ' Nothing happens without a selected row or without a connection.
        If (lstConf.SelectedIndex = -1) Then
            Exit Sub
        End If

        If (frmMainMDI.connectType = 0) Then
            Exit Sub
        End If

        sItem = lstConf.SelectedItem.ToString
        ' The list row is read by fixed columns. "--" at columns 23–24 means the row has no
        ' address.
        If (Mid(sItem, 23, 2) = "--") Then
            Exit Sub
        End If

        ' sdl is columns 22–24, a space followed by two hex digits, so joining it gives "40 07 HH
        ' HH ...".
        sdl = Mid(sItem, 22, 3)
        ' The text at columns 36–46 picks one of two payload pairs. The pair is kept in
        ' sMsgFind(0) and sMsgFind(1) with its checksum appended.
        If (Mid(sItem, 36, 11) = "ABRx | ABDI") Or
            (Mid(sItem, 36, 11) = "---- | ABDI") Then
            sMsgFind(0) = "40 07" + sdl + sdl + " 7E C1 "
            sMsgFind(1) = "40 07" + sdl + sdl + " 7E 41 "
        Else
            sMsgFind(0) = "48 07" + sdl + sdl + " 4E 03 "
            sMsgFind(1) = "48 07" + sdl + sdl + " 4E 01 "
        End If

        sMsgFind(0) = sMsgFind(0) + calcoloCRC(sMsgFind(0))
        sMsgFind(1) = sMsgFind(1) + calcoloCRC(sMsgFind(1))

        ' The near-black colour marks the idle state. Clicking starts tmrCycle with iRepeat at 0
        ' and locks the other buttons. Clicking again stops it and unlocks them.
        If (btnCommand.BackColor = Color.FromArgb(8, 8, 8)) Then
            btnCommand.BackColor = Color.Beige
            iRepeat = 0
            tmrCycle.Enabled = True
            btnClear.Enabled = False
            btnCloseW.Enabled = False
            btnInit.Enabled = False
            btnStatus.Enabled = False
        Else
            btnCommand.BackColor = Color.FromArgb(8, 8, 8)
            tmrCycle.Enabled = False
            btnClear.Enabled = True
            btnCloseW.Enabled = True
            btnInit.Enabled = True
            btnStatus.Enabled = True
        End If

    End Sub

End Class
