' Manages a legend panel (grpLegenda) of message type codes: 0, 3, 4, 5, 6, 7, 8, A, B, C, D and
' E, each shown as a pair of labels (a lblType label and a numbered Label). fltSendRefresh paints
' the pair whose code equals fltSend.Text in DarkOrange on Black and returns every other pair to
' its own default colours. Picking an entry writes its code into whichever filter box the two
' flags name, then closes the legend, clears both flags and re-enables both boxes. Hover and leave
' handlers give a temporary DodgerBlue highlight and hand cursor, then restore the selected or
' default look.
Partial Public Class frmMessages
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the highlight for all twelve legend entries from fltSend.Text alone; fltDest is
    ''' not consulted here. Each code has its own If block, so a text that is one of the codes
    ''' lights exactly one pair, and any other text (empty, " 5", "a" under the default binary
    ''' Option Compare, or "1") lights none. For example, with fltSend.Text = "5" only lblType5 and
    ''' Label19 turn DarkOrange/Black, Label19 being the one that otherwise shows DeepSkyBlue.
    ''' </summary>
    Public Sub fltSendRefresh()

        'fltSend = flt Mittente
        If (fltSend.Text = "0") Then
            ' Selected look: the same DarkOrange background and Black text is used for every code,
            ' so the selection is told apart by position, not by colour.
            lblType0.BackColor = Color.DarkOrange
            lblType0.ForeColor = Color.Black

            Label7.BackColor = Color.DarkOrange
            Label7.ForeColor = Color.Black
        Else
            ' Unselected look: lblType labels always go back to Beige on Transparent, while the
            ' paired numbered Label gets a colour unique to its code (Aqua for 0). These reset
            ' colours must stay identical to the ones in the matching MouseLeave handler, or an
            ' entry would look different depending on which path last repainted it.
            lblType0.BackColor = Color.Transparent
            lblType0.ForeColor = Color.Beige

            Label7.BackColor = Color.Transparent
            Label7.ForeColor = Color.Aqua
        End If

        ' The blocks do not use ElseIf; every block runs so that a previously highlighted pair is
        ' always repainted back to its default when the code changes.
        If (fltSend.Text = "3") Then
            lblType3.BackColor = Color.DarkOrange
            lblType3.ForeColor = Color.Black

            Label9.BackColor = Color.DarkOrange
            Label9.ForeColor = Color.Black
        Else
            ' Default for code 3 is GreenYellow on the paired label.
            lblType3.BackColor = Color.Transparent
            lblType3.ForeColor = Color.Beige

            Label9.BackColor = Color.Transparent
            Label9.ForeColor = Color.GreenYellow
        End If

        If (fltSend.Text = "4") Then
            lblType4.BackColor = Color.DarkOrange
            lblType4.ForeColor = Color.Black

            Label11.BackColor = Color.DarkOrange
            Label11.ForeColor = Color.Black
        Else
            ' Default for code 4 is Yellow on the paired label.
            lblType4.BackColor = Color.Transparent
            lblType4.ForeColor = Color.Beige

            Label11.BackColor = Color.Transparent
            Label11.ForeColor = Color.Yellow
        End If

        If (fltSend.Text = "5") Then
            lblType5.BackColor = Color.DarkOrange
            lblType5.ForeColor = Color.Black

            Label19.BackColor = Color.DarkOrange
            Label19.ForeColor = Color.Black
        Else
            ' Default for code 5 is DeepSkyBlue on the paired label.
            lblType5.BackColor = Color.Transparent
            lblType5.ForeColor = Color.Beige

            Label19.BackColor = Color.Transparent
            Label19.ForeColor = Color.DeepSkyBlue
        End If

        If (fltSend.Text = "6") Then
            lblType6.BackColor = Color.DarkOrange
            lblType6.ForeColor = Color.Black

            Label17.BackColor = Color.DarkOrange
            Label17.ForeColor = Color.Black
        Else
            ' Default for code 6 is Orange on the paired label.
            lblType6.BackColor = Color.Transparent
            lblType6.ForeColor = Color.Beige

            Label17.BackColor = Color.Transparent
            Label17.ForeColor = Color.Orange
        End If

        If (fltSend.Text = "7") Then
            lblType7.BackColor = Color.DarkOrange
            lblType7.ForeColor = Color.Black

            Label13.BackColor = Color.DarkOrange
            Label13.ForeColor = Color.Black
        Else
            ' Default for code 7 is Lime on the paired label.
            lblType7.BackColor = Color.Transparent
            lblType7.ForeColor = Color.Beige

            Label13.BackColor = Color.Transparent
            Label13.ForeColor = Color.Lime
        End If

        If (fltSend.Text = "8") Then
            lblType8.BackColor = Color.DarkOrange
            lblType8.ForeColor = Color.Black

            Label25.BackColor = Color.DarkOrange
            Label25.ForeColor = Color.Black
        Else
            ' Default for code 8 is LightBlue on the paired label.
            lblType8.BackColor = Color.Transparent
            lblType8.ForeColor = Color.Beige

            Label25.BackColor = Color.Transparent
            Label25.ForeColor = Color.LightBlue
        End If

        ' Letter codes follow the digit codes; the comparison is against uppercase letters, so the
        ' match depends on the text being entered in uppercase.
        If (fltSend.Text = "A") Then
            lblTypeA.BackColor = Color.DarkOrange
            lblTypeA.ForeColor = Color.Black

            Label21.BackColor = Color.DarkOrange
            Label21.ForeColor = Color.Black
        Else
            ' Default for code A is Chocolate on the paired label.
            lblTypeA.BackColor = Color.Transparent
            lblTypeA.ForeColor = Color.Beige

            Label21.BackColor = Color.Transparent
            Label21.ForeColor = Color.Chocolate
        End If

        If (fltSend.Text = "B") Then
            lblTypeB.BackColor = Color.DarkOrange
            lblTypeB.ForeColor = Color.Black

            Label31.BackColor = Color.DarkOrange
            Label31.ForeColor = Color.Black
        Else
            ' Default for code B is RoyalBlue on the paired label.
            lblTypeB.BackColor = Color.Transparent
            lblTypeB.ForeColor = Color.Beige

            Label31.BackColor = Color.Transparent
            Label31.ForeColor = Color.RoyalBlue
        End If

        If (fltSend.Text = "C") Then
            lblTypeC.BackColor = Color.DarkOrange
            lblTypeC.ForeColor = Color.Black

            Label8.BackColor = Color.DarkOrange
            Label8.ForeColor = Color.Black
        Else
            ' Default for code C is Violet on the paired label.
            lblTypeC.BackColor = Color.Transparent
            lblTypeC.ForeColor = Color.Beige

            Label8.BackColor = Color.Transparent
            Label8.ForeColor = Color.Violet
        End If

        If (fltSend.Text = "D") Then
            lblTypeD.BackColor = Color.DarkOrange
            lblTypeD.ForeColor = Color.Black

            Label29.BackColor = Color.DarkOrange
            Label29.ForeColor = Color.Black
        Else
            ' Default for code D is Pink on the paired label.
            lblTypeD.BackColor = Color.Transparent
            lblTypeD.ForeColor = Color.Beige

            Label29.BackColor = Color.Transparent
            Label29.ForeColor = Color.Pink
        End If

        ' Last block, for code E; its unselected paired label is Red.
        If (fltSend.Text = "E") Then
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

    ''' <summary>
    ''' Codes 0, 3 and 4 are picked with a double-click, while the remaining codes react to a single
    ''' click. Selecting writes "0" into each filter box whose flag is set; if both flags are True
    ''' both boxes receive the code, and if neither is set nothing is written and the legend simply
    ''' closes.
    ''' </summary>
    Private Sub lblType0_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblType0.DoubleClick
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "0"
        End If

        ' Checked independently of the fltDest test above, not as an ElseIf, so both targets can
        ' be filled from one pick.
        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "0"
        End If

        ' The text must be written before the flags are cleared below; reversing the order would
        ' make both If tests fail and the pick would be lost.
        grpLegenda.Visible = False
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        ' Both filter boxes are re-enabled unconditionally, whichever one opened the legend, so
        ' the legend cannot leave either box locked once an entry is picked.
        fltDest.Enabled = True
        fltSend.Enabled = True

    End Sub

    ''' <summary>
    ''' Same flow as the code 0 handler, writing "3" on double-click; here the flags are cleared
    ''' before hiding the panel, which has the same effect because the text is already written.
    ''' </summary>
    Private Sub lblType3_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblType3.DoubleClick
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "3"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "3"
        End If

        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        grpLegenda.Visible = False
        fltDest.Enabled = True
        fltSend.Enabled = True

    End Sub

    ''' <summary>
    ''' Double-click pick for code 4, same write-then-reset sequence as code 3.
    ''' </summary>
    Private Sub lblType4_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblType4.DoubleClick
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "4"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "4"
        End If

        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        grpLegenda.Visible = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub

    ''' <summary>
    ''' First of the single-click handlers; writes "5" into the flagged box or boxes and closes the
    ''' legend the same way as the double-click ones.
    ''' </summary>
    Private Sub lblType5_Click(sender As System.Object, e As System.EventArgs) Handles lblType5.Click
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "5"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "5"
        End If

        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        grpLegenda.Visible = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub

    ''' <summary>
    ''' Single-click pick for code 6.
    ''' </summary>
    Private Sub lblType6_Click(sender As System.Object, e As System.EventArgs) Handles lblType6.Click
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "6"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "6"
        End If

        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        grpLegenda.Visible = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub

    ''' <summary>
    ''' Single-click pick for code 7; panel is hidden before the flags are cleared, which is
    ''' equivalent since nothing reads them in between.
    ''' </summary>
    Private Sub lblType7_Click(sender As System.Object, e As System.EventArgs) Handles lblType7.Click
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "7"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "7"
        End If

        grpLegenda.Visible = False
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub

    ''' <summary>
    ''' Single-click pick for code 8.
    ''' </summary>
    Private Sub lblType8_Click(sender As System.Object, e As System.EventArgs) Handles lblType8.Click
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "8"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "8"
        End If

        grpLegenda.Visible = False
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub

    ''' <summary>
    ''' Single-click pick for code A; the uppercase letter written here is what fltSendRefresh and
    ''' the MouseLeave handlers compare against.
    ''' </summary>
    Private Sub lblTypeA_Click(sender As System.Object, e As System.EventArgs) Handles lblTypeA.Click
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "A"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "A"
        End If

        grpLegenda.Visible = False
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub

    ''' <summary>
    ''' Single-click pick for code B.
    ''' </summary>
    Private Sub lblTypeB_Click(sender As System.Object, e As System.EventArgs) Handles lblTypeB.Click
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "B"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "B"
        End If

        grpLegenda.Visible = False
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub

    ''' <summary>
    ''' Single-click pick for code C.
    ''' </summary>
    Private Sub lblTypeC_Click(sender As System.Object, e As System.EventArgs) Handles lblTypeC.Click
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "C"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "C"
        End If

        grpLegenda.Visible = False
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub

    ''' <summary>
    ''' Single-click pick for code D.
    ''' </summary>
    Private Sub lblTypeD_Click(sender As System.Object, e As System.EventArgs) Handles lblTypeD.Click
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "D"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "D"
        End If

        grpLegenda.Visible = False
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub

    ''' <summary>
    ''' Single-click pick for code E, the last legend entry.
    ''' </summary>
    Private Sub lblTypeE_Click(sender As System.Object, e As System.EventArgs) Handles lblTypeE.Click
        If flagLgOpenFromFltDest = True Then
            fltDest.Text = "E"
        End If

        If flagLgOpenFromFltSend = True Then
            fltSend.Text = "E"
        End If

        grpLegenda.Visible = False
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub

    ''' <summary>
    ''' Closes the legend without writing any code: the filter boxes keep their current text, and
    ''' the same reset of panel, flags and Enabled state as a pick is applied so the form returns to
    ''' the same idle state either way.
    ''' </summary>
    Private Sub btnCloseLegDisp_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseLegDisp.Click
        grpLegenda.Visible = False
        flagLgOpenFromFltDest = False
        flagLgOpenFromFltSend = False
        fltDest.Enabled = True
        fltSend.Enabled = True
    End Sub
    ''' <summary>
    ''' Hover highlight for code 0. MouseHover is raised only after the pointer rests on the label,
    ''' so the DodgerBlue look and hand cursor appear with a short delay and are undone in
    ''' MouseLeave.
    ''' </summary>
    Private Sub lblType0_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblType0.MouseHover
        lblType0.BackColor = Color.DodgerBlue
        lblType0.ForeColor = Color.Beige

        Label7.BackColor = Color.DodgerBlue
        Label7.ForeColor = Color.Beige

        ' The cursor is set on the whole form (Me), not on the label, so it stays a hand until a
        ' MouseLeave handler puts it back to Default.
        Me.Cursor = System.Windows.Forms.Cursors.Hand

    End Sub

    ''' <summary>
    ''' Restores code 0 after hovering. Unlike fltSendRefresh, it checks both boxes but only the one
    ''' whose flag is set, so with fltSend.Text = "0" and flagLgOpenFromFltSend False the entry
    ''' still goes back to its default colours.
    ''' </summary>
    Private Sub lblType0_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblType0.MouseLeave
        ' And and Or do not short-circuit in VB, so all four comparisons are evaluated; the result
        ' is the same as with AndAlso/OrElse because none of them has side effects.
        If (fltDest.Text = "0" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "0" And flagLgOpenFromFltSend = True) Then
            lblType0.BackColor = Color.DarkOrange
            lblType0.ForeColor = Color.Black

            Label7.BackColor = Color.DarkOrange
            Label7.ForeColor = Color.Black
        Else
            ' Default colours here must match the code 0 reset in fltSendRefresh (Beige on
            ' Transparent, Aqua paired label).
            lblType0.BackColor = Color.Transparent
            lblType0.ForeColor = Color.Beige

            Label7.BackColor = Color.Transparent
            Label7.ForeColor = Color.Aqua
        End If

        ' Undoes the hand cursor set on hover for the whole form.
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code 3, same DodgerBlue/Beige scheme as every other entry.
    ''' </summary>
    Private Sub lblType3_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblType3.MouseHover
        lblType3.BackColor = Color.DodgerBlue
        lblType3.ForeColor = Color.Beige

        Label9.BackColor = Color.DodgerBlue
        Label9.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code 3: DarkOrange if the flagged box holds "3", otherwise GreenYellow on the
    ''' paired label.
    ''' </summary>
    Private Sub lblType3_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblType3.MouseLeave
        If (fltDest.Text = "3" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "3" And flagLgOpenFromFltSend = True) Then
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

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code 4.
    ''' </summary>
    Private Sub lblType4_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblType4.MouseHover
        lblType4.BackColor = Color.DodgerBlue
        lblType4.ForeColor = Color.Beige

        Label11.BackColor = Color.DodgerBlue
        Label11.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code 4: DarkOrange if the flagged box holds "4", otherwise Yellow on the paired
    ''' label.
    ''' </summary>
    Private Sub lblType4_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblType4.MouseLeave
        If (fltDest.Text = "4" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "4" And flagLgOpenFromFltSend = True) Then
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

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code 5.
    ''' </summary>
    Private Sub lblType5_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblType5.MouseHover
        lblType5.BackColor = Color.DodgerBlue
        lblType5.ForeColor = Color.Beige

        Label19.BackColor = Color.DodgerBlue
        Label19.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code 5: DarkOrange if the flagged box holds "5", otherwise DeepSkyBlue on the
    ''' paired label.
    ''' </summary>
    Private Sub lblType5_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblType5.MouseLeave
        If (fltDest.Text = "5" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "5" And flagLgOpenFromFltSend = True) Then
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

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code 6.
    ''' </summary>
    Private Sub lblType6_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblType6.MouseHover
        lblType6.BackColor = Color.DodgerBlue
        lblType6.ForeColor = Color.Beige

        Label17.BackColor = Color.DodgerBlue
        Label17.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code 6: DarkOrange if the flagged box holds "6", otherwise Orange on the paired
    ''' label.
    ''' </summary>
    Private Sub lblType6_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblType6.MouseLeave
        If (fltDest.Text = "6" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "6" And flagLgOpenFromFltSend = True) Then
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


        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code 7.
    ''' </summary>
    Private Sub lblType7_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblType7.MouseHover
        lblType7.BackColor = Color.DodgerBlue
        lblType7.ForeColor = Color.Beige

        Label13.BackColor = Color.DodgerBlue
        Label13.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code 7: DarkOrange if the flagged box holds "7", otherwise Lime on the paired
    ''' label.
    ''' </summary>
    Private Sub lblType7_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblType7.MouseLeave
        If (fltDest.Text = "7" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "7" And flagLgOpenFromFltSend = True) Then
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

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code 8.
    ''' </summary>
    Private Sub lblType8_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblType8.MouseHover
        lblType8.BackColor = Color.DodgerBlue
        lblType8.ForeColor = Color.Beige

        Label25.BackColor = Color.DodgerBlue
        Label25.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code 8: DarkOrange if the flagged box holds "8", otherwise LightBlue on the paired
    ''' label.
    ''' </summary>
    Private Sub lblType8_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblType8.MouseLeave
        If (fltDest.Text = "8" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "8" And flagLgOpenFromFltSend = True) Then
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

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code A.
    ''' </summary>
    Private Sub lblTypeA_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblTypeA.MouseHover
        lblTypeA.BackColor = Color.DodgerBlue
        lblTypeA.ForeColor = Color.Beige

        Label21.BackColor = Color.DodgerBlue
        Label21.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code A: DarkOrange if the flagged box holds "A", otherwise Chocolate on the paired
    ''' label.
    ''' </summary>
    Private Sub lblTypeA_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblTypeA.MouseLeave
        If (fltDest.Text = "A" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "A" And flagLgOpenFromFltSend = True) Then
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

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code B.
    ''' </summary>
    Private Sub lblTypeB_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblTypeB.MouseHover
        lblTypeB.BackColor = Color.DodgerBlue
        lblTypeB.ForeColor = Color.Beige

        Label31.BackColor = Color.DodgerBlue
        Label31.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code B: DarkOrange if the flagged box holds "B", otherwise RoyalBlue on the paired
    ''' label.
    ''' </summary>
    Private Sub lblTypeB_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblTypeB.MouseLeave
        If (fltDest.Text = "B" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "B" And flagLgOpenFromFltSend = True) Then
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

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code C.
    ''' </summary>
    Private Sub lblTypeC_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblTypeC.MouseHover
        lblTypeC.BackColor = Color.DodgerBlue
        lblTypeC.ForeColor = Color.Beige

        Label8.BackColor = Color.DodgerBlue
        Label8.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code C: DarkOrange if the flagged box holds "C", otherwise Violet on the paired
    ''' label.
    ''' </summary>
    Private Sub lblTypeC_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblTypeC.MouseLeave
        If (fltDest.Text = "C" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "C" And flagLgOpenFromFltSend = True) Then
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

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code D.
    ''' </summary>
    Private Sub lblTypeD_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblTypeD.MouseHover
        lblTypeD.BackColor = Color.DodgerBlue
        lblTypeD.ForeColor = Color.Beige

        Label29.BackColor = Color.DodgerBlue
        Label29.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code D: DarkOrange if the flagged box holds "D", otherwise Pink on the paired
    ''' label.
    ''' </summary>
    Private Sub lblTypeD_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblTypeD.MouseLeave
        If (fltDest.Text = "D" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "D" And flagLgOpenFromFltSend = True) Then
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

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover highlight for code E, the last entry.
    ''' </summary>
    Private Sub lblTypeE_MouseHover(sender As System.Object, e As System.EventArgs) Handles lblTypeE.MouseHover
        lblTypeE.BackColor = Color.DodgerBlue
        lblTypeE.ForeColor = Color.Beige

        Label10.BackColor = Color.DodgerBlue
        Label10.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Restores code E: DarkOrange if the flagged box holds "E", otherwise Red on the paired label;
    ''' as with every leave handler, the form cursor is reset to Default at the end.
    ''' </summary>
    Private Sub lblTypeE_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblTypeE.MouseLeave
        If (fltDest.Text = "E" And flagLgOpenFromFltDest = True) Or (fltSend.Text = "E" And flagLgOpenFromFltSend = True) Then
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

        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
