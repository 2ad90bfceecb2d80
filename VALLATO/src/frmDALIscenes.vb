''' <summary>
''' Reads and writes the 16 DALI scene levels of one device through frmMainMDI.BRALANOR232_Write.
''' Each outgoing frame is first built as text of hex pairs, each followed by a space, and closed by
''' calcoloCRC. It is then turned into bit-inverted bytes. updateScenes queries all levels and waits
''' 8 seconds, during which receiveABLIGHTscenesData has to get the reply to fill the boxes. The
''' update buttons first take a target from pnlMsg, then send one frame per scene 800 ms apart.
''' Every wait pumps messages with DoEvents until tmrWait_Tick sets bDelay.
''' </summary>
Public Class frmDALIscenes
    ''' <summary>
    ''' Set only by tmrWait_Tick; each send clears it and spins until it turns true, so it marks the
    ''' end of the current wait.
    ''' </summary>
    Private bDelay As Boolean = False
    ''' <summary>
    ''' Device address used in the query and in single-address updates; only its last two hex digits
    ''' are sent, so 300 (hex 12C) goes out as 2C.
    ''' </summary>
    Private DALIadd As Integer
    ''' <summary>
    ''' Cleared before a query is sent and set by receiveABLIGHTscenesData; updateScenes checks it
    ''' once its wait ends.
    ''' </summary>
    Private bScenesDataRcvd As Boolean = False
    ''' <summary>
    ''' Kept from the last updateScenes call and reused by reloadScenes and both update handlers, so
    ''' updateScenes has to run before any of them builds a frame.
    ''' </summary>
    Private AVEaddress As String
    ''' <summary>
    ''' 0 = cancel, 1 = the device at DALIadd, 2 = broadcast; set by the pnlMsg buttons.
    ''' </summary>
    Private updateMode As Integer

    Public Property fSize() As Size
        Get
            fSize = Me.Size
        End Get
        Set(ByVal value As Size)
            Me.Size() = value
        End Set
    End Property

    Public Property fLocation() As Point
        Get
            fLocation = Me.Location
        End Get
        Set(ByVal value As Point)
            Me.Location() = value
        End Set
    End Property

    ''' <summary>
    ''' Works directly on lblAdd and is separate from add, which holds the address actually placed
    ''' in frames.
    ''' </summary>
    Public Property indirizzo() As String
        Get
            indirizzo = lblAdd.Text
        End Get
        Set(ByVal value As String)
            lblAdd.Text = value
        End Set
    End Property

    Public Property add() As Integer
        Get
            add = DALIadd
        End Get
        Set(ByVal value As Integer)
            DALIadd = value
        End Set
    End Property

    ''' <summary>
    ''' Reads msg as hex pairs in steps of three characters, adds 255 minus each byte, and returns
    ''' 65535 minus the sum as four hex digits split into two pairs. Example: "98 08 " gives 103 +
    ''' 247 = 350, and 65535 - 350 = 65185 = FEA1, so the result is "FE A1", with no trailing space.
    ''' </summary>
    Private Function calcoloCRC(ByVal msg As String) As String
        Dim crc As Integer = 0
        Dim i, LenMsg As Integer

        LenMsg = Len(msg)

        For i = 1 To LenMsg Step 3
            crc += 255 - Int(Int32.Parse(Mid(msg, i, 2), Globalization.NumberStyles.AllowHexSpecifier))
        Next i

        crc = 65535 - crc
        calcoloCRC = Strings.Right("0000" & Hex(crc), 4)
        calcoloCRC = Strings.Left(calcoloCRC, 2) & " " & Strings.Right(calcoloCRC, 2)
    End Function

    ''' <summary>
    ''' Repeats the last query with the stored AVEaddress. The buttons come back on here even when
    ''' updateScenes left early for lack of a connection.
    ''' </summary>
    Private Sub reloadScenes()
        updateScenes(AVEaddress)
        btnEnabled(True)
    End Sub

    Public Sub updateScenes(sAVEadd As String)
        Dim i As Integer
        Dim data1, data2 As Byte
        Dim cmd As String
        Dim buff(32) As Byte

        ' With connectType 0 the call ends before AVEaddress is stored, so reloads keep using the
        ' earlier address.
        If frmMainMDI.connectType = 0 Then Exit Sub

        AVEaddress = sAVEadd

        ' sAVEadd is joined directly before "30 ", so it has to be hex pairs each followed by a
        ' space, or the three-character stepping here and in calcoloCRC goes out of step.
        cmd = "98 08 " & sAVEadd & "30 "
        ' opzioni
        cmd = cmd & "40 " & Strings.Right("00" & Hex(DALIadd), 2) & " "
        ' checksum
        cmd = cmd & calcoloCRC(cmd)

        ' conversione esadecimale con inversione dei bit
        For i = 1 To Len(cmd) Step 3
            ' '0'-'9' minus 48 give 0-9, and 'A'-'F' minus 48 give 17-22, then minus 7 give 10-15;
            ' this relies on the upper-case digits Hex returns. Example: "98" gives 9*16 + 8 =
            ' 152, inverted to 103, and is stored at buff(0), since i = 1, 4, 7 map to 0, 1, 2.
            data1 = Asc(Mid(cmd, i, 1)) - 48
            If data1 > 9 Then data1 = data1 - 7
            data1 = data1 * 16
            data2 = Asc(Mid(cmd, i + 1, 1)) - 48
            If data2 > 9 Then data2 = data2 - 7
            data1 += data2
            ' complemento
            data1 = Not data1
            buff(i \ 3) = data1
        Next i

        ' Both flags are reset and the timer started before the write, so a reply handled while
        ' the write runs is not wiped afterwards.
        bDelay = False
        bScenesDataRcvd = False
        tmrWait.Interval = 8000
        tmrWait.Enabled = True
        ' trasmissione tramite la porta 1
        frmMainMDI.BRALANOR232_Write(buff, 0, (Len(cmd) + 1) / 3, False, True)

        ' NOP: tempo necessario all'invio del comando
        While Not bDelay
            ' The loop always lasts the full 8 seconds, even if the reply comes sooner, because
            ' only tmrWait_Tick ends it. DoEvents is what lets that tick and the reply be
            ' processed meanwhile.
            My.Application.DoEvents()
        End While
        If Not bScenesDataRcvd Then
            MsgBox("Missing answer from 53AB-LIGHT, data was not updated",
                   MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "VALRITO-BRALANOR warning message")
        End If
    End Sub

    ''' <summary>
    ''' msg is the reply as hex pairs separated by spaces. Scene i (1-16) is read at character 19 +
    ''' 3i, which is byte 7 for scene 1 up to byte 22 for scene 16, so msg needs at least 68
    ''' characters.
    ''' </summary>
    Public Sub receiveABLIGHTscenesData(msg As String)
        Dim i As Integer = 1
        Dim x As Integer
        Dim val As Double
        Dim percentage As String
        Dim chkScene As CheckBox
        Dim txtScene As TextBox

        Do
            x = 19 + (i * 3)
            val = Int32.Parse(Mid(msg, x, 2), Globalization.NumberStyles.AllowHexSpecifier)
            ' Controls are found by a two-digit suffix, so i = 3 gives txtScene03, and all 16
            ' pairs have to exist for the (0) index to succeed.
            txtScene = Me.Controls.Find("txtScene" + Strings.Right("00" + i.ToString, 2), True)(0)
            chkScene = Me.Controls.Find("chkScene" + Strings.Right("00" + i.ToString, 2), True)(0)

            ' 255 clears the box. Changing Checked runs chkSceneN_CheckedChanged, which rewrites
            ' the text box, so the text is set only afterwards, at the end of the pass.
            chkScene.Checked = val <> 255
            txtScene.Enabled = chkScene.Checked

            ' 0 and 255 are shown as they are, and 254 as 100, the level the update handlers
            ' produce for 100.
            If val = 0 Or val = 255 Then
                percentage = val.ToString
            ElseIf val = 254 Then
                percentage = "100"
            Else
                ' Device level to percentage. Example: 170 gives 10^((169*3)/253 - 1) =
                ' 10^1.00395, about 10.09. Two decimals after a '.', as the update buttons read
                ' them back, so 4.6135 shows "4.61"; ".00" is dropped.
                val = 10 ^ (((val - 1) * 3) / 253 - 1)
                percentage = val.ToString("0.00", Globalization.CultureInfo.InvariantCulture)
                If Strings.Right(percentage, 2) = "00" Then
                    percentage = Split(percentage, ".")(0)
                End If

            End If
            txtScene.Text = percentage

            i += 1
        Loop While i <= 16

        ' Set only after all 16 scenes are filled in.
        bScenesDataRcvd = True
    End Sub

    Public Sub btnCloseW_Click(sender As Object, e As EventArgs) Handles btnCloseW.Click
        ' Clearing the chkEn boxes means btnUpdateSel starts with no scene selected the next time
        ' the form is shown.
        Me.Hide()
        chkEn01.Checked = False
        chkEn02.Checked = False
        chkEn03.Checked = False
        chkEn04.Checked = False
        chkEn05.Checked = False
        chkEn06.Checked = False
        chkEn07.Checked = False
        chkEn08.Checked = False
        chkEn09.Checked = False
        chkEn10.Checked = False
        chkEn11.Checked = False
        chkEn12.Checked = False
        chkEn13.Checked = False
        chkEn14.Checked = False
        chkEn15.Checked = False
        chkEn16.Checked = False
    End Sub

    ''' <summary>
    ''' The last two characters of the sender's name pick the matching txtScene and lblAddScene.
    ''' Unchecking writes 255, and checking turns a 255 back into 100. Both writes fire
    ''' txtSceneN_TextChanged, and a typed value above 100 there unchecks the box, which lands back
    ''' here and replaces it with 255.
    ''' </summary>
    Private Sub chkSceneN_CheckedChanged(sender As Object, e As EventArgs) Handles chkScene01.CheckedChanged, chkScene02.CheckedChanged, chkScene03.CheckedChanged, chkScene04.CheckedChanged, chkScene05.CheckedChanged, chkScene06.CheckedChanged, chkScene07.CheckedChanged, chkScene08.CheckedChanged, chkScene09.CheckedChanged, chkScene10.CheckedChanged, chkScene11.CheckedChanged, chkScene12.CheckedChanged, chkScene13.CheckedChanged, chkScene14.CheckedChanged, chkScene15.CheckedChanged, chkScene16.CheckedChanged
        Dim chkScene As CheckBox
        Dim txtScene As TextBox
        Dim lblAddScene As Label

        chkScene = sender
        txtScene = Me.Controls.Find("txtScene" + Strings.Right(sender.name, 2), True)(0)
        txtScene.Enabled = chkScene.Checked
        If chkScene.Checked Then
            If txtScene.Text = "255" Then txtScene.Text = 100
        Else
            txtScene.Text = 255
        End If
        lblAddScene = Me.Controls.Find("lblAddScene" + Strings.Right(sender.name, 2), True)(0)
        lblAddScene.Enabled = chkScene.Checked
    End Sub

    ''' <summary>
    ''' The buttons stay off through the 8-second query wait; reloadScenes turns them back on.
    ''' </summary>
    Private Sub btnReload_Click(sender As Object, e As EventArgs) Handles btnReload.Click
        btnEnabled(False)

        reloadScenes()
    End Sub

    ''' <summary>
    ''' Sends all 16 scenes, one frame each, after the user picks a target on pnlMsg. Unchecked
    ''' scenes hold 255, which is above 100 and goes out as FF.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Dim chkScene As CheckBox
        Dim val As Double
        Dim cmd As String
        Dim tmpComp() As String
        Dim lenCmd As Integer
        Dim hVal As String
        Dim i As Integer
        Dim data1, data2 As Byte
        Dim buff(32) As Byte

        If frmMainMDI.connectType = 0 Then Exit Sub

        btnEnabled(False)

        ' DoEvents keeps the form live until btnNoUpdate, btnSingleAdd or btnBroadcast hides
        ' pnlMsg and sets updateMode. On cancel, btnNoUpdate has already turned the buttons back
        ' on.
        pnlMsg.Visible = True
        Do
            My.Application.DoEvents()
        Loop While pnlMsg.Visible
        If updateMode = 0 Then Exit Sub

        i = 0
        Do
            chkScene = Me.Controls.Find("chkScene" + Strings.Right("00" + CStr(i + 1), 2), True)(0)
            tmpComp = Split(Me.Controls.Find("txtScene" + Strings.Right("00" + CStr(i + 1), 2), True)(0).Text, ".")

            ' An empty box, still a used scene, reads as 0, as an empty decimal part does.
            val = Double.Parse("0" & tmpComp(0))
            If tmpComp.Count > 1 Then
                val += Double.Parse("0." & tmpComp(1), Globalization.CultureInfo.InvariantCulture)
            End If

            ' conversione da percentuale [0..100] a [1..254]
            If val = 0 Then
                ' 0 and values over 100 bypass the curve; 84.333 is 253/3. So 100 gives 3 * 84.333
                ' + 1 = 254 = FE, 10 gives 169.67, rounded to 170 = AA, and 0.1 gives 1 = 01, the
                ' inverse of the formula in receiveABLIGHTscenesData.
                hVal = "00"
            ElseIf val > 100 Then
                hVal = "FF"
            Else
                'x= ((log10(value))+1)*(253/3)+1
                hVal = Strings.Right("00" + Hex(Math.Round((Math.Log10(val) + 1) * 84.33333333333333 + 1)), 2)
            End If

            ' Scenes go out as index i (0-15) while the controls are numbered 01-16, so txtScene01
            ' is sent as scene 00.
            cmd = "98 0A " & AVEaddress + "30 "
            'options
            If updateMode = 1 Then
                cmd = cmd & "80 " & Strings.Right("00" & Hex(DALIadd), 2) & " "
            Else    ' broadcast
                cmd = cmd + "80 FF "
            End If
            ' DALI scene to be updated
            cmd = cmd & Strings.Right("00" & Hex(i), 2) & " " + hVal + " "
            ' checksum
            cmd = cmd & calcoloCRC(cmd)

            ' conversione esadecimale con inversione dei bit
            For lenCmd = 1 To Len(cmd) Step 3
                data1 = Asc(Mid(cmd, lenCmd, 1)) - 48
                If data1 > 9 Then data1 = data1 - 7
                data1 = data1 * 16
                data2 = Asc(Mid(cmd, lenCmd + 1, 1)) - 48
                If data2 > 9 Then data2 = data2 - 7
                data1 += data2
                ' complemento
                data1 = Not data1
                buff(lenCmd \ 3) = data1
            Next

            ' Red marks the scene being sent, and DodgerBlue one already sent.
            chkScene.ForeColor = Color.Red

            bDelay = False
            ' Each scene gets a fixed 800 ms and no reply is checked, so a full run takes about 16
            ' × 0.8 = 12.8 seconds.
            tmrWait.Interval = 800
            tmrWait.Enabled = True
            ' trasmissione tramite la porta 1
            frmMainMDI.BRALANOR232_Write(buff, 0, (Len(cmd) + 1) / 3, False, True)

            ' NOP: tempo necessario all'invio del comando
            While Not bDelay
                My.Application.DoEvents()
            End While

            chkScene.ForeColor = Color.DodgerBlue

            i += 1
        Loop While i <= 15

        btnEnabled(True)
    End Sub

    ''' <summary>
    ''' The timer switches itself off, so each wait ends after one interval, and the next send
    ''' restarts it with its own Interval.
    ''' </summary>
    Private Sub tmrWait_Tick(sender As Object, e As EventArgs) Handles tmrWait.Tick
        bDelay = True
        tmrWait.Enabled = False
    End Sub

    ''' <summary>
    ''' Clearing updateMode makes the waiting update handler return without re-enabling anything, so
    ''' the buttons are turned back on here.
    ''' </summary>
    Private Sub btnNoUpdate_Click(sender As Object, e As EventArgs) Handles btnNoUpdate.Click
        updateMode = 0

        pnlMsg.Visible = False
        btnEnabled(True)
    End Sub

    Private Sub btnSingleAdd_Click(sender As Object, e As EventArgs) Handles btnSingleAdd.Click
        updateMode = 1

        pnlMsg.Visible = False
    End Sub

    Private Sub btnBroadcast_Click(sender As Object, e As EventArgs) Handles btnBroadcast.Click
        updateMode = 2

        pnlMsg.Visible = False
    End Sub

    ''' <summary>
    ''' Switches off the actions that start a transfer or close the form while a DoEvents wait runs,
    ''' since pumped clicks would otherwise start them inside that wait.
    ''' </summary>
    Public Sub btnEnabled(stat As Boolean)
        btnCloseW.Enabled = stat
        btnUpdate.Enabled = stat
        btnUpdateSel.Enabled = stat
        btnReload.Enabled = stat
    End Sub

    ''' <summary>
    ''' A comma becomes the period that the update handlers split on. Digits, period and backspace
    ''' pass, and any other character is replaced with an empty character.
    ''' </summary>
    Private Sub txtSceneN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtScene01.KeyPress, txtScene02.KeyPress, txtScene03.KeyPress, txtScene04.KeyPress, txtScene05.KeyPress, txtScene06.KeyPress, txtScene07.KeyPress, txtScene08.KeyPress, txtScene09.KeyPress, txtScene10.KeyPress, txtScene11.KeyPress, txtScene12.KeyPress, txtScene13.KeyPress, txtScene14.KeyPress, txtScene15.KeyPress, txtScene16.KeyPress
        Dim txtScene As TextBox
        Dim chkScene As CheckBox

        txtScene = sender
        chkScene = Me.Controls.Find("chkScene" + Strings.Right(txtScene.Name, 2), True)(0)

        If e.KeyChar = "," Then
            e.KeyChar = "."
        Else
            If (e.KeyChar < "0" And Asc(e.KeyChar) <> 8 And e.KeyChar <> ".") Or
          e.KeyChar > "9" Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Only the integer part and the digits after the first period count, and an empty integer part
    ''' is ignored. Above 100 the box is unchecked, so typing 150 ends as 255 once
    ''' chkSceneN_CheckedChanged runs.
    ''' </summary>
    Private Sub txtSceneN_TextChanged(sender As Object, e As EventArgs) Handles txtScene01.TextChanged, txtScene02.TextChanged, txtScene03.TextChanged, txtScene04.TextChanged, txtScene05.TextChanged, txtScene06.TextChanged, txtScene07.TextChanged, txtScene08.TextChanged, txtScene09.TextChanged, txtScene10.TextChanged, txtScene11.TextChanged, txtScene12.TextChanged, txtScene13.TextChanged, txtScene14.TextChanged, txtScene15.TextChanged, txtScene16.TextChanged
        Dim txtScene As TextBox
        Dim chkScene As CheckBox
        Dim val As Double
        Dim tmp() As String

        txtScene = sender
        If Me.Controls.Find("chkScene" + Strings.Right(txtScene.Name, 2), True).Count = 0 Then Exit Sub
        chkScene = Me.Controls.Find("chkScene" + Strings.Right(txtScene.Name, 2), True)(0)
        tmp = Split(txtScene.Text, ".")
        If tmp.Count <= 0 Or tmp(0) = "" Then Exit Sub

        val = Double.Parse(tmp(0))
        If tmp.Count > 1 Then
            If tmp(1) <> "" Then val += Double.Parse("0." & tmp(1), Globalization.CultureInfo.InvariantCulture)
        End If
        If val > 100 Then
            chkScene.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Uses the same frames, timing and target choice as btnUpdate_Click, but only for scenes whose
    ''' chkEn box is ticked. The scene index still follows the box number, so ticking only chkEn05
    ''' sends one frame, for scene 04.
    ''' </summary>
    Private Sub btnUpdateSel_Click(sender As Object, e As EventArgs) Handles btnUpdateSel.Click
        Dim chkScene, chkSelect As CheckBox
        Dim val As Double
        Dim cmd As String
        Dim tmpComp() As String
        Dim lenCmd As Integer
        Dim hVal As String
        Dim i As Integer
        Dim data1, data2 As Byte
        Dim buff(32) As Byte

        If frmMainMDI.connectType = 0 Then Exit Sub

        btnEnabled(False)

        pnlMsg.Visible = True
        Do
            My.Application.DoEvents()
        Loop While pnlMsg.Visible
        If updateMode = 0 Then Exit Sub

        i = 0
        Do
            ' If a chkEn box cannot be found, the whole routine ends at that point.
            If Me.Controls.Find("chkEn" + Strings.Right("00" + CStr(i + 1), 2), True).Count = 0 Then Exit Sub
            chkSelect = Me.Controls.Find("chkEn" + Strings.Right("00" + CStr(i + 1), 2), True)(0)
            ' se la casella DALI "xx" non é div selezionata, salta tutto
            If Not chkSelect.Checked Then GoTo loop_label

            chkScene = Me.Controls.Find("chkScene" + Strings.Right("00" + CStr(i + 1), 2), True)(0)
            tmpComp = Split(Me.Controls.Find("txtScene" + Strings.Right("00" + CStr(i + 1), 2), True)(0).Text, ".")

            ' An empty box, still a used scene, reads as 0, as an empty decimal part does.
            val = Double.Parse("0" & tmpComp(0))
            If tmpComp.Count > 1 Then
                val += Double.Parse("0." & tmpComp(1), Globalization.CultureInfo.InvariantCulture)
            End If

            ' conversione da percentuale [0..100] a [1..254]
            If val = 0 Then
                hVal = "00"
            ElseIf val > 100 Then
                hVal = "FF"
            Else
                'x= ((log10(value))+1)*(253/3)+1
                hVal = Strings.Right("00" + Hex(Math.Round((Math.Log10(val) + 1) * 84.33333333333333 + 1)), 2)
            End If

            cmd = "98 0A " & AVEaddress + "30 "
            'options
            If updateMode = 1 Then
                cmd = cmd & "80 " & Strings.Right("00" & Hex(DALIadd), 2) & " "
            Else    ' broadcast
                cmd = cmd + "80 FF "
            End If
            ' DALI scene to be updated
            cmd = cmd & Strings.Right("00" & Hex(i), 2) & " " + hVal + " "
            ' checksum
            cmd = cmd & calcoloCRC(cmd)

            ' conversione esadecimale con inversione dei bit
            For lenCmd = 1 To Len(cmd) Step 3
                data1 = Asc(Mid(cmd, lenCmd, 1)) - 48
                If data1 > 9 Then data1 = data1 - 7
                data1 = data1 * 16
                data2 = Asc(Mid(cmd, lenCmd + 1, 1)) - 48
                If data2 > 9 Then data2 = data2 - 7
                data1 += data2
                ' complemento
                data1 = Not data1
                buff(lenCmd \ 3) = data1
            Next

            chkScene.ForeColor = Color.Red

            bDelay = False
            tmrWait.Interval = 800
            tmrWait.Enabled = True
            ' trasmissione tramite la porta 1
            frmMainMDI.BRALANOR232_Write(buff, 0, (Len(cmd) + 1) / 3, False, True)

            ' NOP: tempo necessario all'invio del comando
            While Not bDelay
                My.Application.DoEvents()
            End While

            chkScene.ForeColor = Color.DodgerBlue

' Skipped scenes jump here, so i still advances and no 800 ms wait is spent on them.
loop_label:
            i += 1
        Loop While i <= 15

        btnEnabled(True)
    End Sub

End Class
