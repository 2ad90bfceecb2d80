' Decides whether the current AveMsg message passes the filter fields on the messages form, and
' switches the interface language from the menu. checkFiltriAttivi reads AveMsg.msgString and
' msgLen against the fields and returns a pass/fail flag. EngMnu_Click is shared by the five
' language menu items: it stores the chosen index in iLanguage and then resets some controls on
' the modules form.
Partial Public Class frmMainMDI
    Inherits System.Windows.Forms.Form

#Region "  Dichiarazione Costanti / Variabili"

    ''' <summary>
    ''' Returns True to let the message through. Filtering is off while fltLen is disabled. A sender
    ''' filter of "P" overrides every other field. Otherwise all non-empty fields must match.
    ''' </summary>
    Private Function checkFiltriAttivi() As Boolean
        Dim salta As Boolean
        Dim strFiltro, strValoreFiltro As String
        Dim valoreBinarioFiltro As Integer
        If Not (messages.fltLen.Enabled) Then
            checkFiltriAttivi = True
            Exit Function
        End If
        ' eventuale passaggio dell'intero "68" indifferentemente a tutto quello che ho configurato di filtri
        If messages.fltSend.Text = "P" Then
            checkFiltriAttivi = (Strings.Left(AveMsg.msgString, 2) = PARAMETERS_FRAME)
            Exit Function
        End If
        ' Starts as a pass; each check below can only clear it, never restore it.
        salta = True
        If ((messages.fltLen.Text <> "") And Not (AveMsg.msgLen = Val(messages.fltLen.Text))) Then
            salta = False
        End If
        If (messages.fltTyp.Text <> "") Then
            ' The type is the first byte shifted right by 3. For example, "A8" = 168 becomes 21,
            ' which Hex turns into "15". If msgString does not start with two hex digits,
            ' Integer.Parse throws.
            valoreBinarioFiltro = CInt(Integer.Parse(Mid(AveMsg.msgString, 1, 2), Globalization.NumberStyles.AllowHexSpecifier) >> 3)
            ' Both sides are left-padded to two characters, so a filter of "5" matches a computed
            ' "05".
            strValoreFiltro = Strings.Right("00" + Hex(valoreBinarioFiltro), 2)
            strFiltro = Strings.Right("00" + messages.fltTyp.Text, 2)
            If strFiltro <> strValoreFiltro Then
                salta = False
            End If
        End If
        ' Mid is 1-based: character 10 is compared with fltSend, character 9 with fltDest,
        ' characters 7-8 with fltSendAdd and characters 5-6 with fltDestAdd.
        If ((messages.fltSend.Text <> "") And Not (Mid(AveMsg.msgString, 10, 1) = messages.fltSend.Text)) Then
            salta = False
        End If
        If ((messages.fltDest.Text <> "") And Not (Mid(AveMsg.msgString, 9, 1) = messages.fltDest.Text)) Then
            salta = False
        End If
        If ((messages.fltSendAdd.Text <> "") And Not (Mid(AveMsg.msgString, 7, 2) = messages.fltSendAdd.Text)) Then
            salta = False
        End If
        If ((messages.fltDestAdd.Text <> "") And Not (Mid(AveMsg.msgString, 5, 2) = messages.fltDestAdd.Text)) Then
            salta = False
        End If
        If ((messages.fltLen.Text <> "") And Not (AveMsg.msgLen = Val(messages.fltLen.Text))) Then
            salta = False
        End If
        checkFiltriAttivi = salta
    End Function

#End Region

    ''' <summary>
    ''' Clicking an already-checked item does nothing. Otherwise iLanguage gets 1 to 5 in menu
    ''' order, and only the clicked item stays checked.
    ''' </summary>
    Private Sub EngMnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItaMnu.Click, EngMnu.Click, _
    TerzaLinguaMnu.Click, QuartaLinguaMnu.Click, QuintaLinguaMnu.Click
        Dim tsmCur As ToolStripMenuItem

        tsmCur = CType(sender, ToolStripMenuItem)
        If tsmCur.Checked Then Exit Sub
        Select Case tsmCur.Name
            Case "ItaMnu"
                iLanguage = 1
                ItaMnu.Checked = True
                EngMnu.Checked = False
                TerzaLinguaMnu.Checked = False
                QuartaLinguaMnu.Checked = False
                QuintaLinguaMnu.Checked = False
            Case "EngMnu"
                iLanguage = 2
                ItaMnu.Checked = False
                EngMnu.Checked = True
                TerzaLinguaMnu.Checked = False
                QuartaLinguaMnu.Checked = False
                QuintaLinguaMnu.Checked = False
            Case "TerzaLinguaMnu"
                iLanguage = 3
                ItaMnu.Checked = False
                EngMnu.Checked = False
                TerzaLinguaMnu.Checked = True
                QuartaLinguaMnu.Checked = False
                QuintaLinguaMnu.Checked = False
            Case "QuartaLinguaMnu"
                iLanguage = 4
                ItaMnu.Checked = False
                EngMnu.Checked = False
                TerzaLinguaMnu.Checked = False
                QuartaLinguaMnu.Checked = True
                QuintaLinguaMnu.Checked = False
            Case "QuintaLinguaMnu"
                iLanguage = 5
                ItaMnu.Checked = False
                EngMnu.Checked = False
                TerzaLinguaMnu.Checked = False
                QuartaLinguaMnu.Checked = False
                QuintaLinguaMnu.Checked = True
        End Select
        ' These calls run after iLanguage is set, so they see the new value.
        updateLanguage(True)
        setControlText()
        ' On the modules form, both programming groups are hidden and dgwPanels is re-enabled
        ' after every language change.
        modules.grpEsitoPrg.Visible = False
        modules.grpProgrammazione.Visible = False
        modules.dgwPanels.Enabled = True
    End Sub

End Class
