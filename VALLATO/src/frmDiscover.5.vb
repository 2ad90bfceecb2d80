' Runs the device discovery scans of the form, one device family after another, over the families
' chosen by rbComplete or by rbPartial with the matching chkTipo box. doSearch builds each probe
' as hex text, turns it into complemented bytes with a 16-bit additive checksum, and writes it
' through frmMainMDI.BRALANOR232_Write for each of the 15 FM_DEV values. Between writes it pumps
' the message loop with DoEvents so other handlers can run. doSearchUid instead sends one
' UIDSearcher frame per family and listens for 12 s. Both share the form fields dev,
' searchStopFlag and the discovery counters, and frame each family in lstPlantDevices with a
' header row and a count row colored by setRowColor.
Partial Public Class frmDiscover
    Inherits Form

    ''' <summary>
    ''' Probes the families in the fixed order 3, 4, 5, 6, 7, 8, A, B, C, D, E. A family runs one to
    ''' three passes, and a 3 s pause follows each pass. A pass either sends one frame per FM_DEV
    ''' with a long wait after it, or a burst of 15 or 16 sub-index frames per FM_DEV with 100 ms
    ''' waits. For example, family 3 sends 15 + 14 × 16 = 239 frames at about 100 ms each, which is
    ''' roughly 24 s before its 3 s pause. hdr is only the prefix of the window title.
    ''' </summary>
    Public Sub doSearch(ByVal hdr As String)
        ' Holds 36 bytes, but no frame here fills more than indexes 0 to 7. The array is reused
        ' without clearing, which works because each write sends only the bytes just rebuilt.
        Dim sendbuffer2(35) As Byte

        ' one_time is the second hex digit of the burst frames. Its starting value of 1 is
        ' overwritten before first use.
        Dim FM_DEV, one_time As Integer
        ' Both are Byte, and the arithmetic stays in range for uppercase hex digits: the largest
        ' value is 15 × 16 + 15 = 255. A lowercase digit would push b1 past 15 and overflow on the
        ' multiply; Hex and the literals only produce uppercase.
        Dim b1, b2 As Byte
        ' Sum of the complemented data bytes. With at most 6 data bytes it stays at or below 6 ×
        ' 255 = 1530, so its high byte is at most 5.
        Dim xc As Integer
        Dim i As Integer
        ' Starts as the hex text of the data bytes; after the checksum step it holds two
        ' characters for every byte sent.
        Dim msgData As String

        Dim sw As New Stopwatch

        one_time = 1
        ' bFull records whether the complete scan was chosen; this method itself does not read it
        ' again.
        bFull = rbComplete.Checked

        ' Zeroed before each family, so the closing row of that family reports only what arrived
        ' during its own passes.
        iDiscovered = 0
        ' A family runs when rbComplete is set, or when rbPartial is set and its checkbox is
        ' ticked. If neither radio button is checked, no family runs and only the counter resets
        ' take place.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipo3.Checked = True) Then
            dev = "3"
            lstPlantDevices.Items.Add(" [ 03 ] [ " & UCase(frmMainMDI.getLanguageText(364, 255)) & " ] ")

            ' setRowColor gets True for the header row and False for the closing count row of the
            ' same family.
            setRowColor("3", lstPlantDevices.Items.Count - 1, True)
            ' Typically 0 to E = 0-14 decimal
            For FM_DEV = 0 To 14
                ' The stop is looked at only here, at the start of each FM_DEV value. A stop
                ' raised during a burst or a 3 s pause is seen at the next FM_DEV or in the next
                ' enabled family. The flag is cleared and the method returns at once, without a
                ' count row, leaving the title and dev as they were.
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                ' FM_DEV 0 starts the sub-index at 1, so the pair "00" is never sent. Every other
                ' FM_DEV sends sub-indexes 0 to F, giving 15 + 14 × 16 = 239 frames.
                If FM_DEV = 0 Then
                    one_time = 1
                Else
                    one_time = 0
                End If
                ' The suffix is "F" plus one hex digit, so FM_DEV 10 shows as ": FA".
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(364, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                ' The test comes at the bottom, so the body runs for the current one_time value,
                ' and the loop ends after sub-index 15 (F) has been sent.
                Do
                    ' Hex gives one uppercase digit for 0 to 15, which keeps the text at 12
                    ' characters (6 bytes). For example, FM_DEV 0 with one_time 1 gives
                    ' "180701013001".
                    msgData = "1807" & Hex(FM_DEV) & Hex(one_time) & "013001"
                    xc = 0
                    ' i takes the odd values 1, 3, 5 and so on, so i \ 2 and (i - 1) \ 2 name the
                    ' same slot: 0, 1, 2 and so on. xc therefore adds the complemented byte just
                    ' stored. Each hex digit becomes its value by subtracting Asc("0"), then 7
                    ' more for letters: "A" gives 17, minus 7 gives 10.
                    For i = 1 To Len(msgData) Step 2
                        b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                        If b1 > 9 Then b1 -= 7
                        b1 *= 16
                        b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                        If b2 > 9 Then b2 -= 7
                        b1 = b1 + b2
                        ' The buffer receives the bitwise complement of each data byte, and the
                        ' checksum is summed over these complemented values.
                        b1 = Not b1
                        sendbuffer2(i \ 2) = b1
                        xc += sendbuffer2((i - 1) \ 2)
                    Next
                    ' When the For loop ends, i is one past the last position (13 for 12
                    ' characters), so (i - 1) \ 2 is 6, the slot after the data. Worked example:
                    ' 18 07 01 01 30 01 complements to E7 F8 FE FE CF FE. These sum to 1448 =
                    ' &H5A8, so slot 6 gets 5 and slot 7 gets &HA8.
                    sendbuffer2((i - 1) \ 2) = xc \ 256
                    ' The text side gets the complement of each checksum byte, so in the example
                    ' the text ends "FA57" and reads "180701013001FA57". Byte for byte, msgData is
                    ' the complement of what sendbuffer2 holds.
                    msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                    ' Moves i two characters on, so (i - 1) \ 2 names the slot after the high
                    ' byte.
                    i += 2
                    sendbuffer2((i - 1) \ 2) = xc Mod 256
                    msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                    ' sProg keeps the text form of the frame, and timeoutProg is zeroed before
                    ' every write. The stopwatch starts before the write, so the 100 ms window
                    ' includes the time the write takes.
                    sProg = msgData : timeoutProg = 0 : sw.Restart()
                    ' The count is half the text length: 16 / 2 = 8 bytes here, 6 data bytes plus
                    ' the two checksum bytes. The Double result of / converts exactly to an
                    ' Integer.
                    frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                    ' Busy wait that keeps pumping window messages, so the stop button and any
                    ' handler that changes iDiscovered can run. The thread stays busy the whole
                    ' time.
                    Do
                        My.Application.DoEvents()
                    Loop While sw.ElapsedMilliseconds <= 100
                    one_time += 1
                Loop While one_time < 16
            Next
            ' Gives answers to the last frames 3 s to arrive before the count row is written.
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            ' Shows iDiscovered as it stands after the pause. Nothing in this method raises it, so
            ' the number is whatever it reached while the waits pumped messages.
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(364, 255)) & " ...... ")
            setRowColor("3", lstPlantDevices.Items.Count - 1, False)
        End If

        iDiscovered = 0
        ' Family 4 runs three passes, each followed by a 3 s pause. The first sends one "1806F"
        ' frame per FM_DEV, the second a "2006" sub-index burst, and the third one "1807F" frame
        ' per FM_DEV.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipo4.Checked = True) Then
            lstPlantDevices.Items.Add(" [ 04 ] [ " & UCase(frmMainMDI.getLanguageText(365, 255)) & " ] ")

            setRowColor("4", lstPlantDevices.Items.Count - 1, True)
            dev = "4"
            ' First pass: 15 frames with a 1000 ms window after each, about 15 s in all.
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(365, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                ' Ten characters, so 5 data bytes plus 2 checksum bytes are sent. For example,
                ' FM_DEV 3 gives "1806F30140".
                msgData = "1806F" & Hex(FM_DEV) & "0140"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0
                ' Here the stopwatch restarts after the write, so the 1 s wait begins once
                ' BRALANOR232_Write returns rather than before it.
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                sw.Restart()
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= 1000
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000

            ' Second pass: the same sub-index burst scheme as family 3, with the same 239 frames
            ' at 100 ms each.
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                If FM_DEV = 0 Then
                    one_time = 1
                Else
                    one_time = 0
                End If
                ' During this pass the title shows text 369, the name also used by family 8, while
                ' dev stays "4".
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(369, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                Do
                    ' Ten characters, so 7 bytes are sent. For example, FM_DEV 2 with one_time 5
                    ' gives "2006250140".
                    msgData = "2006" & Hex(FM_DEV) & Hex(one_time) & "0140"
                    xc = 0
                    For i = 1 To Len(msgData) Step 2
                        b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                        If b1 > 9 Then b1 -= 7
                        b1 *= 16
                        b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                        If b2 > 9 Then b2 -= 7
                        b1 = b1 + b2
                        b1 = Not b1
                        sendbuffer2(i \ 2) = b1
                        xc += sendbuffer2((i - 1) \ 2)
                    Next
                    sendbuffer2((i - 1) \ 2) = xc \ 256
                    msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                    i += 2
                    sendbuffer2((i - 1) \ 2) = xc Mod 256
                    msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                    sProg = msgData : timeoutProg = 0 : sw.Restart()
                    frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                    Do
                        My.Application.DoEvents()
                    Loop While sw.ElapsedMilliseconds <= 100
                    one_time += 1
                Loop While one_time < 16
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000

            ' Third pass, again one frame per FM_DEV, with a 1000 ms window timed from the end of
            ' the write.
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(365, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                ' Twelve characters, so 8 bytes are sent. For example, FM_DEV 14 gives
                ' "1807FE01400F".
                msgData = "1807F" & Hex(FM_DEV) & "01400F"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                sw.Restart()
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= 1000
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            ' The count covers all three passes, because iDiscovered was zeroed only once, before
            ' the first.
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(365, 255)) & " ...... ")
            setRowColor("4", lstPlantDevices.Items.Count - 1, False)
        End If

        iDiscovered = 0
        ' Family 5 runs two one-frame-per-FM_DEV passes: first the 7-byte "1806F…0150" form, then
        ' the 8-byte "1807F…01500F" form. Both time their 1000 ms window from the end of the
        ' write.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipo5.Checked = True) Then
            lstPlantDevices.Items.Add(" [ 05 ] [ " & UCase(frmMainMDI.getLanguageText(366, 255)) & " ] ")

            setRowColor("5", lstPlantDevices.Items.Count - 1, True)
            dev = "5"
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(366, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                msgData = "1806F" & Hex(FM_DEV) & "0150"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                sw.Restart()
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= 1000
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000

            ' Second pass of family 5. Its stop check behaves as in the first, so a stop here also
            ' skips the count row.
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(366, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                msgData = "1807F" & Hex(FM_DEV) & "01500F"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                sw.Restart()
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= 1000
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(366, 255)) & " ...... ")
            setRowColor("5", lstPlantDevices.Items.Count - 1, False)
        End If

        iDiscovered = 0
        ' Family 6 uses the same two forms as family 5 in reverse order: the 8-byte "1807F" frame
        ' first, then the 7-byte "1806F" frame.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipo6.Checked = True) Then
            lstPlantDevices.Items.Add(" [ 06 ] [ " & UCase(frmMainMDI.getLanguageText(367, 255)) & " ] ")

            setRowColor("6", lstPlantDevices.Items.Count - 1, True)
            dev = "6"
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(367, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                msgData = "1807F" & Hex(FM_DEV) & "01600F"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                ' In this pass the stopwatch starts before the write, so the write time counts
                ' toward the 1000 ms window. The second pass times from the end of the write.
                sProg = msgData : timeoutProg = 0 : sw.Restart()
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= 1000
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000

            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(367, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                msgData = "1806F" & Hex(FM_DEV) & "0160"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                sw.Restart()
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= 1000
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(367, 255)) & " ...... ")
            setRowColor("6", lstPlantDevices.Items.Count - 1, False)
        End If

        iDiscovered = 0
        ' Family 7 runs one "1807F…01700F" pass at 1000 ms per FM_DEV, then a burst pass that
        ' sends two frames per sub-index.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipo7.Checked = True) Then
            lstPlantDevices.Items.Add(" [ 07 ] [ " & UCase(frmMainMDI.getLanguageText(368, 255)) & " ] ")

            setRowColor("7", lstPlantDevices.Items.Count - 1, True)
            dev = "7"
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(368, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                msgData = "1807F" & Hex(FM_DEV) & "01700F"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0 : sw.Restart()
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= 1000
            Next
            ' timeoutProg is zeroed once more before the pause between the two passes; this is the
            ' only section that does so.
            timeoutProg = 0
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000

            ' The burst sends 239 sub-index values with two frames each, so 478 frames at about
            ' 100 ms apiece, close to 48 s.
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                If FM_DEV = 0 Then
                    one_time = 1
                Else
                    one_time = 0
                End If
                ' As in the second pass of family 4, the title shows text 369 while dev stays "7".
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(369, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                Do
                    ' First frame of the pair, ending in 0F. For example, FM_DEV 1 with one_time 0
                    ' gives "2007100170 0F" without the space, 8 bytes once the checksum is added.
                    msgData = "2007" & Hex(FM_DEV) & Hex(one_time) & "01700F"
                    xc = 0
                    For i = 1 To Len(msgData) Step 2
                        b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                        If b1 > 9 Then b1 -= 7
                        b1 *= 16
                        b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                        If b2 > 9 Then b2 -= 7
                        b1 = b1 + b2
                        b1 = Not b1
                        sendbuffer2(i \ 2) = b1
                        xc += sendbuffer2((i - 1) \ 2)
                    Next
                    sendbuffer2((i - 1) \ 2) = xc \ 256
                    msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                    i += 2
                    sendbuffer2((i - 1) \ 2) = xc Mod 256
                    msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                    sProg = msgData : timeoutProg = 0 : sw.Restart()
                    frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                    Do
                        My.Application.DoEvents()
                    Loop While sw.ElapsedMilliseconds <= 100

                    ' Second frame of the pair, identical except for its last data byte 01. xc and
                    ' the buffer are rebuilt from scratch, so the checksum matches this frame
                    ' only.
                    msgData = "2007" & Hex(FM_DEV) & Hex(one_time) & "017001"
                    xc = 0
                    For i = 1 To Len(msgData) Step 2
                        b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                        If b1 > 9 Then b1 -= 7
                        b1 *= 16
                        b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                        If b2 > 9 Then b2 -= 7
                        b1 = b1 + b2
                        b1 = Not b1
                        sendbuffer2(i \ 2) = b1
                        xc += sendbuffer2((i - 1) \ 2)
                    Next
                    sendbuffer2((i - 1) \ 2) = xc \ 256
                    msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                    i += 2
                    sendbuffer2((i - 1) \ 2) = xc Mod 256
                    msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                    sProg = msgData : timeoutProg = 0 : sw.Restart()
                    frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                    Do
                        My.Application.DoEvents()
                    Loop While sw.ElapsedMilliseconds <= 100
                    ' Moves to the next sub-index only after both frames of the pair have been
                    ' sent.
                    one_time += 1
                Loop While one_time < 16
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(368, 255)) & " ...... ")
            setRowColor("7", lstPlantDevices.Items.Count - 1, False)
        End If

        iDiscovered = 0
        ' Family 8 runs a single burst pass of "1806" frames. Each has 5 data bytes, so 7 bytes
        ' are sent, with 239 frames at about 100 ms.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipo8.Checked = True) Then
            lstPlantDevices.Items.Add(" [ 08 ] [ " & UCase(frmMainMDI.getLanguageText(369, 255)) & " ] ")

            setRowColor("8", lstPlantDevices.Items.Count - 1, True)
            dev = "8"
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                If FM_DEV = 0 Then
                    one_time = 1
                Else
                    one_time = 0
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(369, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                Do
                    ' For example, FM_DEV 0 with one_time 1 gives "1806010180".
                    msgData = "1806" & Hex(FM_DEV) & Hex(one_time) & "0180"
                    xc = 0
                    For i = 1 To Len(msgData) Step 2
                        b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                        If b1 > 9 Then b1 -= 7
                        b1 *= 16
                        b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                        If b2 > 9 Then b2 -= 7
                        b1 = b1 + b2
                        b1 = Not b1
                        sendbuffer2(i \ 2) = b1
                        xc += sendbuffer2((i - 1) \ 2)
                    Next
                    sendbuffer2((i - 1) \ 2) = xc \ 256
                    msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                    i += 2
                    sendbuffer2((i - 1) \ 2) = xc Mod 256
                    msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                    sProg = msgData : timeoutProg = 0 : sw.Restart()
                    frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                    Do
                        My.Application.DoEvents()
                    Loop While sw.ElapsedMilliseconds <= 100
                    one_time += 1
                Loop While one_time < 16
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(369, 255)) & " ...... ")
            setRowColor("8", lstPlantDevices.Items.Count - 1, False)
        End If

        iDiscovered = 0
        ' Families A to E send one frame per FM_DEV. Their wait after each frame is
        ' familyWaitTimeMessage milliseconds instead of a fixed 1000.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipoA.Checked = True) Then
            lstPlantDevices.Items.Add(" [ 0A ] [ " & UCase(frmMainMDI.getLanguageText(370, 255)) & " ] ")

            setRowColor("A", lstPlantDevices.Items.Count - 1, True)
            dev = "A"
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(370, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                ' For example, FM_DEV 5 gives "1807F501A00F", 8 bytes with the checksum.
                msgData = "1807F" & Hex(FM_DEV) & "01A00F"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0 : sw.Restart()
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                ' Because the test comes at the bottom, at least one DoEvents pass runs even when
                ' familyWaitTimeMessage is zero or negative.
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= familyWaitTimeMessage
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(370, 255)) & " ...... ")
            setRowColor("A", lstPlantDevices.Items.Count - 1, False)
        End If

        iDiscovered = 0
        ' Family B follows the same pattern as family A. Its name comes from text 757, which sits
        ' outside the 364 to 373 run the other families use.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipoB.Checked = True) Then
            lstPlantDevices.Items.Add(" [ 0B ] [ " & UCase(frmMainMDI.getLanguageText(757, 255)) & " ] ")

            setRowColor("B", lstPlantDevices.Items.Count - 1, True)
            dev = "B"
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(757, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                msgData = "1807F" & Hex(FM_DEV) & "01B00F"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0 : sw.Restart()
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= familyWaitTimeMessage
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(757, 255)) & " ...... ")
            setRowColor("B", lstPlantDevices.Items.Count - 1, False)
        End If

        iDiscovered = 0
        ' Family C uses the same 8-byte form, but its last data byte is 00 where A, B and D use
        ' 0F.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipoC.Checked = True) Then
            lstPlantDevices.Items.Add(" [ 0C ] [ " & UCase(frmMainMDI.getLanguageText(371, 255)) & " ] ")

            setRowColor("C", lstPlantDevices.Items.Count - 1, True)
            dev = "C"
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(371, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                msgData = "1807F" & Hex(FM_DEV) & "01C000"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0 : sw.Restart()
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= familyWaitTimeMessage
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(371, 255)) & " ...... ")
            setRowColor("C", lstPlantDevices.Items.Count - 1, False)
        End If

        iDiscovered = 0
        ' Family D follows the family A pattern, with "D" in the data and in dev.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipoD.Checked = True) Then
            lstPlantDevices.Items.Add(" [ 0D ] [ " & UCase(frmMainMDI.getLanguageText(372, 255)) & " ] ")

            setRowColor("D", lstPlantDevices.Items.Count - 1, True)
            dev = "D"
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(372, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                msgData = "1807F" & Hex(FM_DEV) & "01D00F"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0 : sw.Restart()
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= familyWaitTimeMessage
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(372, 255)) & " ...... ")
            setRowColor("D", lstPlantDevices.Items.Count - 1, False)
        End If

        iDiscovered = 0
        ' Family E uses the shorter "1806F…01E0" form: 5 data bytes, 7 bytes sent.
        If rbComplete.Checked = True Or (rbPartial.Checked = True And chkTipoE.Checked = True) Then
            lstPlantDevices.Items.Add(" [ 0E ] [ " & UCase(frmMainMDI.getLanguageText(373, 255)) & " ] ")

            setRowColor("E", lstPlantDevices.Items.Count - 1, True)
            dev = "E"
            For FM_DEV = 0 To 14
                If searchStopFlag = True Then
                    searchStopFlag = False
                    Return
                End If
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(373, 255)) & " - " & frmMainMDI.getLanguageText(419, 255) & ": F" & Hex(FM_DEV)
                msgData = "1806F" & Hex(FM_DEV) & "01E0"
                xc = 0
                For i = 1 To Len(msgData) Step 2
                    b1 = Asc(Mid(msgData, i, 1)) - Asc("0")
                    If b1 > 9 Then b1 -= 7
                    b1 *= 16
                    b2 = Asc(Mid(msgData, i + 1, 1)) - Asc("0")
                    If b2 > 9 Then b2 -= 7
                    b1 = b1 + b2
                    b1 = Not b1
                    sendbuffer2(i \ 2) = b1
                    xc += sendbuffer2((i - 1) \ 2)
                Next
                sendbuffer2((i - 1) \ 2) = xc \ 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")
                i += 2
                sendbuffer2((i - 1) \ 2) = xc Mod 256
                msgData += Format(Not sendbuffer2((i - 1) \ 2), "X2")

                sProg = msgData : timeoutProg = 0 : sw.Restart()
                frmMainMDI.BRALANOR232_Write(sendbuffer2, 0, Len(msgData) / 2, False, True)
                Do
                    My.Application.DoEvents()
                Loop While sw.ElapsedMilliseconds <= familyWaitTimeMessage
            Next
            sw.Restart()
            Do
                My.Application.DoEvents()
            Loop While sw.ElapsedMilliseconds <= 3000
            lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscovered.ToString & " " & UCase(frmMainMDI.getLanguageText(373, 255)) & " ...... ")
            setRowColor("E", lstPlantDevices.Items.Count - 1, False)
        End If
        ' Cleared after the last family. The early returns on a stop skip this reset.
        iDiscovered = 0
    End Sub

    ''' <summary>
    ''' UID scan, family by family in the order and selection of doSearch. For each family it adds a
    ''' header row, sends the UID info request of UIDSearcher (0x68 function 0x40, command 1, UID FFFF,
    ''' the family as destination type) and listens 12 s, while readMsg hands each 0x42 answer to
    ''' UidDiagnosticReportUid, then adds a row showing iDiscoveredUid. A stop ends the scan at once.
    ''' </summary>
    Public Sub doSearchUid(ByVal hdr As String)
        ' These three arrays are read in step by index f: the family code, its name text number
        ' and its checkbox. They must keep the same length and order, which is the order doSearch
        ' uses.
        Dim families() As String = {"3", "4", "5", "6", "7", "8", "A", "B", "C", "D", "E"}
        Dim familyTexts() As Integer = {364, 365, 366, 367, 368, 369, 370, 757, 371, 372, 373}
        Dim familyChecks() As CheckBox = {chkTipo3, chkTipo4, chkTipo5, chkTipo6, chkTipo7, chkTipo8, chkTipoA, chkTipoB, chkTipoC, chkTipoD, chkTipoE}
        Dim sendbuffer() As Byte
        Dim sw As New Stopwatch

        For f As Integer = 0 To families.Length - 1
            ' The same selection rule as doSearch: every family when rbComplete is set, otherwise
            ' only the ticked ones under rbPartial.
            If rbComplete.Checked = True Or (rbPartial.Checked = True And familyChecks(f).Checked = True) Then
                ' UidDiagnosticReportUid lists only the answers of the family held in dev.
                dev = families(f)
                ' Zeroed per family, so each count row reports only answers received during that
                ' family's 12 s window.
                iDiscoveredUid = 0
                ' Each code is one character, so prefixing "0" yields the header labels 03 to 0E.
                lstPlantDevices.Items.Add(" [ 0" & dev & " ] [ " & UCase(frmMainMDI.getLanguageText(familyTexts(f), 255)) & " ] ")
                setRowColor(dev, lstPlantDevices.Items.Count - 1, True)
                ' The title has no ": Fx" suffix, because one frame covers the whole family.
                Me.Text = hdr & " " & frmMainMDI.getLanguageText(418, 255) & " " & UCase(frmMainMDI.getLanguageText(familyTexts(f), 255))

                ' AllowHexSpecifier reads the family code as hex, so "A" becomes 10 and "E"
                ' becomes 14. The other arguments are the same for every family.
                sendbuffer = UIDSearcher.buildDevicesSearchFrame(2, 1, &HFF, 1, Integer.Parse(dev, Globalization.NumberStyles.AllowHexSpecifier), 0, &HFFFF)
                ' The wire carries the inverted bytes.
                For i As Integer = 0 To sendbuffer.Length - 1
                    sendbuffer(i) = Not sendbuffer(i)
                Next
                ' The whole complemented frame is written, its length taken from the array rather
                ' than from hex text.
                frmMainMDI.BRALANOR232_Write(sendbuffer, 0, sendbuffer.Length, False, True)

                ' The same listening window as UIDSearcher's info scan (120 x 100 ms).
                sw.Restart()
                ' Unlike doSearch, the stop is checked on every DoEvents pass, so it takes effect
                ' almost at once. Returning skips this family's count row and all later families,
                ' and leaves dev set to the interrupted family.
                Do
                    My.Application.DoEvents()
                    If searchStopFlag = True Then
                        searchStopFlag = False
                        Return
                    End If
                Loop While sw.ElapsedMilliseconds <= 12000

                ' Reports iDiscoveredUid after the full 12 s window, then colors the row with
                ' False as the family's closing row.
                lstPlantDevices.Items.Add(" ...... " & frmMainMDI.getLanguageText(420, 255) & " " & iDiscoveredUid.ToString & " " & UCase(frmMainMDI.getLanguageText(familyTexts(f), 255)) & " ...... ")
                setRowColor(dev, lstPlantDevices.Items.Count - 1, False)
            End If
        Next
    End Sub
End Class
