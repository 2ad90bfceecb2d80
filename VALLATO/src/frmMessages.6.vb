' Lets a legend of message labels set the fltTyp filter value: clicking any of the fifteen labels
' writes a fixed code into fltTyp.Text, hides the grpLegendaMsg legend and enables fltTyp.
' lblMsg15 also gives hover feedback, recolouring itself and its companion lblMsgCode15 as a pair.
' When the pointer leaves, the pair stays orange only while fltTyp holds "F", the code lblMsg15's
' own click writes. The hover and leave handlers also switch the form cursor to a hand and back.
Partial Public Class frmMessages
    Inherits System.Windows.Forms.Form

#Region "Messaggi frame errati ricevuti"
    ''' <summary>
    ''' Colours the label and lblMsgCode15 together so the pair reads as one hovered row, whatever
    ''' filter is active.
    ''' </summary>
    Private Sub lblMsg15_MouseHover(sender As Object, e As EventArgs) Handles lblMsg15.MouseHover
        lblMsg15.BackColor = Color.DodgerBlue
        lblMsg15.ForeColor = Color.Beige
        lblMsgCode15.BackColor = Color.DodgerBlue
        lblMsgCode15.ForeColor = Color.Beige

        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub lblMsg15_MouseLeave(sender As Object, e As EventArgs) Handles lblMsg15.MouseLeave
        ' The highlight after leaving depends on the current filter. For example, after clicking
        ' lblMsg15, fltTyp.Text is "F", so leaving restores DarkOrange on Black instead of
        ' clearing the colour.
        If fltTyp.Text = "F" Then
            lblMsg15.BackColor = Color.DarkOrange
            lblMsg15.ForeColor = Color.Black
            lblMsgCode15.BackColor = Color.DarkOrange
            lblMsgCode15.ForeColor = Color.Black
        Else
            ' With any other filter the pair goes back to a transparent background, keeping the
            ' Beige text it had while hovered.
            lblMsg15.BackColor = Color.Transparent
            lblMsg15.ForeColor = Color.Beige
            lblMsgCode15.BackColor = Color.Transparent
            lblMsgCode15.ForeColor = Color.Beige
        End If

        ' Undoes the hand cursor set on hover, so the cursor change lasts only while the pointer
        ' is over the label.
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' The codes do not follow the label numbers, for example lblMsg11 writes "11" but lblMsg12
    ''' writes "13", so check the written value when adding or reordering labels.
    ''' </summary>
    Private Sub lblMsg1_Click(sender As Object, e As EventArgs) Handles lblMsg1.Click
        fltTyp.Text = "2"
        ' Closes the legend once a choice is made, and enables fltTyp so the chosen value can be
        ' seen or edited there.
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg2_Click(sender As Object, e As EventArgs) Handles lblMsg2.Click
        fltTyp.Text = "3"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg3_Click(sender As Object, e As EventArgs) Handles lblMsg3.Click
        fltTyp.Text = "4"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg4_Click(sender As Object, e As EventArgs) Handles lblMsg4.Click
        fltTyp.Text = "8"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg5_Click(sender As Object, e As EventArgs) Handles lblMsg5.Click
        fltTyp.Text = "9"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg6_Click(sender As Object, e As EventArgs) Handles lblMsg6.Click
        fltTyp.Text = "A"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg7_Click(sender As Object, e As EventArgs) Handles lblMsg7.Click
        fltTyp.Text = "B"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg8_Click(sender As Object, e As EventArgs) Handles lblMsg8.Click
        fltTyp.Text = "C"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg9_Click(sender As Object, e As EventArgs) Handles lblMsg9.Click
        fltTyp.Text = "D"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg10_Click_1(sender As Object, e As EventArgs) Handles lblMsg10.Click
        fltTyp.Text = "E"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg11_Click(sender As Object, e As EventArgs) Handles lblMsg11.Click
        fltTyp.Text = "11"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg12_Click(sender As Object, e As EventArgs) Handles lblMsg12.Click
        fltTyp.Text = "13"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg13_Click(sender As Object, e As EventArgs) Handles lblMsg13.Click
        fltTyp.Text = "17"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg14_Click(sender As Object, e As EventArgs) Handles lblMsg14.Click
        fltTyp.Text = "18"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

    Private Sub lblMsg15_Click(sender As Object, e As EventArgs) Handles lblMsg15.Click
        ' "F" is the exact value lblMsg15_MouseLeave tests, so changing it here without changing
        ' it there would drop the orange highlight.
        fltTyp.Text = "F"
        grpLegendaMsg.Visible = False
        fltTyp.Enabled = True
    End Sub

#End Region

End Class
