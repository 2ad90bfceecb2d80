' Builds a 32-word card image from the form's fields and passes it to
' frmMainMDI.scralbManager.scralbWriteRowMap. The write button picks which words to fill from the
' two-character type code in lblType. The Leave handlers keep the number fields non-empty, clamped
' and zero-padded, and the write button parses that text back without further checks. The area
' check-box handlers switch each area's count box between "0" and empty, and that choice decides
' whether the matching area word is written as zero or as a packed date.
Partial Public Class frmGestioneCard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the form into a 32-element UInteger array, one element per card word. It then fills a
    ''' type-specific set of words and sends the whole array to scralbWriteRowMap in one call.
    ''' </summary>
    Private Sub btnWriteCard_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnWriteCard.Click
        ' Sets the status label and disables the page items on the form held in
        ' globalForm.gestioneCard, not on Me, before any value is parsed. A parse exception
        ' further down therefore leaves that page disabled.
        globalForm.gestioneCard.lblCardProgrammingStatus.ForeColor = Color.DarkOrange
        globalForm.gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(899, 255)
        globalForm.gestioneCard.disablePageItems()
        Dim tempVar As UInteger()

        Dim subPlant As UShort = binaryToByte(chkSubPlant)
        ' Each 16-bit value puts the result for its "Hig" check-box group, shifted left by eight,
        ' above the result for its "Low" group.
        Dim zone As UShort = binaryToByte(chkZoneHig) << 8 Or binaryToByte(chkZoneLow)
        Dim serviceRoom As UShort = binaryToByte(chkServiceRoomHig) << 8 Or binaryToByte(chkServiceRoomLow)
        Dim areeComService As UShort = binaryToByte(chkAreeComServiceHig) << 8 Or binaryToByte(chkAreeComServiceLow)
        Dim areeComGuest As UShort = binaryToByte(chkAreeComGuestHig) << 8 Or binaryToByte(chkAreeComGuestLow)

        ' Reads the first two characters of the picker text as hexadecimal, so the value fits in
        ' one byte and fills the low byte of the start-date word. Text shorter than two characters
        ' makes Substring throw.
        Dim monthStart As UShort = CType(Convert.ToUInt32(datePkrStartT.Text.Substring(0, 2), 16), UShort)

        Dim monthEnd As UShort = CType(Convert.ToUInt32(datePkrEndT.Text.Substring(0, 2), 16), UShort)

        ' An upper bound of 31 gives 32 words, indexes 0 to 31. Any word not assigned below stays
        ' zero.
        tempVar = New UInteger(31) {}
        'Uscita da mode change dispari
        If lblType.Text = "02" Or lblType.Text = "03" Or lblType.Text = "04" Then
            ' Plant text is read as hexadecimal and fills the low 16 bits. In this layout the
            ' upper half stays zero.
            tempVar(3) = Convert.ToUInt32(txtPlant.Text, 16)             'Add Plant code
            ' The type code becomes the top byte and the sub-plant value the next byte. For
            ' example, "03" with sub-plant 5 gives &H03050000.
            tempVar(4) = Convert.ToUInt32(lblType.Text, 16) << 24 Or Convert.ToUInt32(subPlant) << 16
            If chkUseDate.Checked = True Then                                           'Check if Use date
                ' Option Strict Off turns Year - 2000, Month and Day into decimal strings, and
                ' those strings are read as hexadecimal. Each part therefore keeps its decimal
                ' digits as a hex byte. For example, 30/11/2025 gives &H25 << 24 Or &H11 << 16 Or
                ' &H30 << 8, which is &H25113000 before monthEnd fills the low byte. Years outside
                ' 2000 to 2099 do not fit this scheme.
                tempVar(5) = (Convert.ToUInt32(datePkrEndD.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrEndD.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrEndD.Value.Day, 16) << 8) Or monthEnd
                tempVar(6) = (Convert.ToUInt32(datePkrStartD.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrStartD.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrStartD.Value.Day, 16) << 8) Or monthStart      'Add Start date
            Else
                ' When dates are not used, both date words are set to all ones rather than zero.
                tempVar(5) = Convert.ToUInt32("FFFFFFFF", 16)
                tempVar(6) = Convert.ToUInt32("FFFFFFFF", 16)
            End If
            ' Word 8 is all ones in every type group that also writes words 5 and 6 as dates.
            tempVar(8) = Convert.ToUInt32("FFFFFFFF", 16)
            tempVar(13) = Convert.ToUInt32(zone)                     'Add Zone dec.
            ' Service-room bits fill the upper half of word 18 and the service common areas fill
            ' the lower half.
            tempVar(18) = Convert.ToUInt32(serviceRoom) << 16 Or areeComService                              'Add Room number
            ' An empty count box, which is what unchecking the matching area check box produces,
            ' writes the whole area word as zero. Any other text writes a packed date and a count.
            If txtAreaComCR1.Text = "" Then
                tempVar(24) = 0
            Else
                ' Date bytes are encoded as in word 5. The count is parsed as decimal and ORed
                ' into the low byte, so it must stay within 0 to 255 to leave the day byte intact.
                ' Non-numeric text throws here.
                tempVar(24) = (Convert.ToUInt32(datePkrAreaComS1.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS1.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS1.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR1.Text)
            End If

            If txtAreaComCR2.Text = "" Then
                tempVar(25) = 0
            Else
                tempVar(25) = (Convert.ToUInt32(datePkrAreaComS2.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS2.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS2.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR2.Text)
            End If

            If txtAreaComCR3.Text = "" Then
                tempVar(26) = 0
            Else
                tempVar(26) = (Convert.ToUInt32(datePkrAreaComS3.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS3.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS3.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR3.Text)
            End If

            If txtAreaComCR4.Text = "" Then
                tempVar(27) = 0
            Else
                tempVar(27) = (Convert.ToUInt32(datePkrAreaComS4.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS4.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS4.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR4.Text)
            End If

            If txtAreaComCR5.Text = "" Then
                tempVar(28) = 0
            Else
                tempVar(28) = (Convert.ToUInt32(datePkrAreaComS5.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS5.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS5.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR5.Text)
            End If

            If txtAreaComCR6.Text = "" Then
                tempVar(29) = 0
            Else
                tempVar(29) = (Convert.ToUInt32(datePkrAreaComS6.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS6.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS6.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR6.Text)
            End If

            If txtAreaComCR7.Text = "" Then
                tempVar(30) = 0
            Else
                tempVar(30) = (Convert.ToUInt32(datePkrAreaComS7.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS7.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS7.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR7.Text)
            End If

            If txtAreaComCR8.Text = "" Then
                tempVar(31) = 0
            Else
                tempVar(31) = (Convert.ToUInt32(datePkrAreaComS8.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS8.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS8.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR8.Text)
            End If
        End If
        'Uscita da mode change pari
        If lblType.Text = "01" Or lblType.Text = "05" Or lblType.Text = "81" Then
            ' Packs the three location fields, each reduced by one, into 15 bits: sub-plant in
            ' bits 12 to 14, floor in bits 8 to 11 and room in the low byte. For example,
            ' sub-plant 2, floor 3 and room 10 give &H1000 Or &H200 Or 9, which is &H1209. The
            ' Leave clamps (8, 16 and 128) keep each part inside its bits. A zero field would go
            ' negative, and CUInt would then throw.
            Dim tempNewRoomNumber As UInteger = CUInt((Integer.Parse(txtSubPlantNumber.Text, Globalization.NumberStyles.AllowParentheses) - 1) << 12 Or (Integer.Parse(txtFloorNumber.Text, Globalization.NumberStyles.AllowParentheses) - 1) << 8 Or Integer.Parse(txtRoomNumber.Text, Globalization.NumberStyles.AllowParentheses) - 1)
            ' The packed location goes in the upper half and the plant code in the lower half.
            tempVar(3) = (tempNewRoomNumber << 16) Or Convert.ToUInt32(txtPlant.Text, 16)             'Add Plant code
            ' The sub-plant text is read here as hexadecimal, which matches its decimal value for
            ' the clamped range 1 to 8. The guest number fills the low 16 bits.
            tempVar(4) = Convert.ToUInt32(lblType.Text, 16) << 24 Or Convert.ToUInt32(txtSubPlantNumber.Text, 16) << 16 Or Convert.ToUInt32(txtGuestNr.Text, 16)
            If chkUseDate.Checked = True Then                                           'Check if Use date
                tempVar(5) = (Convert.ToUInt32(datePkrEndD.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrEndD.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrEndD.Value.Day, 16) << 8) Or monthEnd
                tempVar(6) = (Convert.ToUInt32(datePkrStartD.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrStartD.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrStartD.Value.Day, 16) << 8) Or monthStart      'Add Start date
            Else
                tempVar(5) = Convert.ToUInt32("FFFFFFFF", 16)
                tempVar(6) = Convert.ToUInt32("FFFFFFFF", 16)
            End If
            tempVar(8) = Convert.ToUInt32("FFFFFFFF", 16)
            ' In this layout word 18 carries only the guest common areas. The zone and service
            ' words are left at zero.
            tempVar(18) = areeComGuest
            If txtAreaComCR1.Text = "" Then
                tempVar(24) = 0
            Else
                tempVar(24) = (Convert.ToUInt32(datePkrAreaComS1.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS1.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS1.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR1.Text)
            End If

            If txtAreaComCR2.Text = "" Then
                tempVar(25) = 0
            Else
                tempVar(25) = (Convert.ToUInt32(datePkrAreaComS2.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS2.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS2.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR2.Text)
            End If

            If txtAreaComCR3.Text = "" Then
                tempVar(26) = 0
            Else
                tempVar(26) = (Convert.ToUInt32(datePkrAreaComS3.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS3.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS3.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR3.Text)
            End If

            If txtAreaComCR4.Text = "" Then
                tempVar(27) = 0
            Else
                tempVar(27) = (Convert.ToUInt32(datePkrAreaComS4.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS4.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS4.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR4.Text)
            End If

            If txtAreaComCR5.Text = "" Then
                tempVar(28) = 0
            Else
                tempVar(28) = (Convert.ToUInt32(datePkrAreaComS5.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS5.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS5.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR5.Text)
            End If

            If txtAreaComCR6.Text = "" Then
                tempVar(29) = 0
            Else
                tempVar(29) = (Convert.ToUInt32(datePkrAreaComS6.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS6.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS6.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR6.Text)
            End If

            If txtAreaComCR7.Text = "" Then
                tempVar(30) = 0
            Else
                tempVar(30) = (Convert.ToUInt32(datePkrAreaComS7.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS7.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS7.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR7.Text)
            End If

            If txtAreaComCR8.Text = "" Then
                tempVar(31) = 0
            Else
                tempVar(31) = (Convert.ToUInt32(datePkrAreaComS8.Value.Year - 2000, 16) << 24) Or (Convert.ToUInt32(datePkrAreaComS8.Value.Month, 16) << 16) Or (Convert.ToUInt32(datePkrAreaComS8.Value.Day, 16) << 8) Or Convert.ToUInt32(txtAreaComCR8.Text)
            End If

        End If
        'Cucina
        If lblType.Text = "06" Or lblType.Text = "07" Then
            ' Uses the same location packing as the other room-number layout.
            Dim tempNewRoomNumber As UInteger = CUInt((Integer.Parse(txtSubPlantNumber.Text, Globalization.NumberStyles.AllowParentheses) - 1) << 12 Or (Integer.Parse(txtFloorNumber.Text, Globalization.NumberStyles.AllowParentheses) - 1) << 8 Or Integer.Parse(txtRoomNumber.Text, Globalization.NumberStyles.AllowParentheses) - 1)
            tempVar(3) = (tempNewRoomNumber << 16) Or Convert.ToUInt32(txtPlant.Text, 16)             'Add Plant code
            tempVar(4) = Convert.ToUInt32(lblType.Text, 16) << 24 Or Convert.ToUInt32(txtSubPlantNumber.Text, 16) << 16 Or Convert.ToUInt32(txtGuestNr.Text, 16)

            ' Pay-access minus one goes in the top byte and the common-area value minus one in the
            ' low byte, both parsed as hexadecimal. A field holding zero would underflow UInteger
            ' and throw. The Leave handlers prevent this by resetting values below 1.
            tempVar(5) = ((Convert.ToUInt32(txtPayAccess.Text, 16) - 1) << 24) Or (Convert.ToUInt32(txtAreaCom.Text, 16) - 1)
        End If
        'Setup card
        If lblType.Text = "08" Then
            ' The setup type writes only the plant code and the type byte. Every other word is
            ' zero.
            tempVar(3) = Convert.ToUInt32(txtPlant.Text, 16)             'Add Plant code
            tempVar(4) = Convert.ToUInt32(lblType.Text, 16) << 24
        End If
        ' Runs for every type. A code outside the four groups sends an all-zero array.
        frmMainMDI.scralbManager.scralbWriteRowMap(tempVar)
    End Sub

    ''' <summary>
    ''' Fills an empty field with "01" and then clamps its decimal value to 1 to 16. Text that is
    ''' not a plain decimal number makes Integer.Parse throw.
    ''' </summary>
    Private Sub txtFloorNumberr_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtFloorNumber.Leave
        If txtFloorNumber.Text = "" Then txtFloorNumber.Text = "01"               'Reset Field
        If Not txtFloorNumber.Text = "" Then
            If Integer.Parse(txtFloorNumber.Text) > 16 Then
                txtFloorNumber.Text = "16"
            ElseIf Integer.Parse(txtFloorNumber.Text) < 1 Then         'Reset Field
                txtFloorNumber.Text = "01"
            End If
        End If
        ' Decimal digits read as hexadecimal keep the same digits, so this step only pads the
        ' text. For example, "7" becomes "07" and "16" stays "16". The write button later parses
        ' the result as decimal.
        txtFloorNumber.Text = Convert.ToUInt16(txtFloorNumber.Text, 16).ToString("X2")        'Formatting string with 2 digits
    End Sub

    ''' <summary>
    ''' Same normalization as the floor field, clamped to 1 to 8 and padded to two characters.
    ''' </summary>
    Private Sub txtSubPlantNumber_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtSubPlantNumber.Leave
        If txtSubPlantNumber.Text = "" Then txtSubPlantNumber.Text = "01"           'Reset Field
        If Not txtSubPlantNumber.Text = "" Then
            If Integer.Parse(txtSubPlantNumber.Text) > 8 Then
                txtSubPlantNumber.Text = "08"
            ElseIf Integer.Parse(txtSubPlantNumber.Text) < 1 Then          'Reset Field
                txtSubPlantNumber.Text = "01"
            End If
        End If
        txtSubPlantNumber.Text = Convert.ToUInt16(txtSubPlantNumber.Text, 16).ToString("X2")      'Formatting string with 2 digits
    End Sub

    ''' <summary>
    ''' Clamps to 1 to 128 and pads to three characters. For example, "5" becomes "005".
    ''' </summary>
    Private Sub txtRoomNumber_Leave_1(ByVal sender As Object, ByVal e As EventArgs) Handles txtRoomNumber.Leave
        If txtRoomNumber.Text = "" Then txtRoomNumber.Text = "01"                'Reset Field
        If Not txtRoomNumber.Text = "" Then
            If Integer.Parse(txtRoomNumber.Text) > 128 Then
                txtRoomNumber.Text = "128"
            ElseIf (Integer.Parse(txtRoomNumber.Text)) < 1 Then          'Reset Field
                txtRoomNumber.Text = "01"
            End If
        End If
        txtRoomNumber.Text = Convert.ToUInt16(txtRoomNumber.Text, 16).ToString("X3")     'Formatting string with 3 digits
    End Sub

    ''' <summary>
    ''' Clamps to 1 to 8, so the value minus one fits the top byte of the kitchen-type word 5.
    ''' </summary>
    Private Sub txtPayAccess_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtPayAccess.Leave
        If txtPayAccess.Text = "" Then txtPayAccess.Text = "01"               'Reset Field
        If Not txtPayAccess.Text = "" Then
            If Integer.Parse(txtPayAccess.Text) > 8 Then
                txtPayAccess.Text = "08"
            ElseIf Integer.Parse(txtPayAccess.Text) < 1 Then          'Reset Field
                txtPayAccess.Text = "01"
            End If
        End If
        txtPayAccess.Text = Convert.ToUInt16(txtPayAccess.Text, 16).ToString("X2")      'Formatting string with 2 digits
    End Sub
    ''' <summary>
    ''' Clamps the decimal value to 1 to 32 and pads it to two characters. The write button reads
    ''' this text as hexadecimal.
    ''' </summary>
    Private Sub txtAreaCom_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtAreaCom.Leave
        If txtAreaCom.Text = "" Then txtAreaCom.Text = "01"               'Reset Field
        If Not txtAreaCom.Text = "" Then
            If Integer.Parse(txtAreaCom.Text) > 32 Then
                txtAreaCom.Text = "32"
            ElseIf Integer.Parse(txtAreaCom.Text) < 1 Then          'Reset Field
                txtAreaCom.Text = "01"
            End If
        End If
        txtAreaCom.Text = Convert.ToUInt16(txtAreaCom.Text, 16).ToString("X2")   'Formatting string with 2 digits
    End Sub
    ''' <summary>
    ''' No range check is done. The text is read as hexadecimal, so it must fit in 16 bits or
    ''' Convert.ToUInt16 throws. For example, "1a" becomes "001A".
    ''' </summary>
    Private Sub txtGuestNr_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtGuestNr.Leave
        If txtGuestNr.Text = "" Then txtGuestNr.Text = "0000"               'Reset Field
        txtGuestNr.Text = Convert.ToUInt16(txtGuestNr.Text, 16).ToString("X4")     'Formatting string with 4 digits
    End Sub
    ''' <summary>
    ''' Same as the guest number, with "01" as the reset value. This 16-bit value fills the low half
    ''' of word 3.
    ''' </summary>
    Private Sub txtPlant_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtPlant.Leave
        If txtPlant.Text = "" Then txtPlant.Text = "01"               'Reset Field
        txtPlant.Text = Convert.ToUInt16(txtPlant.Text, 16).ToString("X4")     'Formatting string with 4 digits
    End Sub

    ''' <summary>
    ''' Reads Checked through late binding on sender. Checking enables the area and sets its count
    ''' to "0", so the area word gets written. Unchecking empties the count, so the write button
    ''' stores zero for that area. The date picker is reset to Now in both branches.
    ''' </summary>
    Private Sub chkAreaPay1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkAreaPay1.Click
        If sender.Checked = True Then
            txtAreaComCR1.Enabled = True
            txtAreaComCR1.Text = "0"
            lblAreaComPay1.Enabled = True
            datePkrAreaComS1.Enabled = True
            datePkrAreaComS1.Value = Now
        Else
            txtAreaComCR1.Enabled = False
            txtAreaComCR1.Text = ""
            lblAreaComPay1.Enabled = False
            datePkrAreaComS1.Enabled = False
            datePkrAreaComS1.Value = Now
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for area 2, which feeds word 25.
    ''' </summary>
    Private Sub chkAreaPay2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkAreaPay2.Click
        If sender.Checked = True Then
            txtAreaComCR2.Enabled = True
            txtAreaComCR2.Text = "0"
            lblAreaComPay2.Enabled = True
            datePkrAreaComS2.Enabled = True
            datePkrAreaComS2.Value = Now
        Else
            txtAreaComCR2.Enabled = False
            txtAreaComCR2.Text = ""
            lblAreaComPay2.Enabled = False
            datePkrAreaComS2.Enabled = False
            datePkrAreaComS2.Value = Now
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for area 3, which feeds word 26.
    ''' </summary>
    Private Sub chkAreaPay3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkAreaPay3.Click
        If sender.Checked = True Then
            txtAreaComCR3.Enabled = True
            txtAreaComCR3.Text = "0"
            lblAreaComPay3.Enabled = True
            datePkrAreaComS3.Enabled = True
            datePkrAreaComS3.Value = Now
        Else
            txtAreaComCR3.Enabled = False
            txtAreaComCR3.Text = ""
            lblAreaComPay3.Enabled = False
            datePkrAreaComS3.Enabled = False
            datePkrAreaComS3.Value = Now
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for area 4, which feeds word 27.
    ''' </summary>
    Private Sub chkAreaPay4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkAreaPay4.Click
        If sender.Checked = True Then
            txtAreaComCR4.Enabled = True
            txtAreaComCR4.Text = "0"
            lblAreaComPay4.Enabled = True
            datePkrAreaComS4.Enabled = True
            datePkrAreaComS4.Value = Now
        Else
            txtAreaComCR4.Enabled = False
            txtAreaComCR4.Text = ""
            lblAreaComPay4.Enabled = False
            datePkrAreaComS4.Enabled = False
            datePkrAreaComS4.Value = Now
        End If
    End Sub


End Class
