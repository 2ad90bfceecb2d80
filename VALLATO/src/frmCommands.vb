Public Class frmCommands

    ''' <summary>
    ''' True while the frame is sent again on every tick of tmrSequence. The main form clears it when
    ''' the link closes.
    ''' </summary>
    Public bSequenceStart As Boolean

    ''' <summary>
    ''' The two icons of btnPlayCont, loaded once: the main form calls sequenceStatus on each refresh
    ''' tick while no link is open, and the same image object leaves the button untouched.
    ''' </summary>
    Private imgPlayCont As Image = My.Resources.PlayCont
    Private imgStopPlay As Image = My.Resources.StopPlay

#Region "Frame"

    ''' <summary>
    ''' Reads hex text, two digits a byte, with spaces allowed between bytes ("68 07 FF" or "6807FF").
    ''' An empty text gives an empty array; text that is not whole hex bytes, or longer than a bus
    ''' frame of 32 bytes, gives Nothing.
    ''' </summary>
    Public Shared Function hexToBytes(ByVal sHex As String) As Byte()
        Dim s As String = sHex.Replace(" ", "")
        If s.Length Mod 2 <> 0 Or s.Length > 64 Then Return Nothing
        Dim buf(s.Length \ 2 - 1) As Byte
        For i As Integer = 0 To buf.Length - 1
            If Not Byte.TryParse(s.Substring(i * 2, 2), Globalization.NumberStyles.AllowHexSpecifier, Nothing, buf(i)) Then Return Nothing
        Next
        Return buf
    End Function

    ''' <summary>
    ''' The frame typed without its checksum, with the two checksum bytes added at the end (high byte
    ''' first). Nothing when the text is empty, not hex, or leaves no room for the checksum in a
    ''' 32-byte frame.
    ''' </summary>
    Public Shared Function frameWithCrc(ByVal sHex As String) As Byte()
        Dim frame() As Byte = hexToBytes(sHex)
        If frame Is Nothing OrElse frame.Length = 0 OrElse frame.Length > 30 Then Return Nothing
        ReDim Preserve frame(frame.Length + 1)
        Dim crc() As Byte = SupportFunctionsClass.crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' Sends a whole frame, checksum included, as the sniffer's resend does: every byte inverted, as
    ''' the bus carries it.
    ''' </summary>
    Public Shared Function sendFrame(ByVal frame() As Byte) As Boolean
        Dim msgData(frame.Length - 1) As Byte
        For i As Integer = 0 To frame.Length - 1
            msgData(i) = Not frame(i)
        Next
        Return frmMainMDI.BRALANOR232_Write(msgData, 0, msgData.Length, False, True)
    End Function

    ''' <summary>
    ''' Builds the frame from the fields: type, length, destination address, sender address, the two
    ''' types in one byte (destination in the high nibble), then the data. The length byte is the
    ''' whole frame, checksum included, minus one. Data that is not whole hex bytes empties the frame.
    ''' </summary>
    Private Sub composeFrame()
        If Not optCampi.Checked Then Exit Sub
        Dim data() As Byte = hexToBytes(txtData.Text)
        If data Is Nothing Then
            txtFrame.Text = ""
            Exit Sub
        End If

        Dim frame(4 + data.Length) As Byte
        frame(0) = CByte(Val("&H" & txtTyp.Text))
        frame(1) = CByte(frame.Length + 1)
        frame(2) = CByte(Val("&H" & txtDestAdd.Text))
        frame(3) = CByte(Val("&H" & txtSendAdd.Text))
        frame(4) = CByte(Val("&H" & txtDest.Text) * 16 + Val("&H" & txtSend.Text))
        Array.Copy(data, 0, frame, 5, data.Length)

        txtLen.Text = Strings.Right("00" & Hex(frame(1)), 2)
        txtFrame.Text = BitConverter.ToString(frame).Replace("-", " ")
    End Sub

#End Region

#Region "Events"

    Private Sub txtTyp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTyp.TextChanged, txtDest.TextChanged, txtDestAdd.TextChanged, txtSend.TextChanged, txtSendAdd.TextChanged, txtData.TextChanged
        composeFrame()
    End Sub

    Private Sub txtTyp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTyp.KeyPress, txtDest.KeyPress, txtDestAdd.KeyPress, txtSend.KeyPress, txtSendAdd.KeyPress, txtData.KeyPress, txtFrame.KeyPress
        ' Hex digits and control keys (backspace, copy, paste) get through; the space only in the two
        ' byte lists. Every other key is replaced with ChrW(0).
        If Not (Uri.IsHexDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or (e.KeyChar = " " And (sender Is txtData Or sender Is txtFrame))) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub optCampi_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCampi.CheckedChanged
        ' Composing by fields writes the frame from the fields; otherwise the frame itself is typed,
        ' starting from the last one composed.
        GroupBox1.Enabled = optCampi.Checked
        txtFrame.ReadOnly = optCampi.Checked
        composeFrame()
    End Sub

    Private Sub txtFrame_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFrame.TextChanged
        Dim frame() As Byte = frameWithCrc(txtFrame.Text)
        If frame Is Nothing Then
            lblCRC.Text = "CRC: --"
        Else
            lblCRC.Text = "CRC: " & BitConverter.ToString(frame, frame.Length - 2).Replace("-", " ")
        End If
    End Sub

    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        Dim frame() As Byte = frameWithCrc(txtFrame.Text)
        If frame Is Nothing Then
            ' A continuous sequence stops on a frame that can't be sent, so the warning shows once.
            sequenceStatus(False)
            '$$IDS_Formato_messaggio_non_valido  Formato messaggio non valido!
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(25, 255), frmMainMDI.getLanguageText(113, 255), My.Resources.iAlert, False, False)
            Exit Sub
        End If
        sendFrame(frame)
    End Sub

    Private Sub btnPlayCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlayCont.Click
        If bSequenceStart Then
            sequenceStatus(False)
        ElseIf frameWithCrc(txtFrame.Text) Is Nothing Then
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(25, 255), frmMainMDI.getLanguageText(113, 255), My.Resources.iAlert, False, False)
        Else
            sequenceStatus(True)
        End If
    End Sub

    Private Sub tmrSequence_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSequence.Tick
        ' While the sequence runs, every tick sends the frame again, so the rate is the timer
        ' interval.
        If bSequenceStart Then
            btnPlay_Click(Me, e)
        End If
    End Sub

    Private Sub frmCommands_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The window is hidden rather than closed, so the single instance held by the main form can
        ' be shown again; a running sequence stops.
        e.Cancel = True
        sequenceStatus(False)
        Me.Hide()
    End Sub

#End Region

#Region "Public Function"

    Public Sub sequenceStatus(ByVal stat As Boolean)
        ' Sets the run flag and the button icon together, as frmMessages does.
        bSequenceStart = stat
        If stat Then
            btnPlayCont.BackgroundImage = imgStopPlay
        Else
            btnPlayCont.BackgroundImage = imgPlayCont
        End If
    End Sub

    Public Sub loadTooltips()
        commandsToolTip.ToolTipTitle = frmMainMDI.getLanguageText(76, 255)
        commandsToolTip.SetToolTip(btnPlay, frmMainMDI.getLanguageText(80, 255)) '"Invia messaggio selezionato"
        commandsToolTip.SetToolTip(btnPlayCont, frmMainMDI.getLanguageText(80, 255) & " " & frmMainMDI.getLanguageText(81, 255)) '"Sequenza Continua"
        commandsToolTip.SetToolTip(lblCRC, frmMainMDI.getLanguageText(86, 255)) '"Doppio Byte Cyclic Redundcy Check"
    End Sub

#End Region

End Class
