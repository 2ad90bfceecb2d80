' Implements the message-list window: it decodes a selected hex message line into its header
' fields, length and checksum, saves the list plus per-type counts to a text file, and resends the
' selected message through frmMainMDI's serial write routine. Message lines are two-digit hex
' bytes separated by single spaces, so byte n starts at character 3n-2 and a line of L characters
' holds (L+1)\3 bytes. Window sizes and positions are set in Load and used later by the resize
' buttons. The same hex-digit conversion (Asc minus Asc("0"), minus 7 more above 9) is repeated in
' several handlers, so it maps only '0'-'9' and 'A'-'F'.
Imports System.ComponentModel

Partial Public Class frmMessages

    Inherits Form


#Region "Private Declarations"

#End Region

#Region "Public Function"
    ''' <summary>
    ''' Returns the current selectedMsg text, for callers outside this form.
    ''' </summary>
    Public Function getSelection() As String
        Return selectedMsg.ToString
    End Function
#End Region


#Region "Events"
    Private Sub frmMessages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the device-type table into the dataset before the window geometry is recorded.
        Me.TipoDispositiviTableAdapter.Fill(Me.AveBusDataSet.TipoDispositivi)
        'save min size of window
        minDimW.Height = 248
        minDimW.Width = 621
        'save max size
        maxDimW.Height = 593
        maxDimW.Width = 621
        'save pos of windows
        minPosW = Me.Location
        ' Both positions start at the load location; the expanded one is then pinned to Y = 52.
        maxPosW = Me.Location
        maxPosW.Y = 52 'title claim 18 point

        ' A failed fill is reported in a message box and loading continues, so tooltips and the
        ' sequence flag are still set.
        Try
            Me.TipoDispositiviTableAdapter.Fill(Me.AveBusDataSet.TipoDispositivi)
        Catch ex1 As Exception
            frmMainMDI.newMsgBox(Color.Brown, frmMainMDI.getLanguageText(25, 255), _
                                 frmMainMDI.getLanguageText(24, 255) & " " & ex1.Message.ToString, My.Resources.iCancel)
        End Try
        loadTooltips()
        bSequenceStart = False

    End Sub


    ''' <summary>
    ''' Hides rather than closes the form, so the list and counters survive; any running play
    ''' sequence is stopped and the play button shows its idle image again.
    ''' </summary>
    Private Sub frmMessages_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDoubleClick
        bSequenceStart = False
        btnPlayCont.BackgroundImage = My.Resources.PlayCont
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Pressing H decodes the selected line into the details panel; lstMsgV_KeyUp hides it again,
    ''' so the details stay visible only while the key is held.
    ''' </summary>
    Private Sub lstMsgV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lstMsgV.KeyPress
        Dim i, j, k, t, m As Integer
        Dim Mess As String
        Dim MsgLen As Integer
        If UCase(e.KeyChar) = "H" Then            'Show/Hide DISPLAY CHANGE (FLAG='L') flag
            If lstMsgV.SelectedIndices.Count = 0 Then
                Exit Sub
            End If
            ' Lines shorter than 20 characters cannot hold the fixed header fields read below.
            If Len(lstMsgV.SelectedItems.Item(0).Text) < 20 Then
                Exit Sub
            End If
            ' Lines whose first three characters match any of the four language texts 39,0 to 39,3
            ' are not decoded; padding with three spaces lets a short text still give a
            ' 3-character prefix.
            If UCase(Microsoft.VisualBasic.Left(lstMsgV.SelectedItems.Item(0).Text, 3)) = _
                UCase(Microsoft.VisualBasic.Left(frmMainMDI.getLanguageText(39, 0) & "   ", 3)) Then
                Exit Sub   'Plant not display BRALANOR Message
            End If
            If UCase(Microsoft.VisualBasic.Left(lstMsgV.SelectedItems.Item(0).Text, 3)) = _
                UCase(Microsoft.VisualBasic.Left(frmMainMDI.getLanguageText(39, 1) & "   ", 3)) Then
                Exit Sub   'Mobile not display BRALANOR Message
            End If
            If UCase(Microsoft.VisualBasic.Left(lstMsgV.SelectedItems.Item(0).Text, 3)) = _
                UCase(Microsoft.VisualBasic.Left(frmMainMDI.getLanguageText(39, 2) & "   ", 3)) Then
                Exit Sub   'Hand Held not display BRALANOR Message
            End If
            If UCase(Microsoft.VisualBasic.Left(lstMsgV.SelectedItems.Item(0).Text, 3)) = _
                UCase(Microsoft.VisualBasic.Left(frmMainMDI.getLanguageText(39, 3) & "   ", 3)) Then
                Exit Sub   'Others not display BRALANOR Message
            End If
            'stop finestra comando
            If grpCommand.Visible Then
                grpCommand.Visible = False
            End If
            Mess = Trim(lstMsgV.SelectedItems.Item(0).Text)
            ' Flag bits of the second byte (characters 4-5): bit 7 is EXT, bits 5 and 6 are L0 and
            ' L1; R0-R2 are bits 0-2 of the first byte's low digit. Any nonzero And result
            ' converts to True.
            chkEXT.Checked = (Integer.Parse(Mid(Mess, 4, 2), System.Globalization.NumberStyles.AllowHexSpecifier) And &H80)
            chkR0.Checked = (Integer.Parse(Mid(Mess, 2, 1), System.Globalization.NumberStyles.AllowHexSpecifier) And &H1)
            chkR1.Checked = (Integer.Parse(Mid(Mess, 2, 1), System.Globalization.NumberStyles.AllowHexSpecifier) And &H2)
            chkR2.Checked = (Integer.Parse(Mid(Mess, 2, 1), System.Globalization.NumberStyles.AllowHexSpecifier) And &H4)
            chkL0.Checked = (Integer.Parse(Mid(Mess, 4, 2), System.Globalization.NumberStyles.AllowHexSpecifier) And &H20)
            chkL1.Checked = (Integer.Parse(Mid(Mess, 4, 2), System.Globalization.NumberStyles.AllowHexSpecifier) And &H40)

            ' Message type is the first byte divided by 8: for "A3", j = 10 and k = 3, giving 163
            ' \ 8 = 20, shown as "14".
            j = Asc(Microsoft.VisualBasic.Mid(Mess, 1, 1)) - Asc("0")
            If j > 9 Then j -= 7
            k = Asc(Microsoft.VisualBasic.Mid(Mess, 2, 1)) - Asc("0")
            If k > 9 Then k -= 7
            lblMsgType.Text = Microsoft.VisualBasic.Right("00" & Hex((j * 16 + k) \ 8), 2)

            ' Destination and sender addresses are the third and fourth bytes, copied as text.
            lblMsgDestA.Text = Microsoft.VisualBasic.Mid(Mess, 7, 2)
            lblMsgSendA.Text = Microsoft.VisualBasic.Mid(Mess, 10, 2)

            j = Asc(Microsoft.VisualBasic.Mid(Mess, 13, 1)) - Asc("0")
            If j > 9 Then j -= 7
            k = Asc(Microsoft.VisualBasic.Mid(Mess, 14, 1)) - Asc("0")
            If k > 9 Then k -= 7
            i = Asc(Microsoft.VisualBasic.Mid(Mess, 4, 1)) - Asc("0")
            If i > 9 Then i -= 7
            ' Destination and sender each take one hex digit of the fifth byte (characters 13 and
            ' 14).
            lblMsgDest.Text = Microsoft.VisualBasic.Right("00" & Hex(j), 2)
            lblMsgSend.Text = Microsoft.VisualBasic.Right("00" & Hex(k), 2)

            ' Declared length is the low 5 bits of the second byte plus one: "25" gives 37 And 31
            ' = 5, so 6, which must equal the line's real byte count for chkMsgLen to be checked.
            j = Asc(Microsoft.VisualBasic.Mid(Mess, 4, 1)) - Asc("0")
            If j > 9 Then j -= 7
            k = Asc(Microsoft.VisualBasic.Mid(Mess, 5, 1)) - Asc("0")
            If k > 9 Then k -= 7
            i = (j * 16 + k)
            i = CInt(i And &H1F)
            i += 1
            If i = (Len(Mess) + 1) \ 3 Then
                chkMsgLen.Checked = True
            Else
                chkMsgLen.Checked = False
            End If
            lblMsgLen.Text = Microsoft.VisualBasic.Right("00" & CStr(i), 2)
            '---------- CRC Value -----------------------
            i = Len(Mess) - 4
            ' The last five characters are the two checksum bytes with their separating space.
            lblMsgCRC.Text = Microsoft.VisualBasic.Right(Mess, 5)
            'CRC FOUND -----------------------------------
            '------- Compute CRC from Mess line -----------
            j = Asc(Microsoft.VisualBasic.Mid(Mess, Len(Mess) - 4, 1)) - Asc("0")
            If j > 9 Then j -= 7
            k = Asc(Microsoft.VisualBasic.Mid(Mess, Len(Mess) - 3, 1)) - Asc("0")
            If k > 9 Then k -= 7
            i = (j * 16 + k)
            i *= 256
            j = Asc(Microsoft.VisualBasic.Mid(Mess, Len(Mess) - 1, 1)) - Asc("0")
            If j > 9 Then j -= 7
            k = Asc(Microsoft.VisualBasic.Mid(Mess, Len(Mess), 1)) - Asc("0")
            If k > 9 Then k -= 7
            i += (j * 16 + k)  'Value CRC from message

            ' The computed checksum sums 255 minus each byte over every byte except the last two,
            ' then subtracts that sum from 65535: bytes 01 02 give 254 + 253 = 507, and 65535 -
            ' 507 = 65028 (FE04).
            t = 0
            MsgLen = Len(Mess) - 6
            For m = 1 To MsgLen Step 3
                j = Asc(Microsoft.VisualBasic.Mid(Mess, m, 1)) - Asc("0")
                If j > 9 Then j -= 7
                k = Asc(Microsoft.VisualBasic.Mid(Mess, m + 1, 1)) - Asc("0")
                If k > 9 Then k -= 7
                t += (255 - (j * 16 + k))
            Next m

            t = 65535 - t   'Calculate CRC From Message
            If t = i Then
                chkMsgCRC.Checked = True
            Else
                chkMsgCRC.Checked = False
            End If

            ' A line under 22 characters has fewer than 7 bytes and no data field, so the
            ' localized "none" text is shown.
            If Len(Mess) < 22 Then
                lblMsgData.Text = frmMainMDI.getLanguageText(105)  'NESSUNO
            Else
                ' Data runs from the sixth byte (character 16) for n - 7 bytes of an n-byte line,
                ' ending at the third-from-last byte, just before the checksum.
                lblMsgData.Text = Trim(Microsoft.VisualBasic.Mid(Mess, 16, ((((Len(Mess) + 1) \ 3) - 7) * 3)))
            End If
            grpDetails.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Any key release closes the details panel opened by the H key press.
    ''' </summary>
    Private Sub lstMsgV_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstMsgV.KeyUp
        If grpDetails.Visible = True Then
            grpDetails.Visible = False
        End If
    End Sub

    Private Sub lstMsgV_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstMsgV.MouseDoubleClick
        grpCommand.Visible = True
    End Sub

    ''' <summary>
    ''' Clearing the list also resets the per-type counters that dlgSaveRpt_FileOk reports.
    ''' </summary>
    Private Sub btnPulisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPulisci.Click
        lstMsgV.Items.Clear()
        clearMsgCounter()
    End Sub

    ''' <summary>
    ''' Hides the command and legend panels, clears both legend-origin flags and blanks the filter
    ''' fields.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        grpCommand.Visible = False
        grpLegenda.Visible = False
        grpLegendaMsg.Visible = False
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        ' The sender, destination and type filters take the enabled state of the length filter.
        fltSend.Enabled = fltLen.Enabled
        fltDest.Enabled = fltLen.Enabled
        fltTyp.Enabled = fltLen.Enabled
        '########## Sbianca campi Flag == "L" ############
        fltLen.Text = ""
        fltTyp.Text = ""
        fltDest.Text = ""
        fltDestAdd.Text = ""
        fltSend.Text = ""
        fltSendAdd.Text = ""
    End Sub
    ''' <summary>
    ''' Returns the collapsed (minimum) window size recorded in Load.
    ''' </summary>
    Public Function getWinDimension() As Size
        Return minDimW
    End Function

    Private Sub btnSaveList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveList.Click
        ' An empty list is not saved; a warning is shown and no dialog opens, so dlgSaveRpt_FileOk
        ' runs only when there is something to write.
        If lstMsgV.Items.Count = 0 Then
            '$$IDS_Elenco_messaggi Elenco messaggi
            '$$IDS_Non_vi_sono_messaggi_da_salvare Non vi sono messaggi da salvare!
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(107), frmMainMDI.getLanguageText(108), My.Resources.iAlert)
        Else
            dlgSaveRpt.InitialDirectory = My.Application.Info.DirectoryPath()
            dlgSaveRpt.FileName = "*.txt"
            '$$IDS_Files_di_testo_TXT Files di testo (*.txt)
            dlgSaveRpt.Filter = frmMainMDI.getLanguageText(109) & "|*.txt"
            dlgSaveRpt.ShowDialog(Me)
        End If
    End Sub

    ''' <summary>
    ''' Writes the report after the user confirms a file name in the save dialog.
    ''' </summary>
    Private Sub dlgSaveRpt_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dlgSaveRpt.FileOk
        Dim flagClosed As Boolean
        Dim j, i, k, t, m As Integer
        Dim msgNum As Long
        Dim linea, line1, Linea2, lineaSep, lineaHead As String
        Dim sPort As Integer

        '+++++ Verify port ++++++++++++++++
        If frmMainMDI.connectType = 1 Then
            sPort = 1
            flagClosed = frmMainMDI.BRALANOR232_IsOpen()
            If flagClosed Then frmMainMDI.BRALANOR232_ClosePort()
        ElseIf frmMainMDI.connectType = 2 Then
            sPort = 2
        End If
        i = FreeFile()
        line1 = "----------------------------------------------------------------------"
        Try
            FileOpen(i, dlgSaveRpt.FileName, OpenMode.Output)
            PrintLine(i, line1)
            linea = frmMainMDI.getLanguageText(109) + " - " + _
                    frmMainMDI.getLanguageText(110) + ": " + _
                    Now.ToString
            ' Titles are centred in a 70-column line by padding with half the leftover width.
            linea = Space((70 - Len(linea)) \ 2) + linea
            PrintLine(i, linea)
            PrintLine(i, line1)
            For j = 0 To (lstMsgV.Items.Count - 1)
                linea = lstMsgV.Items.Item(j).Text
                PrintLine(i, linea)
            Next j
            PrintLine(i, line1)
            ' k keeps the number of list lines written, since j ends at Items.Count; the final
            ' notice shows half of it.
            k = j
            linea = "                          "
            PrintLine(i, linea)
            PrintLine(i, line1)
            '$$IDS_Legenda_messaggi , $$IDS_Statistica_incidenza_tipi_msg
            linea = frmMainMDI.getLanguageText(111)
            linea = Space((70 - Len(linea)) \ 2) + linea
            PrintLine(i, linea)
            PrintLine(i, line1)

            '$$IDS_Tipo_messaggio, $$IDS_Nr_di_messaggi
            '------------------- Stampa header tabelle --------------------
            lineaHead = "| " + frmMainMDI.getLanguageText(101) + " |"
            ' Column widths come from the localized headers: m and t are the inner widths of the
            ' type and count columns, and the border line is cut from line1 to match them.
            m = Len(lineaHead) - 2
            linea = "+" + Microsoft.VisualBasic.Left(line1, Len(lineaHead) - 2) + "+"
            Linea2 = " " + frmMainMDI.getLanguageText(112) + " |"
            t = Len(Linea2) - 1
            linea += Microsoft.VisualBasic.Left(line1, Len(Linea2) - 1) + "+"
            lineaSep = linea

            lineaHead += Linea2
            PrintLine(i, lineaSep)
            PrintLine(i, lineaHead)
            PrintLine(i, lineaSep)
            '------------------------------------------------
            For j = 0 To 255
                msgNum = getMsgCount(j)
                If msgNum > 0 Then
                    linea = "$" + Microsoft.VisualBasic.Right("00" + Trim(Hex(j)), 2) + " "
                    lineaHead = "|" + Space(m - Len(linea)) + linea + "|"
                    linea = Trim(CStr(msgNum)) + " "
                    Linea2 = Space(t - Len(linea)) + linea + "|"
                    linea = lineaHead + Linea2
                    PrintLine(i, linea)
                End If
            Next j
            PrintLine(i, lineaSep)
            FileClose(i)
            My.Application.DoEvents()

            frmMainMDI.newMsgBox(Color.SteelBlue, frmMainMDI.getLanguageText(31), _
                             frmMainMDI.getLanguageText(115) & " " + dlgSaveRpt.FileName + " " + _
                             frmMainMDI.getLanguageText(116) + vbCrLf + _
                                 frmMainMDI.getLanguageText(117) + " " + CStr(k \ 2) + " " + _
                                 frmMainMDI.getLanguageText(118) _
                                 , My.Resources.Info)
        Catch ex As Exception
            ' On any write error the file handle is closed before the error message is shown; the
            ' port is still reopened afterwards.
            FileClose(i)
            frmMainMDI.newMsgBox(Color.Brown, frmMainMDI.getLanguageText(25), _
                                frmMainMDI.getLanguageText(114) + " " + frmMainMDI.getLanguageText(24) + " " + ex.Message.ToString, My.Resources.Info)
        End Try
        If sPort = 1 And flagClosed Then
            frmMainMDI.BRALANOR232_OpenPort(Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Resends the selected message after checking its first three characters with checkMsg; an
    ''' invalid message also ends any running play sequence.
    ''' </summary>
    Private Sub btnPlayMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlayMsg.Click
        Dim i As Integer
        Dim number, number2 As Byte
        Dim strMSG As String
        Dim msgData(32) As Byte


        If selectedMsg = "" Then
            Exit Sub
        End If
        strMSG = Trim(selectedMsg)
        If Not checkMsg(UCase(Microsoft.VisualBasic.Left(selectedMsg, 3))) Then
            '$$IDS_Formato_messaggio_non_valido  Formato messaggio non valido!
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(25), frmMainMDI.getLanguageText(113), My.Resources.iAlert)
            If bSequenceStart Then
                Dim Mess As EventArgs = Nothing
                bSequenceStart = False
            End If
            Exit Sub
        End If

        '-------- Converto il testo in valore esadecimale invertito -----------
        For i = 1 To Len(strMSG) Step 3
            number = Asc(Microsoft.VisualBasic.Mid(strMSG, i, 1)) - Asc("0")
            If number > 9 Then number -= 7
            number = number * 16
            number2 = Asc(Microsoft.VisualBasic.Mid(strMSG, i + 1, 1)) - Asc("0")
            If number2 > 9 Then number2 -= 7
            number = number + number2
            number = Not (number)
            msgData(i \ 3) = number
        Next i

        ' The byte count passed to the write call is (Len + 1) / 3, the number of hex pairs in the
        ' line.
        frmMainMDI.BRALANOR232_Write(msgData, 0, CInt((Len(strMSG) + 1) / 3), False, True)

    End Sub
    ''' <summary>
    ''' Moves the window to the expanded position and size from Load, then enables only the opposite
    ''' resize button.
    ''' </summary>
    Private Sub btnMaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaximize.Click

        Me.Location = maxPosW
        Me.Size = maxDimW
        btnMinimize.Enabled = True
        btnMaximize.Enabled = False
    End Sub

#End Region

End Class
