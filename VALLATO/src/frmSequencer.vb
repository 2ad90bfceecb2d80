Public Class frmSequencer

    ''' <summary>
    ''' Index in lstSequence of the next frame to send while the sequence runs.
    ''' </summary>
    Private iNextMsg As Integer
    ''' <summary>
    ''' True when the sequence starts again from the first frame after the last one.
    ''' </summary>
    Private bContinuous As Boolean

#Region "Lista frame"

    ''' <summary>
    ''' The frame typed in txtMsg with its checksum added, as a list line ("68 07 FF 00 F0 89 FC EC");
    ''' "" after warning the user when the text is not a frame.
    ''' </summary>
    Private Function frameFromTxtMsg() As String
        Dim frame() As Byte = frmCommands.frameWithCrc(txtMsg.Text)
        If frame Is Nothing Then
            '$$IDS_Formato_messaggio_non_valido  Formato messaggio non valido!
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(25, 255), frmMainMDI.getLanguageText(113, 255), My.Resources.iAlert, False, False)
            Return ""
        End If
        Return BitConverter.ToString(frame).Replace("-", " ")
    End Function

    Private Sub lstSequence_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSequence.SelectedIndexChanged
        ' The selected frame goes into txtMsg without its two checksum bytes, ready to be changed.
        If lstSequence.SelectedIndex < 0 Then Exit Sub
        Dim s As String = lstSequence.SelectedItem.ToString
        txtMsg.Text = Strings.Left(s, s.Length - 6)
    End Sub

    Private Sub txtMsg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMsg.KeyPress
        ' Hex digits, the space between bytes and control keys (backspace, copy, paste) get through.
        If Not (Uri.IsHexDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = " ") Then e.KeyChar = ChrW(0)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim s As String = frameFromTxtMsg()
        If s <> "" Then lstSequence.Items.Add(s)
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        If lstSequence.SelectedIndex < 0 Then Exit Sub
        Dim s As String = frameFromTxtMsg()
        If s <> "" Then lstSequence.Items(lstSequence.SelectedIndex) = s
    End Sub

    Private Sub btnDeleteMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteMsg.Click
        If lstSequence.SelectedIndex >= 0 Then lstSequence.Items.RemoveAt(lstSequence.SelectedIndex)
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        lstSequence.Items.Clear()
    End Sub

    Private Sub btnCopyFromMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyFromMsg.Click
        ' The frame selected in the sniffer is copied as it was seen on the bus, checksum included.
        ' With nothing selected getSelection gives "", and nothing is added.
        Dim frame() As Byte = frmCommands.hexToBytes(frmMainMDI.messages.getSelection())
        If frame Is Nothing OrElse frame.Length < 3 Then Exit Sub
        lstSequence.Items.Add(BitConverter.ToString(frame).Replace("-", " "))
    End Sub

    ''' <summary>
    ''' Saves the list as a text file, one frame a line.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        If lstSequence.Items.Count = 0 Then
            '$$IDS_Elenco_messaggi Elenco messaggi
            '$$IDS_Non_vi_sono_messaggi_da_salvare Non vi sono messaggi da salvare!
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(107, 255), frmMainMDI.getLanguageText(108, 255), My.Resources.iAlert, False, False)
            Exit Sub
        End If
        dlgSaveSequence.InitialDirectory = My.Application.Info.DirectoryPath()
        '$$IDS_Files_di_testo_TXT Files di testo (*.txt)
        dlgSaveSequence.Filter = frmMainMDI.getLanguageText(109, 255) & "|*.txt"
        If dlgSaveSequence.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Try
            IO.File.WriteAllLines(dlgSaveSequence.FileName, lstSequence.Items.Cast(Of String)().ToArray())
        Catch ex As Exception
            frmMainMDI.newMsgBox(Color.Brown, frmMainMDI.getLanguageText(25, 255), ex.Message, My.Resources.iCancel, False, False)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the list with the frames of a text file saved by btnExport. Blank lines are skipped;
    ''' lines that are not a frame are left out with one warning.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Dim bInvalid As Boolean = False
        dlgOpenSequence.InitialDirectory = My.Application.Info.DirectoryPath()
        dlgOpenSequence.Filter = frmMainMDI.getLanguageText(109, 255) & "|*.txt"
        If dlgOpenSequence.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Try
            lstSequence.Items.Clear()
            For Each sLine As String In IO.File.ReadAllLines(dlgOpenSequence.FileName)
                If Trim(sLine) <> "" Then
                    Dim frame() As Byte = frmCommands.hexToBytes(Trim(sLine))
                    If frame Is Nothing OrElse frame.Length < 3 Then
                        bInvalid = True
                    Else
                        lstSequence.Items.Add(BitConverter.ToString(frame).Replace("-", " "))
                    End If
                End If
            Next
        Catch ex As Exception
            frmMainMDI.newMsgBox(Color.Brown, frmMainMDI.getLanguageText(25, 255), ex.Message, My.Resources.iCancel, False, False)
        End Try
        If bInvalid Then
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(25, 255), frmMainMDI.getLanguageText(113, 255), My.Resources.iAlert, False, False)
        End If
    End Sub

#End Region

#Region "Invio sequenza"

    ''' <summary>
    ''' Sends the first frame at once and each following one after the interval set in
    ''' numTimeInterval.
    ''' </summary>
    Private Sub startSequence(ByVal bCont As Boolean)
        If lstSequence.Items.Count = 0 Then Exit Sub
        iNextMsg = 0
        bContinuous = bCont
        tmrSequencer.Interval = CInt(numTimeInterval.Value)
        btnPlayCont.BackgroundImage = My.Resources.StopPlay
        sendNextMsg()
        tmrSequencer.Enabled = True
    End Sub

    Private Sub stopSequence()
        tmrSequencer.Enabled = False
        btnPlayCont.BackgroundImage = My.Resources.PlayCont
    End Sub

    Private Sub sendNextMsg()
        ' After the last frame the sequence starts again in continuous mode and stops otherwise. The
        ' count is read on every tick, since frames may be deleted while it runs.
        If iNextMsg >= lstSequence.Items.Count Then
            If bContinuous And lstSequence.Items.Count > 0 Then
                iNextMsg = 0
            Else
                stopSequence()
                Exit Sub
            End If
        End If
        frmCommands.sendFrame(frmCommands.hexToBytes(lstSequence.Items(iNextMsg).ToString))
        iNextMsg += 1
    End Sub

    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        startSequence(False)
    End Sub

    Private Sub btnPlayCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlayCont.Click
        ' A second click stops the sequence, whether it was started once or continuously.
        If tmrSequencer.Enabled Then
            stopSequence()
        Else
            startSequence(True)
        End If
    End Sub

    Private Sub tmrSequencer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSequencer.Tick
        sendNextMsg()
    End Sub

#End Region

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        stopSequence()
        Me.Hide()
    End Sub

    Private Sub frmSequencer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The window is hidden rather than closed, so the single instance held by the main form can
        ' be shown again.
        e.Cancel = True
        stopSequence()
        Me.Hide()
    End Sub

End Class
