''' <summary>
''' Sends a repeating sequence of serial command frames for a chosen output device and animates a
''' picture of that device at each step. Choosing a device, changing either numeric field or
''' toggling the radio buttons calls buildMessage, which writes the hex text of each step with its
''' checksum into sMsg, sets maxLoop and packs bit-inverted bytes into bMsg. The test button starts
''' tmrTest, and each tick shows the frame for step iLoop, passes that step's bytes to
''' frmMainMDI.BRALANOR232_Write and advances iLoop. The timer only reads what buildMessage last
''' wrote, and closing the form hides it instead of disposing it.
''' </summary>
Public Class frmTestOut

    ''' <summary>
    ''' Index in img of the first frame for the selected device; the frame for step n is imageIdx +
    ''' n.
    ''' </summary>
    Private imageIdx As Integer
    ''' <summary>
    ''' Step the next tick will send, kept in 0 to maxLoop - 1; it is set to 1 on device change and
    ''' on stop, so the first tick sends step 1.
    ''' </summary>
    Private iLoop As Integer = 0
    Private sMsg(6) As String
    ''' <summary>
    ''' Step n occupies 35 bytes starting at n * 35, giving room for six steps.
    ''' </summary>
    Private bMsg(210) As Byte
    Private sendMsg(35) As Byte
    ''' <summary>
    ''' Number of steps for the current device (2 or 4); it stays 0 until buildMessage has run,
    ''' which blocks btnTest_Click from starting.
    ''' </summary>
    Private maxLoop As Integer = 0

    Private Sub btnCloseW_Click(sender As System.Object, e As System.EventArgs)
        Me.Hide()
    End Sub

    Private Sub cmbDevice_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbDevice.SelectedIndexChanged
        ' Each base is followed by one frame per step, so bases advance by the previous device's
        ' step count: device 2 uses frames 4-7, so device 3 starts at 8.
        Select Case cmbDevice.SelectedIndex
            Case 0 'Luce ON/OFF
                imageIdx = 0
            Case 1 'Dimmer
                imageIdx = 2
            Case 2 'Tapparelle
                imageIdx = 4
            Case 3 'Porte scorrevoli
                imageIdx = 8
            Case 4 'Finestre anta/ribalta
                imageIdx = 12
            Case 5 'Frangisole
                imageIdx = 16
            Case 6 'Ventilazione
                imageIdx = 20
            Case 7 'Attuatore PV
                imageIdx = 22
            Case 8 'Attuatore FC
                imageIdx = 24
        End Select
        ' Only the two actuator cases in buildMessage read rbInv.
        rbInv.Visible = cmbDevice.SelectedIndex >= 7
        rbEst.Visible = cmbDevice.SelectedIndex >= 7
        iLoop = 1
        pboxAttuatore.BackgroundImage = img.Images(imageIdx)
        buildMessage()
    End Sub

    Private Sub btnTest_Click(sender As System.Object, e As System.EventArgs) Handles btnTest.Click
        ' Black marks the stopped state; a maxLoop of 0 means no messages exist yet.
        If btnTest.BackColor = Color.Black AndAlso maxLoop = 0 Then
            Exit Sub
        End If
        If btnTest.BackColor = Color.Black Then
            btnTest.BackColor = Color.DarkGreen
            lblTest.Visible = True
            tmrTest.Enabled = True
            ' Locking the device list keeps maxLoop and imageIdx fixed while the timer uses them.
            cmbDevice.Enabled = False
        Else
            btnTest.BackColor = Color.Black
            lblTest.Visible = False
            tmrTest.Enabled = False
            pboxAttuatore.BackgroundImage = img.Images(imageIdx)
            cmbDevice.Enabled = True
            iLoop = 1
        End If
    End Sub

    Private Sub tmrTest_Tick(sender As System.Object, e As System.EventArgs) Handles tmrTest.Tick
        pboxAttuatore.BackgroundImage = img.Images(imageIdx + iLoop)
        ' The byte count is half the hex length, checksum included; with maxLoop 2 the ticks send
        ' steps 1, 0, 1, 0 and so on.
        frmMainMDI.BRALANOR232_Write(bMsg, iLoop * 35, Len(sMsg(iLoop)) \ 2, False, True)
        iLoop = (iLoop + 1) Mod maxLoop
    End Sub

    Private Sub buildMessage()
        Dim value As String
        Dim i As Integer
        Dim cmdStr As String
        Dim sTmp(32) As Byte
        ' Hex does not pad its result, so numH 3 and numL 10 give "3A", while any value above 15
        ' adds extra digits.
        cmdStr = Hex(numH.Value) & Hex(numL.Value)

        Select Case cmbDevice.SelectedIndex
            Case 0 'Luce ON/OFF
                sMsg(0) = "4007" & cmdStr & "014E03"
                sMsg(1) = "4007" & cmdStr & "014E01"
                sMsg(0) = sMsg(0) & calcolaCRC(sMsg(0))
                sMsg(1) = sMsg(1) & calcolaCRC(sMsg(1))
                maxLoop = 2
                Exit Select
            Case 1 'Dimmer
                sMsg(0) = "4807" & cmdStr & "017EC1"
                sMsg(1) = "4807" & cmdStr & "017E41"
                sMsg(0) = sMsg(0) & calcolaCRC(sMsg(0))
                sMsg(1) = sMsg(1) & calcolaCRC(sMsg(1))
                maxLoop = 2
                Exit Select
            Case 2 'Tapparelle
                sMsg(0) = "4807" & cmdStr & "017E42"
                sMsg(1) = "4807" & cmdStr & "017E42"
                sMsg(2) = "4807" & cmdStr & "017EC2"
                sMsg(3) = "4807" & cmdStr & "017EC2"
                sMsg(0) = sMsg(0) & calcolaCRC(sMsg(0))
                sMsg(1) = sMsg(1) & calcolaCRC(sMsg(1))
                sMsg(2) = sMsg(2) & calcolaCRC(sMsg(2))
                sMsg(3) = sMsg(3) & calcolaCRC(sMsg(3))
                maxLoop = 4
                Exit Select
            Case 3 'Porte scorrevoli
                sMsg(0) = "4807" & cmdStr & "017E43"
                sMsg(1) = "4807" & cmdStr & "017E43"
                sMsg(2) = "4807" & cmdStr & "017EC3"
                sMsg(3) = "4807" & cmdStr & "017EC3"
                sMsg(0) = sMsg(0) & calcolaCRC(sMsg(0))
                sMsg(1) = sMsg(1) & calcolaCRC(sMsg(1))
                sMsg(2) = sMsg(2) & calcolaCRC(sMsg(2))
                sMsg(3) = sMsg(3) & calcolaCRC(sMsg(3))
                maxLoop = 4
                Exit Select
            Case 4 'Finestre anta/ribalta
                sMsg(0) = "4807" & cmdStr & "017E43"
                sMsg(1) = "4807" & cmdStr & "017E43"
                sMsg(2) = "4807" & cmdStr & "017EC3"
                sMsg(3) = "4807" & cmdStr & "017EC3"
                sMsg(0) = sMsg(0) & calcolaCRC(sMsg(0))
                sMsg(1) = sMsg(1) & calcolaCRC(sMsg(1))
                sMsg(2) = sMsg(2) & calcolaCRC(sMsg(2))
                sMsg(3) = sMsg(3) & calcolaCRC(sMsg(3))
                maxLoop = 4
                Exit Select
            Case 5 'Frangisole
                sMsg(0) = "4807" & cmdStr & "017E44"
                sMsg(1) = "4807" & cmdStr & "017E44"
                sMsg(2) = "4807" & cmdStr & "017EC4"
                sMsg(3) = "4807" & cmdStr & "017EC4"
                sMsg(0) = sMsg(0) & calcolaCRC(sMsg(0))
                sMsg(1) = sMsg(1) & calcolaCRC(sMsg(1))
                sMsg(2) = sMsg(2) & calcolaCRC(sMsg(2))
                sMsg(3) = sMsg(3) & calcolaCRC(sMsg(3))
                maxLoop = 4
                Exit Select
            Case 6 'Ventilazione
                sMsg(0) = "4807" & cmdStr & "017EC5"
                sMsg(1) = "4807" & cmdStr & "017E45"
                sMsg(0) = sMsg(0) & calcolaCRC(sMsg(0))
                sMsg(1) = sMsg(1) & calcolaCRC(sMsg(1))
                maxLoop = 2
                Exit Select
            Case 7 'Attuatore PV
                If rbInv.Checked Then
                    value = 1
                Else
                    value = 0
                End If
                ' value is a String, so CDbl turns it into 0 or 1: 208 gives "D0" or "D1", and 80
                ' gives "50" or "51".
                sMsg(0) = "4809" & cmdStr & "01DC" & Hex(208 + CDbl(value)) & "0000"
                sMsg(1) = "4809" & cmdStr & "01DC" & Hex(80 + CDbl(value)) & "7F02"
                sMsg(0) = sMsg(0) & calcolaCRC(sMsg(0))
                sMsg(1) = sMsg(1) & calcolaCRC(sMsg(1))
                maxLoop = 2
                Exit Select
            Case 8 'Attuatore FC
                If rbInv.Checked Then
                    value = 1
                Else
                    value = 0
                End If
                sMsg(0) = "4809" & cmdStr & "01DC" & Hex(208 + CDbl(value)) & "0000"
                sMsg(1) = "4809" & cmdStr & "01DC" & Hex(80 + CDbl(value)) & "3F01"
                sMsg(2) = "4809" & cmdStr & "01DC" & Hex(80 + CDbl(value)) & "7F02"
                sMsg(3) = "4809" & cmdStr & "01DC" & Hex(80 + CDbl(value)) & "BF03"
                sMsg(0) = sMsg(0) & calcolaCRC(sMsg(0))
                sMsg(1) = sMsg(1) & calcolaCRC(sMsg(1))
                sMsg(2) = sMsg(2) & calcolaCRC(sMsg(2))
                sMsg(3) = sMsg(3) & calcolaCRC(sMsg(3))
                maxLoop = 4
                Exit Select
        End Select

        ' Only the first maxLoop entries are packed; leftovers from a device with more steps stay
        ' behind, but the tick never reaches them.
        For i = 0 To maxLoop - 1
            buildMsgArray(sMsg(i), i)
        Next
    End Sub

    ''' <summary>
    ''' The parameter hides the sMsg field, so here it is one step's hex text.
    ''' </summary>
    Private Sub buildMsgArray(ByVal sMsg As String, ByVal idx As Integer)
        idx = idx * 35
        For i = 1 To Len(sMsg) Step 2
            Dim tmpByte As Byte
            Dim secondByte As Byte
            ' '0'-'9' become 0-9, and 'A'-'F' become 10-15 after subtracting 7; this expects the
            ' uppercase digits that Hex and the literals produce.
            tmpByte = Asc(Mid(sMsg, i, 1)) - 48
            If tmpByte > 9 Then
                tmpByte = tmpByte - 7
            End If
            tmpByte = tmpByte * 16

            secondByte = Asc(Mid(sMsg, i + 1, 1)) - 48
            If secondByte > 9 Then
                secondByte = secondByte - 7
            End If
            tmpByte = tmpByte + secondByte
            ' For example, "4E" gives 4 * 16 + 14 = 78, and Not turns it into 177, so each byte is
            ' stored inverted.
            tmpByte = Not tmpByte
            ' i is always odd, so i \ 2 gives the offsets 0, 1, 2 and so on.
            bMsg(idx + i \ 2) = tmpByte
        Next
    End Sub

    ''' <summary>
    ''' Sums the complement (255 - b) of every byte and subtracts the total from 65535: for
    ''' "40073A014E03" the bytes sum to 211, the complements to 1530 - 211 = 1319, and 65535 - 1319
    ''' = 64216, which is "FAD8".
    ''' </summary>
    Private Function calcolaCRC(ByVal msg As String) As String
        Dim tmpVal As Integer = 0

        For i = 1 To msg.Length Step 2
            tmpVal = tmpVal + (255 - Int32.Parse(Mid(msg, i, 2), System.Globalization.NumberStyles.AllowHexSpecifier))
        Next

        tmpVal = 65535 - tmpVal
        ' Padding and then keeping the rightmost four characters always yields exactly four hex
        ' digits.
        Return Strings.Right("0000" & Hex(tmpVal), 4)
    End Function

    ''' <summary>
    ''' One handler serves both boxes; while running, the next tick sends frames rebuilt from the
    ''' new values.
    ''' </summary>
    Private Sub numH_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numL.ValueChanged, numH.ValueChanged
        buildMessage()
    End Sub

    ''' <summary>
    ''' For devices other than the actuators the rebuild produces the same frames.
    ''' </summary>
    Private Sub rbInv_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbInv.CheckedChanged, rbEst.CheckedChanged
        buildMessage()
    End Sub

    Private Sub frmTestOut_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling and hiding keeps this instance and its state, so reopening the form shows the
        ' last device.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub numH_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles numL.KeyPress, numH.KeyPress
        Dim current As NumericUpDown
        current = CType(sender, NumericUpDown)

        ' A hex digit key, in either case, replaces the whole value with that digit (0-15), which
        ' also fires ValueChanged; Handled stops the control from inserting the character, and any
        ' other key is left to the control.
        If ((e.KeyChar >= "0" And e.KeyChar <= "9") Or (UCase(e.KeyChar) >= "A" And UCase(e.KeyChar) <= "F")) Then
            current.Value = Int32.Parse(e.KeyChar, System.Globalization.NumberStyles.AllowHexSpecifier)
            e.Handled = True
        End If
    End Sub
End Class
