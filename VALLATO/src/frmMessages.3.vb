' Runs the message window's header buttons, the search filter, the continuous-send sequence, the
' legend of device types and a per-address message counter. The six filter boxes are switched on
' and off together and key-filtered; every change to them rebuilds the window title from
' createFltString. checkMsg decides which list entries may be sent: the list selection handler
' uses it to set selectedMsg, and btnPlayCont uses it again before setting bSequenceStart.
' tmrSequence then calls the btnPlayMsg handler on each tick while bSequenceStart is true. Closing
' only hides the form after resetFiltroMessaggi, so fields such as MsgCount and selectedMsg stay
' set until the next show.
Partial Public Class frmMessages
    Inherits System.Windows.Forms.Form

#Region "pulsanti intestazione"

    Private Sub btnMinimize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMinimize.Click
        ' Moves and shrinks the form to the stored position and size, then disables this button
        ' and enables Maximize, so only the opposite state change can be clicked.
        Me.Location = minPosW
        Me.Size = minDimW
        btnMinimize.Enabled = False
        btnMaximize.Enabled = True
    End Sub

#End Region


    Private Sub btnPlayCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlayCont.Click
        ' With no accepted selection there is nothing to repeat, so the button does nothing and
        ' keeps its current icon.
        If selectedMsg = "" Then
            Exit Sub
        End If
        ' Works as a toggle: when stopped, it starts only if the selected header passes checkMsg;
        ' when running, it stops with no check. Once started, tmrSequence_Tick does the actual
        ' sending.
        If bSequenceStart = False Then
            If checkMsg(UCase(Microsoft.VisualBasic.Left(selectedMsg, 3))) = False Then
                btnPlayCont.BackgroundImage = My.Resources.PlayCont
                ' A refused header leaves bSequenceStart False, so the timer never sends it. An
                ' orange alert is shown, built from language texts.
                frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(25, 255), frmMainMDI.getLanguageText(113, 255), My.Resources.iAlert, False, False)
            Else
                btnPlayCont.BackgroundImage = My.Resources.StopPlay
                bSequenceStart = True
            End If
        Else
            btnPlayCont.BackgroundImage = My.Resources.PlayCont
            bSequenceStart = False
        End If
    End Sub

    Private Sub btnFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFiltro.Click
        Dim statoBTN As Boolean
        Dim s As String = ""
        ' fltLen's Enabled state drives the other five boxes, so all six are always enabled or
        ' disabled together. Their text is kept when they are disabled, unlike in
        ' resetFiltroMessaggi.
        fltLen.Enabled = Not fltLen.Enabled
        statoBTN = fltLen.Enabled
        fltTyp.Enabled = statoBTN
        fltSend.Enabled = statoBTN
        fltSendAdd.Enabled = statoBTN
        fltDest.Enabled = statoBTN
        fltDestAdd.Enabled = statoBTN
        ' Switching off restores the plain title and hides both legend panels. Switching on shows
        ' the current filter values in the title at once, without waiting for a text change.
        If statoBTN = False Then
            Me.Text = frmMainMDI.getLanguageText(16, 255)
            btnFiltro.ForeColor = Color.Lime
            grpLegendaMsg.Visible = False
            grpLegenda.Visible = False
        Else
            s = createFltString()
            Me.Text = frmMainMDI.getLanguageText(17, 255) & " " & s ' "Filtro di ricerca"
            btnFiltro.ForeColor = Color.Tomato

        End If
    End Sub

    Private Sub fltLen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fltLen.KeyPress
        ' Only digits (48 to 57) and backspace (8) get through; any other key becomes ChrW(0),
        ' which the TextBox ignores. For example, "a" (97) is dropped.
        If Asc(e.KeyChar) < 48 And Asc(e.KeyChar) <> 8 Or Asc(e.KeyChar) > 57 Then e.KeyChar = ChrW(0)
    End Sub

    Private Sub fltTyp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fltSend.KeyPress, fltDest.KeyPress, fltTyp.KeyPress, fltSendAdd.KeyPress, fltDestAdd.KeyPress
        ' One handler serves all five hex filter boxes, so the sender's Name tells which box is
        ' typing.
        Dim tmpText As TextBox = sender
        ' Uppercasing first lets a lowercase "b" pass as "B" (66) through the A to F range check
        ' below.
        e.KeyChar = UCase(e.KeyChar)
        ' Only fltSend also accepts "P"; it skips the hex checks.
        If tmpText.Name = "fltSend" And e.KeyChar = "P" Then
            ' non verifica
        Else
            ' After these two checks the characters left are 0 to 9, A to F and backspace.
            If Asc(e.KeyChar) < 48 And Asc(e.KeyChar) <> 8 Then e.KeyChar = ChrW(0)
            If Asc(e.KeyChar) > 57 And (Asc(e.KeyChar) < 65 Or Asc(e.KeyChar) > 70) Then e.KeyChar = ChrW(0)
        End If
    End Sub

    Private Sub fltLen_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltLen.TextChanged,
        fltTyp.TextChanged, fltSend.TextChanged, fltDest.TextChanged, fltDestAdd.TextChanged, fltSendAdd.TextChanged
        Dim s As String = ""

        ' Only the focused box refreshes its legend highlight, so text set from code in a box
        ' without focus does not redraw the legend.
        If fltSend.Focused Then
            Call fltSendRefresh()
        End If

        If fltTyp.Focused Then
            Call fltTypRefresh()
        End If

        If fltDest.Focused Then
            Call fltsDestRefresh()
        End If

        ' The title is not rebuilt while the form is hidden.
        If Me.Visible = False Then Exit Sub

        ' Once the filter is off, any text change only restores the plain title. This is why
        ' resetFiltroMessaggi disables the boxes before clearing them.
        If fltLen.Enabled = False Then
            Me.Text = frmMainMDI.getLanguageText(16, 255)
            Exit Sub
        End If
        s = createFltString()

        ' The filter summary is shown only after frmMainMDI reports its data loaded.
        If frmMainMDI.bLoadedDB Then
            Me.Text = frmMainMDI.getLanguageText(17, 255) & " " & s ' "Filtro di ricerca"
        End If
    End Sub

    Private Sub tmrSequence_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSequence.Tick
        ' Each tick replays the selected message through the single-send button handler, so the
        ' timer interval sets the repeat rate.
        If bSequenceStart Then
            btnPlayMsg_Click(Me, e)
        Else

            ' While stopped, the tick makes sure the continuous button has an icon and puts it
            ' back if it was cleared.
            If IsNothing(btnPlayCont.BackgroundImage) Then
                btnPlayCont.BackgroundImage = My.Resources.PlayCont
            Else
                If btnPlayCont.BackgroundImage.Equals(My.Resources.PlayCont) Then
                    btnPlayCont.BackgroundImage = My.Resources.StopPlay
                End If
            End If
        End If
    End Sub

    Public Sub addMessage(ByVal add As Integer)
        ' An address outside the array throws IndexOutOfRangeException, and there is no bounds check.
        MsgCount(add) = MsgCount(add) + 1
    End Sub

    Public Sub clearMsgCounter()
        ' Resets entries 0 through 255, one for each value an 8-bit address can take.
        For i As Integer = 0 To 255
            MsgCount(i) = 0
        Next
    End Sub

    Public Function getMsgCount(ByVal add As Integer) As Long
        ' Reads the same array that addMessage increments. Its index range is the same as
        ' addMessage's.
        getMsgCount = MsgCount(add)
    End Function

    Public Sub loadTooltips()
        ' The title and every tooltip come from the language table, so calling this again after
        ' the language changes relabels all of them.
        messagesToolTip.ToolTipTitle = frmMainMDI.getLanguageText(76, 255)
        messagesToolTip.SetToolTip(btnClose, frmMainMDI.getLanguageText(77, 255))  '"Chiudi finestra"
        messagesToolTip.SetToolTip(btnMaximize, frmMainMDI.getLanguageText(78, 255)) '"Mostra in formato esteso"
        messagesToolTip.SetToolTip(btnMinimize, frmMainMDI.getLanguageText(79, 255)) '"Riduci a icona nella barra degli strumenti"
        messagesToolTip.SetToolTip(btnPlayMsg, frmMainMDI.getLanguageText(80, 255)) '"Invia messaggio selezionato"
        ' The continuous button's tooltip joins the single-send text and the sequence text with a
        ' space.
        messagesToolTip.SetToolTip(btnPlayCont, frmMainMDI.getLanguageText(80, 255) & " " & frmMainMDI.getLanguageText(81, 255)) '"Sequenza Continua"
        messagesToolTip.SetToolTip(btnPulisci, frmMainMDI.getLanguageText(82, 255)) '"Cancella la lista dei messaggi visualizzati, senza cancellare i dati già caricati da file"
        messagesToolTip.SetToolTip(btnSaveList, frmMainMDI.getLanguageText(83, 255)) '"Salva lista dei messaggi corrente su file"
        messagesToolTip.SetToolTip(chkMsgCRC, frmMainMDI.getLanguageText(84, 255)) '"Verifica validità CRC"
        messagesToolTip.SetToolTip(chkMsgLen, frmMainMDI.getLanguageText(85, 255)) '"Verifica coerenza lunghezza messaggio"
        messagesToolTip.SetToolTip(lblMsgCRC, frmMainMDI.getLanguageText(86, 255)) '"Doppio Byte Cyclic Redundcy Check"
        messagesToolTip.SetToolTip(lblMsgData, frmMainMDI.getLanguageText(87, 255)) '"Parte dati del messaggio, in formato Ascii se messaggio decodificato, esadecimale se sconosciuto o cifrato"
        messagesToolTip.SetToolTip(lblMsgDest, frmMainMDI.getLanguageText(88, 255)) '"Destinatario messaggio"
        messagesToolTip.SetToolTip(lblMsgSend, frmMainMDI.getLanguageText(89, 255)) '"Mittente messaggio"
        messagesToolTip.SetToolTip(lblMsgDestA, frmMainMDI.getLanguageText(90, 255)) '"Indirizzo esteso destinatario"
        messagesToolTip.SetToolTip(lblMsgSendA, frmMainMDI.getLanguageText(91, 255)) '"Indirizzo esteso mittente"
        messagesToolTip.SetToolTip(lblMsgLen, frmMainMDI.getLanguageText(92, 255)) '"Lunghezza messaggio: D: Corpo messaggio, DPP: CRC, TP: tipo ed indirizzamento esteso"
        messagesToolTip.SetToolTip(lblMsgType, frmMainMDI.getLanguageText(93, 255)) '"Tipo messaggio"
        messagesToolTip.SetToolTip(btnFiltro, frmMainMDI.getLanguageText(94, 255)) '"Abilita/Disabilita ricerca e filtro messaggi"

    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Controlla se il messaggio può essere spedito
    '
    ' parametri: 
    '   sChk -> intestazione del messaggio (es 04A, 07B, ...)
    '
    ' ritorna:
    '   vero se il messaggio può essere trasmesso
    '
    Private Function checkMsg(ByVal sChk As String) As Boolean
        ' Each of the four language entries is padded with three spaces before its first three
        ' characters are taken. This way a text shorter than three characters still compares as a
        ' full header. A header equal to any of the four entries, ignoring case, is refused.
        If sChk = UCase(Microsoft.VisualBasic.Left(frmMainMDI.getLanguageText(39, 0) & "   ", 3)) _
            Or sChk = UCase(Microsoft.VisualBasic.Left(frmMainMDI.getLanguageText(39, 1) & "   ", 3)) _
            Or sChk = UCase(Microsoft.VisualBasic.Left(frmMainMDI.getLanguageText(39, 2) & "   ", 3)) _
            Or sChk = UCase(Microsoft.VisualBasic.Left(frmMainMDI.getLanguageText(39, 3) & "   ", 3)) Then
            checkMsg = False
        Else
            checkMsg = True
        End If
    End Function

    Public Sub sequenceStatus(ByVal stat As Boolean)
        ' Sets the flag and the button icon together, so other code can start or stop the sequence
        ' without the two getting out of step.
        bSequenceStart = stat
        If stat Then
            btnPlayCont.BackgroundImage = My.Resources.StopPlay
        Else
            btnPlayCont.BackgroundImage = My.Resources.PlayCont
        End If
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Creazione filtro di ricerca messaggi
    '
    ' parametri:
    '
    ' ritorna:
    '   stringa con i parametri del filtro da inserire nella titlebar
    Private Function createFltString() As String
        Dim s As String = ""
        ' Only the filled boxes appear, joined with " - ". Length, type and the two extended
        ' addresses are cut or padded to their last two characters: "5" becomes "05", and "123"
        ' becomes "23".
        If fltLen.TextLength > 0 Then
            s = s & frmMainMDI.getLanguageText(96, 255) & ": " & Microsoft.VisualBasic.Right("00" & fltLen.Text, 2)
        End If
        If fltTyp.TextLength > 0 Then
            If s <> "" Then
                s = s & " - "
            End If
            s = s & frmMainMDI.getLanguageText(97, 255) & ": " & Microsoft.VisualBasic.Right("00" & fltTyp.Text, 2)
        End If
        If fltDest.TextLength > 0 Then
            If s <> "" Then
                s = s & " - "
            End If
            ' Destination and sender types keep only their last character, so "A" stays "A" and an
            ' empty box is never reached here.
            s = s & frmMainMDI.getLanguageText(98, 255) & " (" & frmMainMDI.getLanguageText(44, 255) & "): " & Microsoft.VisualBasic.Right("0" & fltDest.Text, 1)
        End If
        If fltSend.TextLength > 0 Then
            If s <> "" Then
                s = s & " - "
            End If
            s = s & frmMainMDI.getLanguageText(99, 255) & " (" & frmMainMDI.getLanguageText(44, 255) & "): " & Microsoft.VisualBasic.Right("0" & fltSend.Text, 1)
        End If
        If fltDestAdd.TextLength > 0 Then
            If s <> "" Then
                s = s & " - "
            End If
            s = s & frmMainMDI.getLanguageText(98, 255) & " (" & frmMainMDI.getLanguageText(101, 255) & "): " & Microsoft.VisualBasic.Right("00" & fltDestAdd.Text, 2)
        End If
        If fltSendAdd.TextLength > 0 Then
            If s <> "" Then
                s = s & " - "
            End If
            s = s & frmMainMDI.getLanguageText(99, 255) & " (" & frmMainMDI.getLanguageText(101, 255) & "): " & Microsoft.VisualBasic.Right("00" & fltSendAdd.Text, 2)
        End If
        createFltString = s
    End Function

    Private Sub btnCloseW_Click(sender As Object, e As EventArgs) Handles btnCloseW.Click
        ' Hides the command panel and clears the filter before hiding, so the next show starts
        ' with no filter.
        grpCommand.Visible = False
        Call resetFiltroMessaggi()
        Me.Hide()
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Inizializzazione filtro di ricerca messaggi
    '
    '
    Private Sub resetFiltroMessaggi()
        Me.Text = frmMainMDI.getLanguageText(16, 255)
        btnFiltro.ForeColor = Color.Lime
        ' The boxes are disabled before their text is cleared. Each clear then fires TextChanged,
        ' which takes the early exit and shows the plain title instead of rebuilding the filter
        ' string.
        fltLen.Enabled = False
        fltLen.Enabled = False
        fltTyp.Enabled = False
        fltSend.Enabled = False
        fltSendAdd.Enabled = False
        fltDest.Enabled = False
        fltDestAdd.Enabled = False
        grpLegendaMsg.Visible = False
        grpLegenda.Visible = False
        fltLen.Text = ""
        fltTyp.Text = ""
        fltDest.Text = ""
        fltDestAdd.Text = ""
        fltSend.Text = ""
        fltSendAdd.Text = ""
    End Sub

    Private Sub lstMsgV_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMsgV.SelectedIndexChanged
        ' A change to an empty selection (for example while the list is being cleared) leaves
        ' selectedMsg as it was.
        If lstMsgV.Items.Count = 0 Or lstMsgV.SelectedItems.Count = 0 Then Exit Sub

        ' A refused header also keeps the previous selectedMsg, so the play buttons go on working
        ' with the last accepted message.
        If checkMsg(UCase(Microsoft.VisualBasic.Left(lstMsgV.SelectedItems.Item(0).Text, 3))) = False Then
            Exit Sub
        End If
        selectedMsg = Trim(lstMsgV.SelectedItems.Item(0).Text)
    End Sub

    Private Sub frmMessages_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close is cancelled and the form hidden instead, so the same instance and its
        ' counters survive to be shown again.
        e.Cancel = True
        Call resetFiltroMessaggi()
        Me.Hide()
    End Sub

#Region "legenda"

    Private Sub fltDest_DoubleClick(sender As Object, e As EventArgs) Handles fltDest.DoubleClick
        ' fltDest and fltSend share grpLegenda, and the two flags record which box opened it. If
        ' fltSend had it open, it is closed first so the toggle below reopens it for fltDest.
        ' Example: sender legend open, double-click destination: hidden, flag cleared, then shown
        ' with flagLgOpenFromFltDest True.
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
        If flagLgOpenFromFltSend Then
            grpLegenda.Visible = False
            flagLgOpenFromFltSend = False
        End If
        grpLegenda.Visible = Not grpLegenda.Visible
        flagLgOpenFromFltDest = Not flagLgOpenFromFltDest
        ' A language value of 1 picks the Italian caption; any other value picks English.
        If frmMainMDI.iLanguage = 1 Then
            grpLegenda.Text = "Selezione tipo dispositivo destinatario"
        Else
            grpLegenda.Text = "Destination device type selection"
        End If
        ' Opening the legend enables fltSend and fltTyp even when the filter is off, then paints
        ' the current destination choice.
        fltSend.Enabled = True
        Call fltsDestRefresh()
    End Sub

    Public Sub fltsDestRefresh()
        ' Each legend row is a lblType label paired with a numbered Label. The row whose character
        ' equals fltDest.Text exactly gets a DarkOrange background with black text; every other
        ' row goes back to transparent with its own text colour. With an empty box, or a value
        ' with no row such as "1" or "F", no row is highlighted.
        If fltDest.Text = "0" Then
            lblType0.BackColor = Color.DarkOrange
            lblType0.ForeColor = Color.Black
            Label7.BackColor = Color.DarkOrange
            Label7.ForeColor = Color.Black
        Else
            lblType0.BackColor = Color.Transparent
            lblType0.ForeColor = Color.Beige
            Label7.BackColor = Color.Transparent
            Label7.ForeColor = Color.Aqua
        End If
        If fltDest.Text = "3" Then
            lblType3.BackColor = Color.DarkOrange
            lblType3.ForeColor = Color.Black
            Label9.BackColor = Color.DarkOrange
            Label9.ForeColor = Color.Black
        Else
            lblType3.BackColor = Color.Transparent
            lblType3.ForeColor = Color.Beige
            Label9.BackColor = Color.Transparent
            Label9.ForeColor = Color.GreenYellow
        End If
        If fltDest.Text = "4" Then
            lblType4.BackColor = Color.DarkOrange
            lblType4.ForeColor = Color.Black
            Label11.BackColor = Color.DarkOrange
            Label11.ForeColor = Color.Black
        Else
            lblType4.BackColor = Color.Transparent
            lblType4.ForeColor = Color.Beige
            Label11.BackColor = Color.Transparent
            Label11.ForeColor = Color.Yellow
        End If
        If fltDest.Text = "5" Then
            lblType5.BackColor = Color.DarkOrange
            lblType5.ForeColor = Color.Black
            Label19.BackColor = Color.DarkOrange
            Label19.ForeColor = Color.Black
        Else
            lblType5.BackColor = Color.Transparent
            lblType5.ForeColor = Color.Beige
            Label19.BackColor = Color.Transparent
            Label19.ForeColor = Color.DeepSkyBlue
        End If
        If fltDest.Text = "6" Then
            lblType6.BackColor = Color.DarkOrange
            lblType6.ForeColor = Color.Black
            Label17.BackColor = Color.DarkOrange
            Label17.ForeColor = Color.Black
        Else
            lblType6.BackColor = Color.Transparent
            lblType6.ForeColor = Color.Beige
            Label17.BackColor = Color.Transparent
            Label17.ForeColor = Color.Orange
        End If
        If fltDest.Text = "7" Then
            lblType7.BackColor = Color.DarkOrange
            lblType7.ForeColor = Color.Black
            Label13.BackColor = Color.DarkOrange
            Label13.ForeColor = Color.Black
        Else
            lblType7.BackColor = Color.Transparent
            lblType7.ForeColor = Color.Beige
            Label13.BackColor = Color.Transparent
            Label13.ForeColor = Color.Lime
        End If
        If fltDest.Text = "8" Then
            lblType8.BackColor = Color.DarkOrange
            lblType8.ForeColor = Color.Black
            Label25.BackColor = Color.DarkOrange
            Label25.ForeColor = Color.Black
        Else
            lblType8.BackColor = Color.Transparent
            lblType8.ForeColor = Color.Beige
            Label25.BackColor = Color.Transparent
            Label25.ForeColor = Color.LightBlue
        End If
        If fltDest.Text = "A" Then
            lblTypeA.BackColor = Color.DarkOrange
            lblTypeA.ForeColor = Color.Black
            Label21.BackColor = Color.DarkOrange
            Label21.ForeColor = Color.Black
        Else
            lblTypeA.BackColor = Color.Transparent
            lblTypeA.ForeColor = Color.Beige
            Label21.BackColor = Color.Transparent
            Label21.ForeColor = Color.Chocolate
        End If
        If fltDest.Text = "B" Then
            lblTypeB.BackColor = Color.DarkOrange
            lblTypeB.ForeColor = Color.Black
            Label31.BackColor = Color.DarkOrange
            Label31.ForeColor = Color.Black
        Else
            lblTypeB.BackColor = Color.Transparent
            lblTypeB.ForeColor = Color.Beige
            Label31.BackColor = Color.Transparent
            Label31.ForeColor = Color.RoyalBlue
        End If
        If fltDest.Text = "C" Then
            lblTypeC.BackColor = Color.DarkOrange
            lblTypeC.ForeColor = Color.Black
            Label8.BackColor = Color.DarkOrange
            Label8.ForeColor = Color.Black
        Else
            lblTypeC.BackColor = Color.Transparent
            lblTypeC.ForeColor = Color.Beige
            Label8.BackColor = Color.Transparent
            Label8.ForeColor = Color.Violet
        End If
        If fltDest.Text = "D" Then
            lblTypeD.BackColor = Color.DarkOrange
            lblTypeD.ForeColor = Color.Black
            Label29.BackColor = Color.DarkOrange
            Label29.ForeColor = Color.Black
        Else
            lblTypeD.BackColor = Color.Transparent
            lblTypeD.ForeColor = Color.Beige
            Label29.BackColor = Color.Transparent
            Label29.ForeColor = Color.Pink
        End If
        If fltDest.Text = "E" Then
            lblTypeE.BackColor = Color.DarkOrange
            lblTypeE.ForeColor = Color.Black
            Label10.BackColor = Color.DarkOrange
            Label10.ForeColor = Color.Black
        Else
            lblTypeE.BackColor = Color.Transparent
            lblTypeE.ForeColor = Color.Beige
            Label10.BackColor = Color.Transparent
            Label10.ForeColor = Color.Red
        End If
    End Sub

    Private Sub fltSend_DoubleClick(sender As Object, e As EventArgs) Handles fltSend.DoubleClick
        ' Mirrors fltDest_DoubleClick with the roles reversed: it closes a legend opened from
        ' fltDest, toggles it for the sender, enables fltDest and fltTyp, and repaints through
        ' fltSendRefresh.
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
        If flagLgOpenFromFltDest Then
            grpLegenda.Visible = False
            flagLgOpenFromFltDest = False
        End If
        grpLegenda.Visible = Not grpLegenda.Visible
        flagLgOpenFromFltSend = Not flagLgOpenFromFltSend
        If frmMainMDI.iLanguage = 1 Then
            grpLegenda.Text = "Selezione tipo dispositivo mittente"
        Else
            grpLegenda.Text = "Trasmitter device type selection"
        End If
        fltDest.Enabled = True
        Call fltSendRefresh()

    End Sub

#End Region

End Class
