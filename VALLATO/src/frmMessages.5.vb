' Drives a message-type legend panel. Double-clicking the type filter toggles the panel, sets its
' caption by language, re-enables the destination and sender filters, and repaints fifteen label
' pairs so that the pair whose code equals fltTyp.Text is highlighted in orange. Each pair is a
' lblMsgN description label and a lblMsgCodeN code label, and the two are always recoloured
' together. Hovering a description label paints its pair blue. Leaving it re-runs the same code
' test as the refresh, so the code-to-pair table exists both in fltTypRefresh and in each
' MouseLeave handler.
Imports Microsoft.Win32
Imports System.Data.OleDb
Partial Public Class frmMessages
    Inherits Form


#Region "Filter codici messaggi"

    'Pulizia messaggi con filtro
    '---------------------------


    '***Codici tipo***
    ' Tyl = Livello = tyl.text e tyl.tag definita come num nascosta (utilizzata per il filtro, il text è Testuale)
    ' Typ = Tipo = typ.text = Testuale, non filtro per la numerica
    ' CodMsg.text = numerica
    ' CodMsg.tag = Testuale
    ' D = Diagnostica
    ' S = Sottoscorta
    ' N = Narrativa
    ' BC = Blocco Collaterale
    ' BI = Blocco Interno Collaterale
    ' AVE.EIT = EIT (doppio click dà descrizione codice)
    ' AVE.OBD = OBD (doppio click dà descrizione codice)
    ' fltDest  e fltSend Arrays name
    ' flg   = arrayflgDest
    ' TypL  = arrayflgTyl
    ' Typ   = arrayflgTyp
    ' CodMsg= arrayflgCodMsg
    ' CodMsg= arrayflgAVE

    Private Sub fltTyp_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles fltTyp.DoubleClick
        ' The panel is toggled, not forced open, so a second double-click hides it again.
        ' Everything after this line runs the same way whether the panel was just shown or just
        ' hidden.
        grpLegendaMsg.Visible = Not grpLegendaMsg.Visible
        ' The general legend panel is forced hidden on every double-click, so the two legend group
        ' boxes are never left visible together by this handler.
        grpLegenda.Visible = False
        ' Both flags are cleared on every double-click, in either toggle direction. Whatever they
        ' held before is lost once the message-type legend has been toggled from the type filter.
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        ' A language value of exactly 1 gives the Italian caption. Any other value, including 0 or
        ' an unset default, falls through to the English caption, so English acts as the fallback.
        If My.Forms.frmMainMDI.iLanguage = 1 Then
            grpLegendaMsg.Text = "Selezione tipo messaggio"
        Else
            grpLegendaMsg.Text = "Message type selection"
        End If

        ' These two filters are re-enabled unconditionally, even when the toggle above has just
        ' hidden the panel. Code that disables them elsewhere is undone by any double-click here.
        fltDest.Enabled = True
        fltSend.Enabled = True
        ' The repaint runs after the toggle and caption update, so the orange highlight matches
        ' the current fltTyp.Text each time the legend is opened. It also clears any blue hover
        ' colouring that a missed MouseLeave may have left behind.
        fltTypRefresh()
    End Sub


    ''' <summary>
    ''' Sets every listed pair to one of two looks: orange background with black text when its code
    ''' matches fltTyp.Text, or transparent background with beige text when it does not. The fifteen
    ''' codes are distinct literals and the text is compared whole, so at most one pair ends up
    ''' orange. Example: a text of "A" highlights lblMsg6 and lblMsgCode6 and resets the other
    ''' fourteen pairs. A text of "", "1" or "02" matches nothing, so every pair is shown plain.
    ''' </summary>
    Public Sub fltTypRefresh()
        Dim tempColor As Color
        ' The test is an exact string comparison against the whole text, so surrounding spaces or
        ' a leading zero stop the match. The pair index is not the code: pair 1 is "2", pair 2 is
        ' "3" and pair 3 is "4".
        If fltTyp.Text = "2" Then
            lblMsg1.BackColor = Color.DarkOrange
            lblMsg1.ForeColor = Color.Black
            lblMsgCode1.BackColor = Color.DarkOrange
            lblMsgCode1.ForeColor = Color.Black
        Else
            lblMsg1.BackColor = Color.Transparent
            lblMsg1.ForeColor = Color.Beige
            lblMsgCode1.BackColor = Color.Transparent
            lblMsgCode1.ForeColor = Color.Beige
        End If
        If fltTyp.Text = "3" Then
            lblMsg2.BackColor = Color.DarkOrange
            lblMsg2.ForeColor = Color.Black
            lblMsgCode2.BackColor = Color.DarkOrange
            lblMsgCode2.ForeColor = Color.Black
        Else
            lblMsg2.BackColor = Color.Transparent
            lblMsg2.ForeColor = Color.Beige
            lblMsgCode2.BackColor = Color.Transparent
            lblMsgCode2.ForeColor = Color.Beige
        End If
        If fltTyp.Text = "4" Then
            lblMsg3.BackColor = Color.DarkOrange
            lblMsg3.ForeColor = Color.Black
            lblMsgCode3.BackColor = Color.DarkOrange
            lblMsgCode3.ForeColor = Color.Black
        Else
            lblMsg3.BackColor = Color.Transparent
            lblMsg3.ForeColor = Color.Beige
            lblMsgCode3.BackColor = Color.Transparent
            lblMsgCode3.ForeColor = Color.Beige
        End If
        ' The codes skip values: after "4" the next pair is "8". A fltTyp.Text of "5", "6" or "7"
        ' therefore highlights nothing.
        If fltTyp.Text = "8" Then
            lblMsg4.BackColor = Color.DarkOrange
            lblMsg4.ForeColor = Color.Black
            lblMsgCode4.BackColor = Color.DarkOrange
            lblMsgCode4.ForeColor = Color.Black
        Else
            lblMsg4.BackColor = Color.Transparent
            lblMsg4.ForeColor = Color.Beige
            lblMsgCode4.BackColor = Color.Transparent
            lblMsgCode4.ForeColor = Color.Beige
        End If
        If fltTyp.Text = "9" Then
            lblMsg5.BackColor = Color.DarkOrange
            lblMsg5.ForeColor = Color.Black
            lblMsgCode5.BackColor = Color.DarkOrange
            lblMsgCode5.ForeColor = Color.Black
        Else
            lblMsg5.BackColor = Color.Transparent
            lblMsg5.ForeColor = Color.Beige
            lblMsgCode5.BackColor = Color.Transparent
            lblMsgCode5.ForeColor = Color.Beige
        End If
        ' From pair 6 to pair 10 the codes are single letters "A" to "E", checked in the same way
        ' as the numeric codes. With a case-sensitive comparison, a lowercase "a" would not light
        ' pair 6.
        If fltTyp.Text = "A" Then
            lblMsg6.BackColor = Color.DarkOrange
            lblMsg6.ForeColor = Color.Black
            lblMsgCode6.BackColor = Color.DarkOrange
            lblMsgCode6.ForeColor = Color.Black
        Else
            lblMsg6.BackColor = Color.Transparent
            lblMsg6.ForeColor = Color.Beige
            lblMsgCode6.BackColor = Color.Transparent
            lblMsgCode6.ForeColor = Color.Beige
        End If
        If fltTyp.Text = "B" Then
            lblMsg7.BackColor = Color.DarkOrange
            lblMsg7.ForeColor = Color.Black
            lblMsgCode7.BackColor = Color.DarkOrange
            lblMsgCode7.ForeColor = Color.Black
        Else
            lblMsg7.BackColor = Color.Transparent
            lblMsg7.ForeColor = Color.Beige
            lblMsgCode7.BackColor = Color.Transparent
            lblMsgCode7.ForeColor = Color.Beige
        End If
        If fltTyp.Text = "C" Then
            lblMsg8.BackColor = Color.DarkOrange
            lblMsg8.ForeColor = Color.Black
            lblMsgCode8.BackColor = Color.DarkOrange
            lblMsgCode8.ForeColor = Color.Black
        Else
            lblMsg8.BackColor = Color.Transparent
            lblMsg8.ForeColor = Color.Beige
            lblMsgCode8.BackColor = Color.Transparent
            lblMsgCode8.ForeColor = Color.Beige
        End If
        If fltTyp.Text = "D" Then
            lblMsg9.BackColor = Color.DarkOrange
            lblMsg9.ForeColor = Color.Black
            lblMsgCode9.BackColor = Color.DarkOrange
            lblMsgCode9.ForeColor = Color.Black
        Else
            lblMsg9.BackColor = Color.Transparent
            lblMsg9.ForeColor = Color.Beige
            lblMsgCode9.BackColor = Color.Transparent
            lblMsgCode9.ForeColor = Color.Beige
        End If
        If fltTyp.Text = "E" Then
            lblMsg10.BackColor = Color.DarkOrange
            lblMsg10.ForeColor = Color.Black
            lblMsgCode10.BackColor = Color.DarkOrange
            lblMsgCode10.ForeColor = Color.Black
        Else
            lblMsg10.BackColor = Color.Transparent
            lblMsg10.ForeColor = Color.Beige
            lblMsgCode10.BackColor = Color.Transparent
            lblMsgCode10.ForeColor = Color.Beige
        End If
        ' Two-character codes start here. "11" lights pair 11, but pair 12 uses "13", pair 13 uses
        ' "17" and pair 14 uses "18", so the index and the code match only at 11.
        If fltTyp.Text = "11" Then
            lblMsg11.BackColor = Color.DarkOrange
            lblMsg11.ForeColor = Color.Black
            lblMsgCode11.BackColor = Color.DarkOrange
            lblMsgCode11.ForeColor = Color.Black
        Else
            lblMsg11.BackColor = Color.Transparent
            lblMsg11.ForeColor = Color.Beige
            lblMsgCode11.BackColor = Color.Transparent
            lblMsgCode11.ForeColor = Color.Beige
        End If
        If fltTyp.Text = "13" Then
            lblMsg12.BackColor = Color.DarkOrange
            lblMsg12.ForeColor = Color.Black
            lblMsgCode12.BackColor = Color.DarkOrange
            lblMsgCode12.ForeColor = Color.Black
        Else
            lblMsg12.BackColor = Color.Transparent
            lblMsg12.ForeColor = Color.Beige
            lblMsgCode12.BackColor = Color.Transparent
            lblMsgCode12.ForeColor = Color.Beige
        End If
        If fltTyp.Text = "17" Then
            lblMsg13.BackColor = Color.DarkOrange
            lblMsg13.ForeColor = Color.Black
            lblMsgCode13.BackColor = Color.DarkOrange
            lblMsgCode13.ForeColor = Color.Black
        Else
            lblMsg13.BackColor = Color.Transparent
            lblMsg13.ForeColor = Color.Beige
            lblMsgCode13.BackColor = Color.Transparent
            lblMsgCode13.ForeColor = Color.Beige
        End If
        If fltTyp.Text = "18" Then
            lblMsg14.BackColor = Color.DarkOrange
            lblMsg14.ForeColor = Color.Black
            lblMsgCode14.BackColor = Color.DarkOrange
            lblMsgCode14.ForeColor = Color.Black
        Else
            lblMsg14.BackColor = Color.Transparent
            lblMsg14.ForeColor = Color.Beige
            lblMsgCode14.BackColor = Color.Transparent
            lblMsgCode14.ForeColor = Color.Beige
        End If
        ' The last pair uses the letter "F", which sits after the two-digit codes even though it
        ' continues the A to E series. Adding a new code means adding a block here and keeping any
        ' hover and leave handling for that pair in step.
        If fltTyp.Text = "F" Then
            lblMsg15.BackColor = Color.DarkOrange
            lblMsg15.ForeColor = Color.Black
            lblMsgCode15.BackColor = Color.DarkOrange
            lblMsgCode15.ForeColor = Color.Black
        Else
            lblMsg15.BackColor = Color.Transparent
            lblMsg15.ForeColor = Color.Beige
            lblMsgCode15.BackColor = Color.Transparent
            lblMsgCode15.ForeColor = Color.Beige
        End If

    End Sub

    ''' <summary>
    ''' Closing goes through a toggle instead of a fixed hide. It does not touch fltDest, fltSend or
    ''' the flags cleared by the double-click handler, so those keep whatever state that handler
    ''' left.
    ''' </summary>
    Private Sub btnCloseLegMsg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseLegMsg.Click
        ' Visibility is toggled rather than set to a fixed value. The result depends on
        ' its state at click time: if the panel is already hidden, this shows it again.
        grpLegendaMsg.Visible = Not grpLegendaMsg.Visible
        ' fltTyp.Enabled is set here and is not touched by fltTyp_DoubleClick, so the type filter
        ' stays enabled after every close and can reopen the legend.
        fltTyp.Enabled = True
    End Sub

    ''' <summary>
    ''' MouseHover in Windows Forms fires after the pointer has rested on the label, not on entry,
    ''' so the blue appears after a short delay. The blue replaces the orange selection colour while
    ''' the pointer stays on the label.
    ''' </summary>
    Private Sub lblMsg1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg1.MouseHover
        lblMsg1.BackColor = Color.DodgerBlue
        lblMsg1.ForeColor = Color.Beige
        lblMsgCode1.BackColor = Color.DodgerBlue
        lblMsgCode1.ForeColor = Color.Beige
        ' The cursor is set on the whole form, not on the label, so the hand shows anywhere on the
        ' form until a MouseLeave handler restores it.
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Only the description label raises these events; the code label beside it is recoloured with
    ''' it but has no hover handling of its own. Moving from lblMsg1 onto lblMsgCode1 fires this
    ''' leave and so drops the blue from both.
    ''' </summary>
    Private Sub lblMsg1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg1.MouseLeave
        ' Same test as the first block of fltTypRefresh. fltTyp.Text is read at leave time, so if
        ' the filter changed while the pointer rested here, the pair takes the new state and not
        ' the one it had before the hover.
        If fltTyp.Text = "2" Then
            lblMsg1.BackColor = Color.DarkOrange
            lblMsg1.ForeColor = Color.Black
            lblMsgCode1.BackColor = Color.DarkOrange
            lblMsgCode1.ForeColor = Color.Black
        Else
            lblMsg1.BackColor = Color.Transparent
            lblMsg1.ForeColor = Color.Beige
            lblMsgCode1.BackColor = Color.Transparent
            lblMsgCode1.ForeColor = Color.Beige
        End If
        ' Resetting the form cursor here undoes the hand set by the hover. If the pointer leaves
        ' one label and rests on another, that label's hover sets the hand again.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same blue hover treatment as pair 1, applied to the pair whose selection code is "3".
    ''' </summary>
    Private Sub lblMsg2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg2.MouseHover
        lblMsg2.BackColor = Color.DodgerBlue
        lblMsg2.ForeColor = Color.Beige
        lblMsgCode2.BackColor = Color.DodgerBlue
        lblMsgCode2.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg2.MouseLeave
        ' Must match the "3" block in fltTypRefresh. If the two disagree, a pair would look
        ' different after a hover than after a refresh.
        If fltTyp.Text = "3" Then
            lblMsg2.BackColor = Color.DarkOrange
            lblMsg2.ForeColor = Color.Black
            lblMsgCode2.BackColor = Color.DarkOrange
            lblMsgCode2.ForeColor = Color.Black
        Else
            lblMsg2.BackColor = Color.Transparent
            lblMsg2.ForeColor = Color.Beige
            lblMsgCode2.BackColor = Color.Transparent
            lblMsgCode2.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg3.MouseHover
        lblMsg3.BackColor = Color.DodgerBlue
        lblMsg3.ForeColor = Color.Beige
        lblMsgCode3.BackColor = Color.DodgerBlue
        lblMsgCode3.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores pair 3 using the code "4", mirroring the refresh so that a hover ends in the same
    ''' look a refresh would produce.
    ''' </summary>
    Private Sub lblMsg3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg3.MouseLeave
        If fltTyp.Text = "4" Then
            lblMsg3.BackColor = Color.DarkOrange
            lblMsg3.ForeColor = Color.Black
            lblMsgCode3.BackColor = Color.DarkOrange
            lblMsgCode3.ForeColor = Color.Black
        Else
            lblMsg3.BackColor = Color.Transparent
            lblMsg3.ForeColor = Color.Beige
            lblMsgCode3.BackColor = Color.Transparent
            lblMsgCode3.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg4.MouseHover
        lblMsg4.BackColor = Color.DodgerBlue
        lblMsg4.ForeColor = Color.Beige
        lblMsgCode4.BackColor = Color.DodgerBlue
        lblMsgCode4.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Pair 4 uses the code "8", not "4". Copying the neighbouring handler without updating this
    ''' literal would link the pair to the wrong type.
    ''' </summary>
    Private Sub lblMsg4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg4.MouseLeave
        If fltTyp.Text = "8" Then
            lblMsg4.BackColor = Color.DarkOrange
            lblMsg4.ForeColor = Color.Black
            lblMsgCode4.BackColor = Color.DarkOrange
            lblMsgCode4.ForeColor = Color.Black
        Else
            lblMsg4.BackColor = Color.Transparent
            lblMsg4.ForeColor = Color.Beige
            lblMsgCode4.BackColor = Color.Transparent
            lblMsgCode4.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg5.MouseHover
        lblMsg5.BackColor = Color.DodgerBlue
        lblMsg5.ForeColor = Color.Beige
        lblMsgCode5.BackColor = Color.DodgerBlue
        lblMsgCode5.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg5.MouseLeave
        ' Pair 5 restores orange only for "9". For any other text, including an empty filter, it
        ' returns to the transparent look.
        If fltTyp.Text = "9" Then
            lblMsg5.BackColor = Color.DarkOrange
            lblMsg5.ForeColor = Color.Black
            lblMsgCode5.BackColor = Color.DarkOrange
            lblMsgCode5.ForeColor = Color.Black
        Else
            lblMsg5.BackColor = Color.Transparent
            lblMsg5.ForeColor = Color.Beige
            lblMsgCode5.BackColor = Color.Transparent
            lblMsgCode5.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg6.MouseHover
        lblMsg6.BackColor = Color.DodgerBlue
        lblMsg6.ForeColor = Color.Beige
        lblMsgCode6.BackColor = Color.DodgerBlue
        lblMsgCode6.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg6.MouseLeave
        ' Letter code for pair 6. It matches only when the whole filter text is exactly "A".
        If fltTyp.Text = "A" Then
            lblMsg6.BackColor = Color.DarkOrange
            lblMsg6.ForeColor = Color.Black
            lblMsgCode6.BackColor = Color.DarkOrange
            lblMsgCode6.ForeColor = Color.Black
        Else
            lblMsg6.BackColor = Color.Transparent
            lblMsg6.ForeColor = Color.Beige
            lblMsgCode6.BackColor = Color.Transparent
            lblMsgCode6.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hovering always paints blue, even on the selected orange pair. The selection stays hidden
    ''' until the pointer leaves this label.
    ''' </summary>
    Private Sub lblMsg7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg7.MouseHover
        lblMsg7.BackColor = Color.DodgerBlue
        lblMsg7.ForeColor = Color.Beige
        lblMsgCode7.BackColor = Color.DodgerBlue
        lblMsgCode7.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg7.MouseLeave
        If fltTyp.Text = "B" Then
            lblMsg7.BackColor = Color.DarkOrange
            lblMsg7.ForeColor = Color.Black
            lblMsgCode7.BackColor = Color.DarkOrange
            lblMsgCode7.ForeColor = Color.Black
        Else
            lblMsg7.BackColor = Color.Transparent
            lblMsg7.ForeColor = Color.Beige
            lblMsgCode7.BackColor = Color.Transparent
            lblMsgCode7.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg8.MouseHover
        lblMsg8.BackColor = Color.DodgerBlue
        lblMsg8.ForeColor = Color.Beige
        lblMsgCode8.BackColor = Color.DodgerBlue
        lblMsgCode8.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg8.MouseLeave
        ' Pair 8 checks "C", in step with the refresh block for lblMsg8.
        If fltTyp.Text = "C" Then
            lblMsg8.BackColor = Color.DarkOrange
            lblMsg8.ForeColor = Color.Black
            lblMsgCode8.BackColor = Color.DarkOrange
            lblMsgCode8.ForeColor = Color.Black
        Else
            lblMsg8.BackColor = Color.Transparent
            lblMsg8.ForeColor = Color.Beige
            lblMsgCode8.BackColor = Color.Transparent
            lblMsgCode8.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg9.MouseHover
        lblMsg9.BackColor = Color.DodgerBlue
        lblMsg9.ForeColor = Color.Beige
        lblMsgCode9.BackColor = Color.DodgerBlue
        lblMsgCode9.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg9.MouseLeave
        ' Pair 9 checks "D", in step with the refresh block for lblMsg9.
        If fltTyp.Text = "D" Then
            lblMsg9.BackColor = Color.DarkOrange
            lblMsg9.ForeColor = Color.Black
            lblMsgCode9.BackColor = Color.DarkOrange
            lblMsgCode9.ForeColor = Color.Black
        Else
            lblMsg9.BackColor = Color.Transparent
            lblMsg9.ForeColor = Color.Beige
            lblMsgCode9.BackColor = Color.Transparent
            lblMsgCode9.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg10_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg10.MouseHover
        lblMsg10.BackColor = Color.DodgerBlue
        lblMsg10.ForeColor = Color.Beige
        lblMsgCode10.BackColor = Color.DodgerBlue
        lblMsgCode10.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg10.MouseLeave
        ' Pair 10 checks "E", the last of the single-letter codes before the two-digit ones.
        If fltTyp.Text = "E" Then
            lblMsg10.BackColor = Color.DarkOrange
            lblMsg10.ForeColor = Color.Black
            lblMsgCode10.BackColor = Color.DarkOrange
            lblMsgCode10.ForeColor = Color.Black
        Else
            lblMsg10.BackColor = Color.Transparent
            lblMsg10.ForeColor = Color.Beige
            lblMsgCode10.BackColor = Color.Transparent
            lblMsgCode10.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg11_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg11.MouseHover
        lblMsg11.BackColor = Color.DodgerBlue
        lblMsg11.ForeColor = Color.Beige
        lblMsgCode11.BackColor = Color.DodgerBlue
        lblMsgCode11.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg11.MouseLeave
        ' Pair 11 is the one place where the label number and the code text coincide.
        If fltTyp.Text = "11" Then
            lblMsg11.BackColor = Color.DarkOrange
            lblMsg11.ForeColor = Color.Black
            lblMsgCode11.BackColor = Color.DarkOrange
            lblMsgCode11.ForeColor = Color.Black
        Else
            lblMsg11.BackColor = Color.Transparent
            lblMsg11.ForeColor = Color.Beige
            lblMsgCode11.BackColor = Color.Transparent
            lblMsgCode11.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg12_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg12.MouseHover
        lblMsg12.BackColor = Color.DodgerBlue
        lblMsg12.ForeColor = Color.Beige
        lblMsgCode12.BackColor = Color.DodgerBlue
        lblMsgCode12.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg12.MouseLeave
        ' Pair 12 restores orange for "13", not "12". A filter text of "12" leaves every pair
        ' plain.
        If fltTyp.Text = "13" Then
            lblMsg12.BackColor = Color.DarkOrange
            lblMsg12.ForeColor = Color.Black
            lblMsgCode12.BackColor = Color.DarkOrange
            lblMsgCode12.ForeColor = Color.Black
        Else
            lblMsg12.BackColor = Color.Transparent
            lblMsg12.ForeColor = Color.Beige
            lblMsgCode12.BackColor = Color.Transparent
            lblMsgCode12.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg13_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg13.MouseHover
        lblMsg13.BackColor = Color.DodgerBlue
        lblMsg13.ForeColor = Color.Beige
        lblMsgCode13.BackColor = Color.DodgerBlue
        lblMsgCode13.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg13.MouseLeave
        ' Pair 13 restores orange for "17". The codes from "14" to "16" have no pair and so light
        ' nothing.
        If fltTyp.Text = "17" Then
            lblMsg13.BackColor = Color.DarkOrange
            lblMsg13.ForeColor = Color.Black
            lblMsgCode13.BackColor = Color.DarkOrange
            lblMsgCode13.ForeColor = Color.Black
        Else
            lblMsg13.BackColor = Color.Transparent
            lblMsg13.ForeColor = Color.Beige
            lblMsgCode13.BackColor = Color.Transparent
            lblMsgCode13.ForeColor = Color.Beige
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lblMsg14_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg14.MouseHover
        lblMsg14.BackColor = Color.DodgerBlue
        lblMsg14.ForeColor = Color.Beige
        lblMsgCode14.BackColor = Color.DodgerBlue
        lblMsgCode14.ForeColor = Color.Beige
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lblMsg14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblMsg14.MouseLeave
        ' Pair 14 restores orange for "18". This is the last hover pair; pair 15, code "F", is set
        ' only through fltTypRefresh.
        If fltTyp.Text = "18" Then
            lblMsg14.BackColor = Color.DarkOrange
            lblMsg14.ForeColor = Color.Black
            lblMsgCode14.BackColor = Color.DarkOrange
            lblMsgCode14.ForeColor = Color.Black
        Else
            lblMsg14.BackColor = Color.Transparent
            lblMsg14.ForeColor = Color.Beige
            lblMsgCode14.BackColor = Color.Transparent
            lblMsgCode14.ForeColor = Color.Beige
        End If
        ' Ends the hover cycle for the last handled pair by returning the form to the default
        ' cursor, as each leave handler here does.
        Me.Cursor = Cursors.Default
    End Sub

#End Region '------------------ Filter codici messaggi ---------------------

End Class
