' Drives a form of 32 numbered slots, each made of a message text box, a code text box, a label, a
' mode picture and a write check box, and sends the checked slots to a device through
' frmMainMDI.BRALANOR232_Write. The load handler gathers the controls into parallel lists ordered
' by slot number. The picture-click and check-box handlers recover that number from the sender's
' name to reach the slot's other controls. Clicking a mode picture cycles the slot through three
' modes, and ticking a check box marks the slot red as pending. The download handler turns each
' pending slot into a hex frame, inverts its bytes and writes it, then waits for msgArrived to be
' set elsewhere before turning the label green.
Partial Public Class frmRemote
    Inherits System.Windows.Forms.Form

    Private Sub frmRemote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each list is cleared before it is filled, so reloading the form does not append a second
        ' set of controls. Controls are added in slot order 1 to 32 because the handlers below
        ' look them up by the number in their names, so positions here must match that suffix.
        aMsgString.Clear()
        aBtnCode.Clear()
        aMsgString.Add(txtF1)
        aBtnCode.Add(txtP1)
        aMsgString.Add(txtF2)
        aBtnCode.Add(txtP2)
        aMsgString.Add(txtF3)
        aBtnCode.Add(txtP3)
        aMsgString.Add(txtF4)
        aBtnCode.Add(txtP4)
        aMsgString.Add(txtF5)
        aBtnCode.Add(txtP5)
        aMsgString.Add(txtF6)
        aBtnCode.Add(txtP6)
        aMsgString.Add(txtF7)
        aBtnCode.Add(txtP7)
        aMsgString.Add(txtF8)
        aBtnCode.Add(txtP8)
        aMsgString.Add(txtF9)
        aBtnCode.Add(txtP9)
        aMsgString.Add(txtF10)
        aBtnCode.Add(txtP10)
        aMsgString.Add(txtF11)
        aBtnCode.Add(txtP11)
        aMsgString.Add(txtF12)
        aBtnCode.Add(txtP12)
        aMsgString.Add(txtF13)
        aBtnCode.Add(txtP13)
        aMsgString.Add(txtF14)
        aBtnCode.Add(txtP14)
        aMsgString.Add(txtF15)
        aBtnCode.Add(txtP15)
        aMsgString.Add(txtF16)
        aBtnCode.Add(txtP16)

        aMsgString.Add(txtF17)
        aBtnCode.Add(txtP17)
        aMsgString.Add(txtF18)
        aBtnCode.Add(txtP18)
        aMsgString.Add(txtF19)
        aBtnCode.Add(txtP19)
        aMsgString.Add(txtF20)
        aBtnCode.Add(txtP20)
        aMsgString.Add(txtF21)
        aBtnCode.Add(txtP21)
        aMsgString.Add(txtF22)
        aBtnCode.Add(txtP22)
        aMsgString.Add(txtF23)
        aBtnCode.Add(txtP23)
        aMsgString.Add(txtF24)
        aBtnCode.Add(txtP24)
        aMsgString.Add(txtF25)
        aBtnCode.Add(txtP25)
        aMsgString.Add(txtF26)
        aBtnCode.Add(txtP26)
        aMsgString.Add(txtF27)
        aBtnCode.Add(txtP27)
        aMsgString.Add(txtF28)
        aBtnCode.Add(txtP28)
        aMsgString.Add(txtF29)
        aBtnCode.Add(txtP29)
        aMsgString.Add(txtF30)
        aBtnCode.Add(txtP30)
        aMsgString.Add(txtF31)
        aBtnCode.Add(txtP31)
        aMsgString.Add(txtF32)
        aBtnCode.Add(txtP32)

        aBtnLabel.Clear()
        aBtnLabel.Add(lblP1)
        aBtnLabel.Add(lblP2)
        aBtnLabel.Add(lblP3)
        aBtnLabel.Add(lblP4)
        aBtnLabel.Add(lblP5)
        aBtnLabel.Add(lblP6)
        aBtnLabel.Add(lblP7)
        aBtnLabel.Add(lblP8)
        aBtnLabel.Add(lblP9)
        aBtnLabel.Add(lblP10)
        aBtnLabel.Add(lblP11)
        aBtnLabel.Add(lblP12)
        aBtnLabel.Add(lblP13)
        aBtnLabel.Add(lblP14)
        aBtnLabel.Add(lblP15)
        aBtnLabel.Add(lblP16)

        aBtnLabel.Add(lblP17)
        aBtnLabel.Add(lblP18)
        aBtnLabel.Add(lblP19)
        aBtnLabel.Add(lblP20)
        aBtnLabel.Add(lblP21)
        aBtnLabel.Add(lblP22)
        aBtnLabel.Add(lblP23)
        aBtnLabel.Add(lblP24)
        aBtnLabel.Add(lblP25)
        aBtnLabel.Add(lblP26)
        aBtnLabel.Add(lblP27)
        aBtnLabel.Add(lblP28)
        aBtnLabel.Add(lblP29)
        aBtnLabel.Add(lblP30)
        aBtnLabel.Add(lblP31)
        aBtnLabel.Add(lblP32)

        aImgMode.Clear()
        aImgMode.Add(pMode1)
        aImgMode.Add(pMode2)
        aImgMode.Add(pMode3)
        aImgMode.Add(pMode4)
        aImgMode.Add(pMode5)
        aImgMode.Add(pMode6)
        aImgMode.Add(pMode7)
        aImgMode.Add(pMode8)
        aImgMode.Add(pMode9)
        aImgMode.Add(pMode10)
        aImgMode.Add(pMode11)
        aImgMode.Add(pMode12)
        aImgMode.Add(pMode13)
        aImgMode.Add(pMode14)
        aImgMode.Add(pMode15)
        aImgMode.Add(pMode16)
        aImgMode.Add(pMode17)
        aImgMode.Add(pMode18)
        aImgMode.Add(pMode19)
        aImgMode.Add(pMode20)
        aImgMode.Add(pMode21)
        aImgMode.Add(pMode22)
        aImgMode.Add(pMode23)
        aImgMode.Add(pMode24)
        aImgMode.Add(pMode25)
        aImgMode.Add(pMode26)
        aImgMode.Add(pMode27)
        aImgMode.Add(pMode28)
        aImgMode.Add(pMode29)
        aImgMode.Add(pMode30)
        aImgMode.Add(pMode31)
        aImgMode.Add(pMode32)

        aWrite.Clear()
        aWrite.Add(CheckBox1)
        aWrite.Add(CheckBox2)
        aWrite.Add(CheckBox3)
        aWrite.Add(CheckBox4)
        aWrite.Add(CheckBox5)
        aWrite.Add(CheckBox6)
        aWrite.Add(CheckBox7)
        aWrite.Add(CheckBox8)
        aWrite.Add(CheckBox9)
        aWrite.Add(CheckBox10)
        aWrite.Add(CheckBox11)
        aWrite.Add(CheckBox12)
        aWrite.Add(CheckBox13)
        aWrite.Add(CheckBox14)
        aWrite.Add(CheckBox15)
        aWrite.Add(CheckBox16)
        aWrite.Add(CheckBox17)
        aWrite.Add(CheckBox18)
        aWrite.Add(CheckBox19)
        aWrite.Add(CheckBox20)
        aWrite.Add(CheckBox21)
        aWrite.Add(CheckBox22)
        aWrite.Add(CheckBox23)
        aWrite.Add(CheckBox24)
        aWrite.Add(CheckBox25)
        aWrite.Add(CheckBox26)
        aWrite.Add(CheckBox27)
        aWrite.Add(CheckBox28)
        aWrite.Add(CheckBox29)
        aWrite.Add(CheckBox30)
        aWrite.Add(CheckBox31)
        aWrite.Add(CheckBox32)

        clearFields(True)
    End Sub

    Private Sub pMode1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pMode1.Click, _
        pMode2.Click, pMode3.Click, pMode4.Click, pMode5.Click, pMode6.Click, pMode7.Click, pMode8.Click, pMode9.Click, _
        pMode10.Click, pMode11.Click, pMode12.Click, pMode13.Click, pMode14.Click, pMode15.Click, pMode16.Click, pMode17.Click, pMode18.Click, pMode19.Click, _
        pMode20.Click, pMode21.Click, pMode22.Click, pMode23.Click, pMode24.Click, pMode25.Click, pMode26.Click, pMode27.Click, pMode28.Click, pMode29.Click, _
        pMode30.Click, pMode31.Click, pMode32.Click
        Dim ind, mode As Integer
        Dim t1, t2 As TextBox
        Dim p As PictureBox
        ' Guards against a sender with no name, since the slot number is parsed from the name
        ' below.
        If sender.name = "" Then
            Exit Sub
        End If
        p = sender
        ' AccessibleDescription holds the current mode as text and must parse as an integer. The
        ' mode advances 0, 1, 2 and then wraps, so "2" becomes 3 and then 0.
        mode = Integer.Parse(p.AccessibleDescription)
        mode = mode + 1
        If mode > 2 Then
            mode = 0
        End If
        ' The image list entry with the same index shows the mode. The new value is written back
        ' so the next click continues the cycle and the download reads it.
        p.BackgroundImage = imgMode.Images(mode)
        p.AccessibleDescription = mode
        ' Mid$ from position 6 skips the five letters of "pMode", so "pMode12" gives 12.
        ind = Integer.Parse(Mid$(sender.name, 6))
        t1 = aBtnCode(ind)
        t2 = aMsgString(ind)
        ' Mode 0 disables both text boxes of the slot, while modes 1 and 2 enable them.
        t2.Enabled = (mode <> 0)
        t1.Enabled = (mode <> 0)
        My.Application.DoEvents()
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        Dim x, i, sl As Integer
        Dim buff As Byte, buffC As Byte
        Dim sBuff As String
        Dim arrSend(32) As Byte
        Dim t As TextBox
        Dim ch As CheckBox
        Dim p As PictureBox
        Dim l11 As Label
        Dim tStr As TextBox
        Dim ex As Exception

        ' Nothing is sent while the address label shows "?" (set below after a missed reply) or
        ' when the main form's connectType is 0.
        If lblAdd.Text = "?" Then Exit Sub
        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If

        ' Both buttons stay disabled for the whole run. The Finally block re-enables them and
        ' hides the progress bar on every exit, including the early Exit Sub returns during
        ' validation.
        btnDownload.Enabled = False
        btnUpload.Enabled = False

        pbarWait.Value = 1
        pbarWait.Visible = True

        Try
            ' Only checked slots are sent, but the progress bar advances once per slot either way.
            For i = 1 To 32
                ch = aWrite(i)
                If ch.Checked Then
                    tStr = aMsgString(i)
                    t = aBtnCode(i)
                    p = aImgMode(i)
                    l11 = aBtnLabel(i)
                    sl = Len(Trim(t.Text))
                    ' The code field must be exactly two characters after trimming, and the
                    ' message an even number of characters (whole hex bytes). Otherwise the whole
                    ' download stops at this slot, leaving later slots unsent.
                    If sl <> 2 Then
                        Exit Sub
                    End If
                    sl = Len(Trim(tStr.Text))
                    If (sl Mod 2) <> 0 Then
                        Exit Sub
                    End If
                    'CMD 78 lenData indirizzoBralanor indirizzoFunzione 01 A0 1D Fn indirizzoIRsx codeIR msgCode(Ch2hex Ch1hex ....)
                    sBuff = "78 " & Microsoft.VisualBasic.Right("00" & Hex$((sl / 2) + 9), 2) & " " & lblAdd.Text & " 01 A0 1D "
                    ' The frame begun above has a length byte equal to the message byte count plus
                    ' 9, so 8 hex characters give 4 + 9 = 13, "0D". This byte packs the mode into
                    ' the top two bits and the zero-based slot into the low six: mode 2 in slot 5
                    ' gives 2*64 + 4 = 132, "84".
                    sBuff = sBuff & Microsoft.VisualBasic.Right("00" & Hex$(Integer.Parse(p.AccessibleDescription) * 64 + (i - 1)), 2) & " "
                    sBuff = sBuff & t.Text & " "
                    ' The message is split into two-character pairs, each followed by a space, so
                    ' every byte occupies three characters of the frame text.
                    For x = 1 To sl Step 2
                        sBuff = sBuff & Mid$(tStr.Text, x, 2) & " "
                    Next
                    sl = (Len(sBuff) + 1) \ 3
                    ' calcoloCRC receives the frame text built so far, and its result is appended
                    ' as the final part.
                    sBuff = sBuff & calcoloCRC(sBuff)
                    ' Each three-character group is parsed as one hex byte. Subtracting 48 maps
                    ' '0'-'9' to 0-9, and a further 7 maps 'A'-'F' to 10-15, so "7A" gives 7*16 +
                    ' 10 = 122. The byte is then bit-inverted, 122 becoming 133, and the group
                    ' starting at x lands at index x \ 3 (1 to 0, 4 to 1).
                    For x = 1 To Len(sBuff) Step 3
                        buff = Asc(Mid$(sBuff, x, 1)) - 48
                        If buff > 9 Then
                            buff = buff - 7
                        End If
                        buff = buff * 16
                        buffC = Asc(Mid$(sBuff, x + 1, 1)) - 48
                        If buffC > 9 Then
                            buffC = buffC - 7
                        End If
                        buff = buff + buffC
                        buff = Not buff
                        arrSend(x \ 3) = buff
                    Next
                    ' The flag is cleared before writing so that only a reply arriving after this
                    ' send ends the wait.
                    msgArrived = False
                    ' The count is the number of three-character groups. The +1 lets a final pair
                    ' with no trailing space count as a group.
                    frmMainMDI.BRALANOR232_Write(arrSend, 0, CInt((Len(sBuff) + 1) / 3), False, True)
                    tmr.Restart()
                    ' Polls with DoEvents for up to 3000 ms, so the form stays responsive and
                    ' msgArrived can be set by code running elsewhere.
                    Do
                        My.Application.DoEvents()
                    Loop While tmr.ElapsedMilliseconds <= 3000 And Not msgArrived
                    If msgArrived Then
                        msgArrived = False
                        ' Unchecking fires CheckBox1_CheckedChanged, which paints the label black,
                        ' so the green must be set after it.
                        ch.Checked = False
                        l11.BackColor = Color.Green
                    Else
                        ' On timeout the address becomes "?", which blocks further downloads
                        ' through the guard at the top until it is set again. The status then
                        ' shows dStatus(1) in red.
                        lblAdd.Text = "?"
                        lblStatus.ForeColor = Color.Red
                        iStatus = 1
                        lblStatus.Text = dStatus(iStatus)
                        Exit Sub
                    End If
                End If
                pbarWait.Value += 1
                My.Application.DoEvents()
            Next
        Catch ex
            ' Any exception is shown in a message box with its full text instead of propagating.
            frmMainMDI.newMsgBox(Color.Orange, "ECCEZIONE", ex.ToString, My.Resources.iAlert, False, False)
        Finally
            btnDownload.Enabled = True
            btnUpload.Enabled = True
            pbarWait.Visible = False
        End Try

    End Sub

    Private Sub tmrLed_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLed.Tick
        ' Works as a one-shot: it hides the IR picture and stops the timer, so the timer must be
        ' re-enabled for each flash.
        pboxIR.Visible = False
        tmrLed.Enabled = False
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, _
        CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox9.CheckedChanged, _
        CheckBox10.CheckedChanged, CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox13.CheckedChanged, CheckBox14.CheckedChanged, _
        CheckBox15.CheckedChanged, CheckBox16.CheckedChanged, CheckBox17.CheckedChanged, CheckBox18.CheckedChanged, CheckBox19.CheckedChanged, _
        CheckBox20.CheckedChanged, CheckBox21.CheckedChanged, CheckBox22.CheckedChanged, CheckBox23.CheckedChanged, CheckBox24.CheckedChanged, _
        CheckBox25.CheckedChanged, CheckBox26.CheckedChanged, CheckBox27.CheckedChanged, CheckBox28.CheckedChanged, CheckBox29.CheckedChanged, _
        CheckBox30.CheckedChanged, CheckBox31.CheckedChanged, CheckBox32.CheckedChanged
        Dim i As Integer
        Dim cb As CheckBox
        Dim l As Label
        If sender.name = "" Then
            Exit Sub
        End If
        ' "CheckBox" is eight letters, so Mid$ from position 9 yields the slot number, and
        ' "CheckBox7" gives 7.
        i = Integer.Parse(Mid$(sender.name, 9))
        cb = aWrite(i)
        l = aBtnLabel(i)
        ' Red marks a slot as queued for download and black as not queued. A successful download
        ' turns it green after unchecking it.
        If cb.Checked Then
            l.BackColor = Color.Red
        Else
            l.BackColor = Color.Black
        End If

    End Sub

    Private Sub txtF1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        txtF1.KeyPress, txtF2.KeyPress, txtF3.KeyPress, _
        txtF4.KeyPress, txtF5.KeyPress, txtF6.KeyPress, _
        txtF7.KeyPress, txtF8.KeyPress, txtF9.KeyPress, txtF10.KeyPress, txtF11.KeyPress, txtF12.KeyPress, txtF13.KeyPress, _
        txtF14.KeyPress, txtF15.KeyPress, txtF16.KeyPress, txtF17.KeyPress, txtF18.KeyPress, txtF19.KeyPress, txtF20.KeyPress, _
        txtF21.KeyPress, txtF22.KeyPress, txtF23.KeyPress, txtF24.KeyPress, txtF25.KeyPress, txtF26.KeyPress, txtF27.KeyPress, _
        txtF28.KeyPress, txtF29.KeyPress, txtF30.KeyPress, txtF31.KeyPress, txtF32.KeyPress
        ' Typed letters are uppercased so hex digits a-f are accepted as A-F. Digits, A-F and
        ' backspace (Chr(8)) pass through, and any other key is replaced by Chr(0) so it is not
        ' inserted.
        e.KeyChar = UCase(e.KeyChar)
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then Exit Sub
        If e.KeyChar >= "A" And e.KeyChar <= "F" Then Exit Sub
        If e.KeyChar = Chr(8) Then Exit Sub
        e.KeyChar = Chr(0)
        'lascia il solo Esadecimale
    End Sub

    Private Sub txtP1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        txtP1.KeyPress, txtP2.KeyPress, txtP3.KeyPress, txtP4.KeyPress, txtP5.KeyPress, txtP6.KeyPress, _
        txtP7.KeyPress, txtP8.KeyPress, txtP9.KeyPress, txtP10.KeyPress, txtP11.KeyPress, txtP12.KeyPress, txtP13.KeyPress, _
        txtP14.KeyPress, txtP15.KeyPress, txtP16.KeyPress, txtP17.KeyPress, txtP18.KeyPress, txtP19.KeyPress, txtP20.KeyPress, _
        txtP21.KeyPress, txtP22.KeyPress, txtP23.KeyPress, txtP24.KeyPress, txtP25.KeyPress, txtP26.KeyPress, txtP27.KeyPress, _
        txtP28.KeyPress, txtP29.KeyPress, txtP30.KeyPress, txtP31.KeyPress, txtP32.KeyPress
        ' Applies the same hex-only filter as txtF1_KeyPress to the code fields, which the
        ' download requires to be exactly two characters.
        e.KeyChar = UCase(e.KeyChar)
        If e.KeyChar >= "0" And e.KeyChar <= "9" Then Exit Sub
        If e.KeyChar >= "A" And e.KeyChar <= "F" Then Exit Sub
        If e.KeyChar = Chr(8) Then Exit Sub
        e.KeyChar = Chr(0)
        'lascia il solo Esadecimale
    End Sub

End Class
