' Partial form code that keeps the card management screen consistent with user input and with card
' reader state. The common-area checkboxes for areas 5 to 8 enable or disable each area's credit
' box, label and start-date picker, and reset their values. A shared KeyPress filter limits
' several numeric boxes to digits and backspace, and the two hour boxes are clamped and
' zero-padded when focus leaves them. The public show*Event methods recolour the status label,
' swap images and toggle the read/write buttons on globalForm.gestioneCard, so they update
' whichever instance that global holds rather than necessarily Me. The program and read success
' paths end with enablePageItems.
Partial Public Class frmGestioneCard
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------
    '                 EVENTI AREE COMUNI
    '-----------------------------------------------------------
    Private Sub chkAreaPay5_Click(sender As Object, e As EventArgs) Handles chkAreaPay5.Click
        ' Devo prevenire eventuali input errati (ricordare che l'area comune 5 tipicamente viene
        ' tolta solo dall'HOST)
        If sender.Checked = True Then
            ' When area 5 is ticked, its credit starts at "0" and its start date at the current
            ' time, so the area never carries stale values from an earlier state.
            txtAreaComCR5.Enabled = True
            txtAreaComCR5.Text = "0"
            lblAreaComPay5.Enabled = True
            datePkrAreaComS5.Enabled = True
            datePkrAreaComS5.Value = Now
        Else
            ' When area 5 is unticked, the credit text is emptied and the controls are disabled.
            ' The date is still reset to Now, so ticking it again starts from the current time.
            txtAreaComCR5.Enabled = False
            txtAreaComCR5.Text = ""
            lblAreaComPay5.Enabled = False
            datePkrAreaComS5.Enabled = False
            datePkrAreaComS5.Value = Now
        End If
    End Sub

    Private Sub chkAreaPay6_Click(sender As Object, e As EventArgs) Handles chkAreaPay6.Click

        ' Devo prevenire eventuali input errati
        If sender.Checked = True Then
            ' Same enable-and-reset pattern as area 5, applied to the area 6 controls.
            txtAreaComCR6.Enabled = True
            txtAreaComCR6.Text = "0"
            lblAreaComPay6.Enabled = True
            datePkrAreaComS6.Enabled = True
            datePkrAreaComS6.Value = Now
        Else
            txtAreaComCR6.Enabled = False
            txtAreaComCR6.Text = ""
            lblAreaComPay6.Enabled = False
            datePkrAreaComS6.Enabled = False
            datePkrAreaComS6.Value = Now
        End If
    End Sub

    Private Sub chkAreaPay7_Click(sender As Object, e As EventArgs) Handles chkAreaPay7.Click

        ' Devo prevenire eventuali input errati
        If sender.Checked = True Then
            ' Same enable-and-reset pattern as area 5, applied to the area 7 controls.
            txtAreaComCR7.Enabled = True
            txtAreaComCR7.Text = "0"
            lblAreaComPay7.Enabled = True
            datePkrAreaComS7.Enabled = True
            datePkrAreaComS7.Value = Now
        Else
            txtAreaComCR7.Enabled = False
            txtAreaComCR7.Text = ""
            lblAreaComPay7.Enabled = False
            datePkrAreaComS7.Enabled = False
            datePkrAreaComS7.Value = Now
        End If
    End Sub

    Private Sub chkAreaPay8_Click(sender As Object, e As EventArgs) Handles chkAreaPay8.Click

        ' Devo prevenire eventuali input errati
        If sender.Checked = True Then
            ' Same enable-and-reset pattern as area 5, applied to the area 8 controls.
            txtAreaComCR8.Enabled = True
            txtAreaComCR8.Text = "0"
            lblAreaComPay8.Enabled = True
            datePkrAreaComS8.Enabled = True
            datePkrAreaComS8.Value = Now
        Else
            txtAreaComCR8.Enabled = False
            txtAreaComCR8.Text = ""
            lblAreaComPay8.Enabled = False
            datePkrAreaComS8.Enabled = False
            datePkrAreaComS8.Value = Now
        End If
    End Sub

    Private Sub chkForceNumber_Click(sender As Object, e As EventArgs) Handles chkForceNumber.Click

        ' lblType on the global form instance holds "81" while this box is checked and "01"
        ' otherwise.
        If chkForceNumber.Checked = True Then
            globalForm.gestioneCard.lblType.Text = "81"
        Else
            globalForm.gestioneCard.lblType.Text = "01"
        End If
    End Sub

    ''' <summary>
    ''' One handler serves five text boxes. Code 8 (backspace) and codes 48 to 57 ('0' to '9') pass,
    ''' and any other key is replaced with ChrW(0), which discards it. For example, 'a' becomes 'A'
    ''' (code 65) and is dropped.
    ''' </summary>
    Private Sub txtRoomNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRoomNumber.KeyPress,
                                                                                         txtFloorNumber.KeyPress,
                                                                                         txtSubPlantNumber.KeyPress,
                                                                                         txtPayAccess.KeyPress,
                                                                                         txtAreaCom.KeyPress
        ' Forzo il maiuscolo.
        e.KeyChar = UCase(e.KeyChar)
        ' Consento il canc e le sole cifre.
        If Asc(e.KeyChar) = 8 Or (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            ' Consento il carattere.
        Else
            ' Annullo l'input.
            e.KeyChar = ChrW(0)
        End If
    End Sub

    Public Sub showCardPresentEvent()

        ' Card detected: the status turns lime and both buttons become usable with their coloured
        ' images.
        globalForm.gestioneCard.lblCardProgrammingStatus.ForeColor = Color.Lime
        globalForm.gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(892, 255)
        globalForm.gestioneCard.imgCardPresenceStatus.Image = My.Resources.CARD_trasp
        globalForm.gestioneCard.btnReadCard.Enabled = True
        globalForm.gestioneCard.btnWriteCard.Enabled = True
        globalForm.gestioneCard.btnReadCard.BackgroundImage = My.Resources.CheckInGreen
        globalForm.gestioneCard.btnWriteCard.BackgroundImage = My.Resources.CheckOutRed
    End Sub

    Public Sub showCardRemovedEvent()

        ' Card removed: the status turns grey and both buttons are disabled with greyed images
        ' until a card is present again.
        globalForm.gestioneCard.lblCardProgrammingStatus.ForeColor = Color.DarkGray
        globalForm.gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(893, 255)
        imgCardPresenceStatus.Image = My.Resources.CARD_trasp_disabled
        globalForm.gestioneCard.btnReadCard.Enabled = False
        globalForm.gestioneCard.btnWriteCard.Enabled = False
        globalForm.gestioneCard.btnReadCard.BackgroundImage = My.Resources.CheckInGrey
        globalForm.gestioneCard.btnWriteCard.BackgroundImage = My.Resources.CheckOutGray
    End Sub

    Public Sub showCardProgramOkEvent()

        ' Programming succeeded: the buttons return to their active look and enablePageItems
        ' unlocks the page for further edits.
        globalForm.gestioneCard.lblCardProgrammingStatus.ForeColor = Color.DarkGreen
        globalForm.gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(898, 255)
        globalForm.gestioneCard.btnReadCard.Enabled = True
        globalForm.gestioneCard.btnWriteCard.Enabled = True
        globalForm.gestioneCard.btnReadCard.BackgroundImage = My.Resources.CheckInGreen
        globalForm.gestioneCard.btnWriteCard.BackgroundImage = My.Resources.CheckOutRed
        globalForm.gestioneCard.enablePageItems()
    End Sub

    Public Sub showCardProgramKoEvent()

        ' Programming failed: the status turns red, but the buttons and page stay enabled so the
        ' user can retry.
        globalForm.gestioneCard.lblCardProgrammingStatus.ForeColor = Color.Red
        globalForm.gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(896, 255)
        globalForm.gestioneCard.btnReadCard.Enabled = True
        globalForm.gestioneCard.btnWriteCard.Enabled = True
        globalForm.gestioneCard.btnReadCard.BackgroundImage = My.Resources.CheckInGreen
        globalForm.gestioneCard.btnWriteCard.BackgroundImage = My.Resources.CheckOutRed
        globalForm.gestioneCard.enablePageItems()
    End Sub

    Public Sub showCardReadOkEvent()

        ' When the card type label reads "Unknow", only disablePageItems runs. The status label
        ' and buttons keep whatever state they had before.
        If lblCardType.Text = "Unknow" Then
            globalForm.gestioneCard.disablePageItems()
        Else
            globalForm.gestioneCard.lblCardProgrammingStatus.ForeColor = Color.DarkGreen
            globalForm.gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(895, 255)
            globalForm.gestioneCard.btnReadCard.Enabled = True
            globalForm.gestioneCard.btnWriteCard.Enabled = True
            globalForm.gestioneCard.btnReadCard.BackgroundImage = My.Resources.CheckInGreen
            globalForm.gestioneCard.btnWriteCard.BackgroundImage = My.Resources.CheckOutRed
            globalForm.gestioneCard.enablePageItems()
        End If
    End Sub

    Private Sub datePkrStartT_Leave(sender As Object, e As EventArgs) Handles datePkrStartT.Leave

        ' An empty hour box becomes "00" first, so the parses below always have text to work on.
        If (datePkrStartT.Text = "") Then
            datePkrStartT.Text = "00"
        End If

        ' intercetto appena possibile eventuali errori di inserimento
        If (datePkrStartT.Text <> "") Then
            ' This assumes the text is numeric, because Int32.Parse throws on anything else.
            ' Values above 23 clamp to "23", and values below 1, such as "-5", become "00".
            If (Int32.Parse(datePkrStartT.Text) > 23) Then
                datePkrStartT.Text = "23"
            ElseIf (Int32.Parse(datePkrStartT.Text) < 1) Then
                datePkrStartT.Text = "00"
            End If
        End If

        ' Normalises to two digits, so "7" becomes "07" and "23" stays "23".
        datePkrStartT.Text = Convert.ToUInt16(datePkrStartT.Text()).ToString("D2")
    End Sub

    Private Sub datePkrEndT_Leave(sender As Object, e As EventArgs) Handles datePkrEndT.Leave

        ' Same normalisation as the start hour. An empty box becomes "00" before parsing.
        If (datePkrEndT.Text = "") Then
            datePkrEndT.Text = "00"
        End If

        ' intercetto appena possibile eventuali errori di inserimento
        If (datePkrEndT.Text <> "") Then
            ' Clamps the end hour to the range 0 to 23, exactly as for the start hour. For
            ' example, "30" becomes "23".
            If (Int32.Parse(datePkrEndT.Text) > 23) Then
                datePkrEndT.Text = "23"
            ElseIf (Int32.Parse(datePkrEndT.Text) < 1) Then
                datePkrEndT.Text = "00"
            End If
        End If

        ' Pads the end hour to two digits, so "5" becomes "05".
        datePkrEndT.Text = Convert.ToUInt16(datePkrEndT.Text()).ToString("D2")
    End Sub


End Class
