''' <summary>
''' Builds fixed command frames for a device whose address is set by two hex digits, and writes them
''' with frmMainMDI.BRALANOR232_Write. Each send handler builds a space-separated hex text frame
''' from a shared header, the address token from createADD and a six-byte payload. It then appends
''' the calcoloCRC checksum, turns each token into a byte and inverts its bits. The delete handlers
''' send their frame and then call the matching request handler. tmrRepeat steps through the three
''' request handlers with the frame2send counter, sending only those whose repeat box is checked.
''' </summary>
Public Class frmEconomizer
    ''' <summary>
    ''' Timer rotation step: 0 after load or after step 3, then 1, 2, 3 on successive ticks.
    ''' </summary>
    Dim frame2send As Integer

    Private Sub btnCloseW_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseW.Click
        ' With the repeat boxes cleared, ticks send nothing while the form is hidden; Hide keeps
        ' this instance and its fields.
        chkRptC.Checked = False
        chkRptE.Checked = False
        chkRptT.Checked = False
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Adds 255 minus each token's value, which is the sum of the inverted bytes, then subtracts
    ''' the total from 65535. It reads two characters every three, so msg must be made of "XX "
    ''' tokens. Example: "01 02 " gives 254 + 253 = 507, and 65535 - 507 = 65028, which is FE04 and
    ''' is returned as "FE 04".
    ''' </summary>
    Private Function calcoloCRC(msg As String) As String
        Dim i As Integer
        Dim TotCRC As Integer = 0
        For i = 1 To Len(msg) Step 3
            TotCRC += 255 - Integer.Parse(Mid(msg, i, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
        Next
        TotCRC = 65535 - TotCRC

        ' Padding with zeros and keeping the right four characters gives four hex digits, which
        ' are then split into two tokens.
        calcoloCRC = Strings.Right("0000" + Hex(TotCRC), 4)
        calcoloCRC = Strings.Left(calcoloCRC, 2) + " " + Strings.Right(calcoloCRC, 2)
    End Function

    ''' <summary>
    ''' Joins the two address values into one token followed by " 01". The token is two characters
    ''' only while each value is below 16, as the KeyPress handler sets them from one hex key.
    ''' </summary>
    Private Function createADD() As String
        Dim retVal As String = "E0 01"

        retVal = Hex(addH1.Value) & Hex(addL1.Value) & " 01"
        Return retVal
    End Function


    Private Sub btnReqE_Click(sender As System.Object, e As System.EventArgs) Handles btnReqE.Click
        Dim p1 As Byte
        Dim c As Integer
        Dim cmd As Byte
        Dim frame As Byte
        Dim FrameNumeric(32) As Byte
        Dim CountChars As Integer
        Dim frameString As String

        ' While connectType is 0, nothing is built or sent.
        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If

        ' The trailing space keeps every token three characters wide, which calcoloCRC and the
        ' loop below depend on.
        frameString = "78 0C " & createADD() & " 80 "
        frameString = frameString & "02 04 FF FF FF FF "

        CountChars = (Len(frameString) + 1) \ 3
        ' The checksum has no trailing space, so n bytes take 3n - 1 characters; here 11 tokens
        ' plus 2 checksum bytes make 13.
        frameString = frameString & calcoloCRC(frameString)

        ' ASCII minus 48 maps digits to 0–9, and letters need 7 more ("A": 65 - 48 - 7 = 10), so
        ' only uppercase hex works. Example: "78" gives 7*16 + 8 = 120, inverted to 135.
        For c = 1 To Len(frameString) Step 3
            p1 = Asc(Mid(frameString, c, 1)) - 48
            If p1 > 9 Then
                p1 -= 7
            End If
            p1 = p1 * 16
            cmd = Asc(Mid(frameString, c + 1, 1)) - 48
            If cmd > 9 Then
                cmd -= 7
            End If
            frame = p1 + cmd
            frame = Not (frame)
            ' c runs 1, 4, 7, so c \ 3 fills positions 0, 1, 2.
            FrameNumeric(c \ 3) = frame
        Next
        ' (Len + 1) / 3 is the byte count n, exact because the length is 3n - 1.
        frmMainMDI.BRALANOR232_Write(FrameNumeric, 0, (Len(frameString) + 1) / 3, False, True)
    End Sub

    Private Sub btnDelE_Click(sender As System.Object, e As System.EventArgs) Handles btnDelE.Click
        Dim p1 As Byte
        Dim c As Integer
        Dim cmd As Byte
        Dim frame As Byte
        Dim FrameNumeric(32) As Byte
        Dim CountChars As Integer
        Dim frameString As String

        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If

        ' Same layout as btnReqE_Click; only the payload differs.
        frameString = "78 0C " & createADD() & " 80 "
        frameString = frameString & "02 03 FF FF FF FF "

        CountChars = (Len(frameString) + 1) \ 3
        frameString = frameString & calcoloCRC(frameString)

        For c = 1 To Len(frameString) Step 3
            p1 = Asc(Mid(frameString, c, 1)) - 48
            If p1 > 9 Then
                p1 -= 7
            End If
            p1 = p1 * 16
            cmd = Asc(Mid(frameString, c + 1, 1)) - 48
            If cmd > 9 Then
                cmd -= 7
            End If
            frame = p1 + cmd
            frame = Not (frame)
            FrameNumeric(c \ 3) = frame
        Next
        frmMainMDI.BRALANOR232_Write(FrameNumeric, 0, (Len(frameString) + 1) / 3, False, True)
        ' Also sends the E request frame, so each click writes two frames.
        btnReqE_Click(sender, e)
    End Sub

    Private Sub btnReqC_Click(sender As System.Object, e As System.EventArgs) Handles btnReqC.Click
        Dim p1 As Byte
        Dim c As Integer
        Dim cmd As Byte
        Dim frame As Byte
        Dim FrameNumeric(32) As Byte
        Dim CountChars As Integer
        Dim frameString As String

        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If

        ' Same layout as the E request, with a different payload.
        frameString = "78 0C " & createADD() & " 80 "
        frameString = frameString & "02 FF 04 04 04 04 "

        CountChars = (Len(frameString) + 1) \ 3
        frameString = frameString & calcoloCRC(frameString)

        For c = 1 To Len(frameString) Step 3
            p1 = Asc(Mid(frameString, c, 1)) - 48
            If p1 > 9 Then
                p1 -= 7
            End If
            p1 = p1 * 16
            cmd = Asc(Mid(frameString, c + 1, 1)) - 48
            If cmd > 9 Then
                cmd -= 7
            End If
            frame = p1 + cmd
            frame = Not (frame)
            FrameNumeric(c \ 3) = frame
        Next
        frmMainMDI.BRALANOR232_Write(FrameNumeric, 0, (Len(frameString) + 1) / 3, False, True)
    End Sub

    Private Sub btnDelC_Click(sender As System.Object, e As System.EventArgs) Handles btnDelC.Click
        Dim p1 As Byte
        Dim c As Integer
        Dim cmd As Byte
        Dim frame As Byte
        Dim FrameNumeric(32) As Byte
        Dim CountChars As Integer
        Dim frameString As String

        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If

        frameString = "78 0C " & createADD() & " 80 "
        frameString = frameString & "02 FF 03 03 03 03 "

        CountChars = (Len(frameString) + 1) \ 3
        frameString = frameString & calcoloCRC(frameString)

        For c = 1 To Len(frameString) Step 3
            p1 = Asc(Mid(frameString, c, 1)) - 48
            If p1 > 9 Then
                p1 -= 7
            End If
            p1 = p1 * 16
            cmd = Asc(Mid(frameString, c + 1, 1)) - 48
            If cmd > 9 Then
                cmd -= 7
            End If
            frame = p1 + cmd
            frame = Not (frame)
            FrameNumeric(c \ 3) = frame
        Next
        frmMainMDI.BRALANOR232_Write(FrameNumeric, 0, (Len(frameString) + 1) / 3, False, True)
        ' As in btnDelE_Click, the C request frame follows at once.
        btnReqC_Click(sender, e)
    End Sub

    Private Sub frmEconomizer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        chkRptC.Checked = False
        chkRptE.Checked = False
        chkRptT.Checked = False
        frame2send = 0
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    End Sub

    Private Sub tmrRepeat_Tick(sender As System.Object, e As System.EventArgs) Handles tmrRepeat.Tick
        Dim result As Integer

        ' While connectType is 0 the counter stays put, so the rotation later resumes at the same
        ' step.
        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If
        frame2send += 1

        ' Each tick runs at most one step, so a checked request is sent once every three ticks;
        ' step 3 resets the counter so the next tick starts at 1.
        Select Case frame2send
            Case 1
                If chkRptE.Checked = True Then
                    btnReqE_Click(sender, e)
                End If
            Case 2
                If chkRptC.Checked = True Then
                    btnReqC_Click(sender, e)
                End If
            Case 3
                If chkRptT.Checked = True Then
                    btnReqT_Click(sender, e)
                End If
                frame2send = 0
        End Select


    End Sub

    Private Sub btnReqT_Click(sender As System.Object, e As System.EventArgs) Handles btnReqT.Click
        Dim p1 As Byte
        Dim c As Integer
        Dim cmd As Byte
        Dim frame As Byte
        Dim FrameNumeric(32) As Byte
        Dim CountChars As Integer
        Dim frameString As String

        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If

        ' Same layout, with an all-FF payload after "02".
        frameString = "78 0C " & createADD() & " 80 "
        frameString = frameString & "02 FF FF FF FF FF "

        CountChars = (Len(frameString) + 1) \ 3
        frameString = frameString & calcoloCRC(frameString)

        For c = 1 To Len(frameString) Step 3
            p1 = Asc(Mid(frameString, c, 1)) - 48
            If p1 > 9 Then
                p1 -= 7
            End If
            p1 = p1 * 16
            cmd = Asc(Mid(frameString, c + 1, 1)) - 48
            If cmd > 9 Then
                cmd -= 7
            End If
            frame = p1 + cmd
            frame = Not (frame)
            FrameNumeric(c \ 3) = frame
        Next
        frmMainMDI.BRALANOR232_Write(FrameNumeric, 0, (Len(frameString) + 1) / 3, False, True)
    End Sub

    ''' <summary>
    ''' Handles both address boxes. A hex digit key in either case replaces the value with 0–15, and
    ''' Handled stops the box from inserting the character; other keys keep default handling.
    ''' </summary>
    Private Sub addH1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles addL1.KeyPress, addH1.KeyPress
        Dim tempValue As NumericUpDown
        tempValue = CType(sender, NumericUpDown)
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or (UCase(e.KeyChar) >= "A" And UCase(e.KeyChar) <= "F") Then
            tempValue.Value = Integer.Parse(e.KeyChar, System.Globalization.NumberStyles.AllowHexSpecifier)
            e.Handled = True
        End If
    End Sub
End Class
