''' <summary>
''' Lets the user read and write a 16-bit group mask for a device address, shown as 16 check boxes
''' held in frmMainMDI.dimGroups. Read and Write build a space-separated hex message, append a
''' checksum from calcoloCRC, turn each hex token into a bit-inverted byte and send it through
''' frmMainMDI.BRALANOR232_Write. Each click then waits in a DoEvents loop until tmrWait_Tick sets
''' bDelay. During Read, receiveABDIMgroupData must arrive within that wait and set bAnswered, or a
''' no-answer label is shown for five seconds.
''' </summary>
Public Class frmNewDimmer
    ''' <summary>
    ''' Set only by tmrWait_Tick; every wait loop first clears it and then spins until it becomes
    ''' True.
    ''' </summary>
    Private bDelay As Boolean
    ''' <summary>
    ''' Cleared before a Read is sent and set by receiveABDIMgroupData, so a reply that arrives
    ''' inside the two-second wait counts as answered.
    ''' </summary>
    Private bAnswered As Boolean
    Private Sub btnCloseW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseW.Click
        ' Hiding rather than closing keeps the form and its check box states alive for later
        ' receive calls.
        Me.Hide()
    End Sub
    Public Sub receiveABDIMgroupDataF38(ByVal prog As String)
        Dim valor As Integer
        Dim chk As CheckBox
        Dim i As Byte
        Dim valorEx As Short = 1
        ' The bytes at characters 19–20 and 22–23 form a high and low byte, for example "01" and
        ' "03" give 259, which sets bits 0, 1 and 8 and so checks boxes 1, 2 and 9.
        valor = (Short.Parse(Mid(prog, 19, 2), Globalization.NumberStyles.AllowHexSpecifier) * 256) + Short.Parse(Mid(prog, 22, 2), Globalization.NumberStyles.AllowHexSpecifier)
        For i = 1 To 16
            chk = frmMainMDI.dimGroups.Item(i)
            chk.Checked = (valor And valorEx) > 0
            valorEx <<= 1
        Next
        My.Application.DoEvents()
    End Sub
    Public Sub receiveABDIMgroupData(ByVal prog As String)
        Dim valor As Integer
        Dim chk As CheckBox
        Dim i As Byte
        Dim valorEx As Short = 1
        valor = Int32.Parse(Mid(prog, 19, 2), Globalization.NumberStyles.AllowHexSpecifier) * 256 + Short.Parse(Mid(prog, 22, 2), Globalization.NumberStyles.AllowHexSpecifier)
        For i = 1 To 16
            chk = frmMainMDI.dimGroups.Item(i)
            chk.Checked = (valor And valorEx) > 0
            valorEx <<= 1
        Next
        ' Unlike the F38 variant, this one marks the pending Read as answered.
        bAnswered = True
        My.Application.DoEvents()
    End Sub
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        Dim i As Integer
        Dim j, ch As Byte
        Dim prog, hexMsg As String
        Dim a(32) As Byte
        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If
        My.Application.DoEvents()
        ' The address token is the two up-down values as hex digits, and it is written twice, once
        ' per address field in the message.
        prog = Hex(addH.Value).ToString & Hex(addL.Value).ToString & " "
        prog = prog & prog
        hexMsg = "C0 07 " & prog & "70 "
        hexMsg = hexMsg & cmbMasterSlave.SelectedIndex.ToString & "2 "
        hexMsg = hexMsg & calcoloCRC(hexMsg)
        For i = 1 To Len(hexMsg) Step 3
            ' Each token's two characters become a nibble each, with 7 subtracted for A–F, so "C0"
            ' gives 192, which is then inverted to 63.
            ch = Asc(Mid(hexMsg, i, 1)) - 48
            If ch > 9 Then
                ch = ch - 7
            End If
            ch = ch * 16
            j = Asc(Mid(hexMsg, i + 1, 1)) - 48
            If j > 9 Then
                j = j - 7
            End If
            ch = ch + j
            ch = Not ch
            ' A token starts every third character, so i = 1, 4, 7 map to bytes 0, 1, 2.
            a(i \ 3) = ch
        Next
        bAnswered = False
        bDelay = False
        tmrWait.Interval = 2000
        tmrWait.Enabled = True
        ' The last token (the checksum) has no trailing space, so the length is 3n − 1 and (Len +
        ' 1) / 3 gives the token count n.
        frmMainMDI.BRALANOR232_Write(a, 0, (Len(hexMsg) + 1) / 3, False, True)
        Do While Not bDelay
            My.Application.DoEvents()
        Loop
        ' No reply in two seconds: the label stays up for a further five-second wait.
        If Not bAnswered Then
            bDelay = False
            lblNoAnswer.Visible = True
            tmrWait.Interval = 5000
            tmrWait.Enabled = True
            Do While Not bDelay
                My.Application.DoEvents()
            Loop
            lblNoAnswer.Visible = False
        End If
        My.Application.DoEvents()
    End Sub
    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim s1, s2 As String
        Dim i As Integer
        Dim j, ch As Byte
        Dim prog, hexMsg As String
        Dim a(32) As Byte
        Dim chk As CheckBox
        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If
        My.Application.DoEvents()
        prog = Hex(addH.Value).ToString & Hex(addL.Value).ToString & " "
        prog = prog & prog
        hexMsg = "10 09 " & prog & "70 "
        hexMsg = hexMsg & "5" & cmbMasterSlave.SelectedIndex.ToString & " "
        ch = 0
        j = 0
        ' Boxes 1–8 fill the low byte ch and boxes 9–16 fill the high byte j, bit i − 1 for box i.
        For i = 1 To 8
            chk = frmMainMDI.dimGroups.Item(i)
            If chk.Checked Then
                ch = ch Or (1 << (i - 1))
            End If
            chk = frmMainMDI.dimGroups.Item(i + 8)
            If chk.Checked Then
                j = j Or (1 << (i - 1))
            End If
        Next
        s1 = Strings.Right("00" & Hex(ch), 2) & " "
        s2 = Strings.Right("00" & Hex(j), 2) & " "
        ' The high byte goes first, matching the order receiveABDIMgroupData decodes.
        hexMsg = hexMsg & s2 & s1
        hexMsg = hexMsg & calcoloCRC(hexMsg)
        For i = 1 To Len(hexMsg) Step 3
            ch = Asc(Mid(hexMsg, i, 1)) - 48
            If ch > 9 Then
                ch = ch - 7
            End If
            ch = ch * 16
            j = Asc(Mid(hexMsg, i + 1, 1)) - 48
            If j > 9 Then
                j = j - 7
            End If
            ch = ch + j
            ch = Not ch
            a(i \ 3) = ch
        Next
        ' Two back-to-back waits (200 ms, then 500 ms) keep lblSent visible about 0.7 s; no reply
        ' is checked.
        tmrWait.Interval = 200
        tmrWait.Enabled = True
        lblSent.Visible = True
        bDelay = False
        frmMainMDI.BRALANOR232_Write(a, 0, (Len(hexMsg) + 1) / 3, False, True)
        Do While Not bDelay
            My.Application.DoEvents()
        Loop
        tmrWait.Interval = 500
        tmrWait.Enabled = True
        bDelay = False
        Do While Not bDelay
            My.Application.DoEvents()
        Loop
        lblSent.Visible = False
        My.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Adds the inverse (255 − b) of every token, then subtracts the sum from 65535, for example
    ''' "10 09 " gives 239 + 246 = 485 and 65050, returned as "FE 1A".
    ''' </summary>
    Private Function calcoloCRC(ByVal msg As String) As String
        Dim i As Integer
        Dim v As String
        Dim CRC As Integer = 0
        For i = 1 To Len(msg) Step 3
            CRC += 255 - Int32.Parse(Mid(msg, i, 2), Globalization.NumberStyles.AllowHexSpecifier)
        Next
        CRC = 65535 - CRC
        v = Strings.Right("0000" & Hex(CRC), 4)
        v = Strings.Left(v, 2) & " " & Strings.Right(v, 2)
        Return v
    End Function
    Private Sub tmrWait_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrWait.Tick
        bDelay = True
        tmrWait.Enabled = False
    End Sub
    Public Sub clearCheckBoxes()
        Dim chk As CheckBox
        Dim i As Integer
        For i = 1 To 16
            chk = frmMainMDI.dimGroups.Item(i)
            chk.Checked = False
        Next
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox01.CheckedChanged, CheckBox02.CheckedChanged, CheckBox03.CheckedChanged, CheckBox04.CheckedChanged, CheckBox05.CheckedChanged, CheckBox06.CheckedChanged, CheckBox07.CheckedChanged, CheckBox08.CheckedChanged, CheckBox09.CheckedChanged, CheckBox10.CheckedChanged, CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox13.CheckedChanged, CheckBox14.CheckedChanged, CheckBox15.CheckedChanged, CheckBox16.CheckedChanged
        Dim chk As CheckBox
        Dim lblGrp As Control()
        chk = sender
        ' The matching label is found by the last two characters of the box name, so CheckBox07
        ' pairs with lblGrp07.
        lblGrp = Me.Controls.Find("lblGrp" & Strings.Right(chk.Name, 2), False)
        If chk.Checked Then
            chk.ForeColor = Color.Lime
            lblGrp(0).Visible = True
        Else
            chk.ForeColor = Color.DimGray
            lblGrp(0).Visible = False
        End If
    End Sub
    Private Sub addH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles addH.KeyPress, addL.KeyPress
        Dim nud As NumericUpDown
        nud = sender
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or (UCase(e.KeyChar) >= "A" And UCase(e.KeyChar) <= "F") Then
            ' A typed hex digit replaces the whole value rather than appending, and Handled stops
            ' the default key handling.
            nud.Value = Int32.Parse(e.KeyChar, Globalization.NumberStyles.AllowHexSpecifier)
            e.Handled = True
        End If

    End Sub

End Class
