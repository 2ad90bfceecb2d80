' Fills and edits the card-programming page of this form from a decoded card record, and keeps its
' check-box groups in step with the bitmaps the card carries. fillPage is the entry point. It
' classifies the card type and shows the matching groups. It turns each bitmap byte into a bit
' string with byte2binary and spreads that string over eight check boxes with updateCheckBox. It
' then sets a green ready status, or hands any exception to showErrorFromScralb for a red one.
' binaryToByte reads eight boxes back with the same bit order, so a byte shown and read back comes
' out unchanged.
Partial Public Class frmGestioneCard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies one card record onto the page in a fixed order: reject unknown types, set plant edit
    ''' rights, fill the common header fields, fill guest bitmaps, pay areas and dates, then pick
    ''' the type-specific groups and finish with a status. Most of the work goes through
    ''' MyGlobalVariables.globalForm.gestioneCard. The date controls are addressed through Me, so
    ''' the fill is only consistent when Me is that same instance.
    ''' </summary>
    Sub fillPage(ByVal cardData As LibScralb.ScralbCardData)
        Try
            ' Card data that arrives while the page is hidden is dropped, not stored for later.
            ' Any exception below ends the fill with the error status shown, leaving the controls
            ' as far as they had been set.
            If MyGlobalVariables.globalForm.gestioneCard.Visible = True Then
                ' myDate and svDate hold the HHmm texts built for the start and end time pickers.
                ' d holds the bytes of commonAreasAbilBitmap and is reused by both the guest and
                ' the staff branch.
                Dim myDate As String
                Dim svDate As String

                Dim d As Byte()
                ' Unassigned codes, and any code above ERASER other than NOT_READ, count as
                ' unknown. This branch clears the header, hides every data group and exits early.
                ' So none of the type-specific filling runs, and the green ready status at the end
                ' is never set for such a card.
                If cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_UNASSIGNED Or (cardData.cardType > LibScralb.ScralbCardData.CARD_TYPE_ERASER And cardData.cardType <> LibScralb.ScralbCardData.CARD_TYPE_NOT_READ) Then
                    'in these cases i'm reading a CARD.ERASED.GUEST.03
                    MyGlobalVariables.globalForm.gestioneCard.lblCardType.Text = "Unknow"
                    MyGlobalVariables.globalForm.gestioneCard.enablePageItems()
                    MyGlobalVariables.globalForm.gestioneCard.lblCardProgrammingStatus.ForeColor = Color.Orchid
                    ' The status text is looked up by message number through
                    ' frmMainMDI.getLanguageText, here 900, in the orchid colour also used for
                    ' guest types.
                    MyGlobalVariables.globalForm.gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(900, 255) '"Card not recognized"

                    'reset, hide option
                    MyGlobalVariables.globalForm.gestioneCard.grpGuestRoomData.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpPersonale.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpPayAreaCom.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpGuest.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.GrpGuestCommonArea.Visible = False
                    ' Header fields get neutral placeholders so values from the previous card are
                    ' not left showing: plant "0000", serial "-", and the use-date box is locked.
                    MyGlobalVariables.globalForm.gestioneCard.txtPlant.Text = "0000"
                    MyGlobalVariables.globalForm.gestioneCard.lblSerialNumber.Text = "-"
                    MyGlobalVariables.globalForm.gestioneCard.chkUseDate.Enabled = False
                    ' Both date pickers go back to today, so an old validity range cannot look as
                    ' if it belongs to the unknown card.
                    MyGlobalVariables.globalForm.gestioneCard.datePkrStartD.Value = Date.Now
                    MyGlobalVariables.globalForm.gestioneCard.datePkrEndD.Value = Date.Now
                    ' Slot 0 of imgCardColl is the picture used for an unrecognized card. Slot 1
                    ' is used further down for NOT_READ.
                    MyGlobalVariables.globalForm.gestioneCard.pBoxCardType.Image = CType(MyGlobalVariables.globalForm.gestioneCard.imgCardColl.Item(0), Image)

                    Exit Sub
                End If

                'enable controls to permit a write
                If cardData.cardType > LibScralb.ScralbCardData.CARD_TYPE_SUPER_GUEST And cardData.cardType < LibScralb.ScralbCardData.CARD_TYPE_ERASER Then
                    If frmMainMDI.LoggedAlblUser = True Or frmMainMDI.LoggedAveUser = True Then ' this SuperUSer/ Administrator may change plant
                        MyGlobalVariables.globalForm.gestioneCard.txtPlant.ReadOnly = False
                    Else
                        MyGlobalVariables.globalForm.gestioneCard.txtPlant.ReadOnly = True 'simple waitress / maintenance
                    End If
                End If


                ' The plant code is shown as four upper-case hex digits, e.g. 4779 becomes "12AB".
                ' The KeyPress filter on txtPlant keeps user edits in the same hex alphabet.
                MyGlobalVariables.globalForm.gestioneCard.txtPlant.Text = cardData.plantCode.ToString("X4")
                ' The raw type code is shown as two hex digits, e.g. 10 shows as "0A".
                MyGlobalVariables.globalForm.gestioneCard.lblType.Text = cardData.cardType.ToString("X2")
                ' Re-enables the use-date box, which the unknown-card branch locks, for every
                ' accepted card.
                MyGlobalVariables.globalForm.gestioneCard.chkUseDate.Enabled = True

                'setpicture
                If cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_NOT_READ Then
                    MyGlobalVariables.globalForm.gestioneCard.pBoxCardType.Image = CType(MyGlobalVariables.globalForm.gestioneCard.imgCardColl.Item(1), Image)
                    MyGlobalVariables.globalForm.gestioneCard.lblCardType.Text = CType(MyGlobalVariables.globalForm.gestioneCard.txtCardColl.Item(1), String)
                Else
                    MyGlobalVariables.globalForm.gestioneCard.pBoxCardType.Image = CType(MyGlobalVariables.globalForm.gestioneCard.imgCardColl.Item(cardData.cardType), Image)
                    MyGlobalVariables.globalForm.gestioneCard.lblCardType.Text = CType(MyGlobalVariables.globalForm.gestioneCard.txtCardColl.Item(cardData.cardType), String)
                End If


                ' The serial number is shown as eight hex digits, e.g. 305419896 shows "12345678".
                MyGlobalVariables.globalForm.gestioneCard.lblSerialNumber.Text = cardData.cardSerialNumber.ToString("X8")

                ' Force-number is cleared on every fill and set again only for a NOT_READ card
                ' further down, so it never carries over from the previous card.
                MyGlobalVariables.globalForm.gestioneCard.chkForceNumber.Checked = False

                ' Starting layout for all accepted types: guest group shown, master and guest
                ' common-area groups hidden. The type dispatch below then adjusts these groups.
                MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = False
                MyGlobalVariables.globalForm.gestioneCard.grpGuest.Visible = True
                MyGlobalVariables.globalForm.gestioneCard.GrpGuestCommonArea.Visible = False

                ' Guest-range codes and NOT_READ get guest common areas, pay areas and validity
                ' dates filled. Every other code only has the date group disabled.
                If cardData.cardType <= LibScralb.ScralbCardData.CARD_TYPE_SUPER_GUEST _
                        Or cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_NOT_READ Then

                    ' BitConverter gives the bitmap's bytes in machine order, so on a
                    ' little-endian machine d(0) is the lowest byte. Byte 1 feeds the high guest
                    ' boxes and byte 0 the low ones. For example, &H0102 checks box 0 of the high
                    ' group and box 1 of the low group.
                    d = BitConverter.GetBytes(cardData.commonAreasAbilBitmap)
                    MyGlobalVariables.globalForm.gestioneCard.updateCheckBox(MyGlobalVariables.globalForm.gestioneCard.chkAreeComGuestHig, byte2binary(d(1)), 8)
                    MyGlobalVariables.globalForm.gestioneCard.updateCheckBox(MyGlobalVariables.globalForm.gestioneCard.chkAreeComGuestLow, byte2binary(d(0)), 8)

                    'page 50
                    'pay area 1
                    If cardData.payArea1Credits > 0 Then
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay1.Checked = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS1.Value = cardData.payArea1ValidityTo
                        ' D1 prints the credit count in plain decimal with at least one digit,
                        ' e.g. 12 becomes "12" and 3 becomes "3".
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR1.Text = cardData.payArea1Credits.ToString("D1")
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR1.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.lblAreaComPay1.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS1.Enabled = True
                    Else
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay1.Checked = False
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS1.Value = Date.Now
                    End If
                    'pay area 2
                    If cardData.payArea2Credits > 0 Then
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay2.Checked = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS2.Value = cardData.payArea2ValidityTo
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR2.Text = cardData.payArea2Credits.ToString("D1")
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR2.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.lblAreaComPay2.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS2.Enabled = True
                    Else
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay2.Checked = False
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS2.Value = Date.Now
                    End If
                    'pay area 3
                    If cardData.payArea3Credits > 0 Then
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay3.Checked = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS3.Value = cardData.payArea3ValidityTo
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR3.Text = cardData.payArea3Credits.ToString("D1")
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR3.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.lblAreaComPay3.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS3.Enabled = True
                    Else
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay3.Checked = False
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS3.Value = Date.Now
                    End If
                    'pay area 4
                    If cardData.payArea4Credits > 0 Then
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay4.Checked = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS4.Value = cardData.payArea4ValidityTo
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR4.Text = cardData.payArea4Credits.ToString("D1")
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR4.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.lblAreaComPay4.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS4.Enabled = True
                    Else
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay4.Checked = False
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS4.Value = Date.Now
                    End If
                    'pay area 5
                    If cardData.payArea5Credits > 0 Then
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay5.Checked = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS5.Value = cardData.payArea5ValidityTo
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR5.Text = cardData.payArea5Credits.ToString("D1")
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR5.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.lblAreaComPay5.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS5.Enabled = True
                    Else
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay5.Checked = False
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS5.Value = Date.Now
                    End If
                    'pay area 6
                    If cardData.payArea6Credits > 0 Then
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay6.Checked = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS6.Value = cardData.payArea6ValidityTo
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR6.Text = cardData.payArea6Credits.ToString("D1")
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR6.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.lblAreaComPay6.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS6.Enabled = True
                    Else
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay6.Checked = False
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS6.Value = Date.Now
                    End If
                    'pay area 7
                    If cardData.payArea7Credits > 0 Then
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay7.Checked = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS7.Value = cardData.payArea7ValidityTo
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR7.Text = cardData.payArea7Credits.ToString("D1")
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR7.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.lblAreaComPay7.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS7.Enabled = True
                    Else
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay7.Checked = False
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS7.Value = Date.Now
                    End If
                    'pay area 8
                    If cardData.payArea8Credits > 0 Then
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay8.Checked = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS8.Value = cardData.payArea8ValidityTo
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR8.Text = cardData.payArea8Credits.ToString("D1")
                        MyGlobalVariables.globalForm.gestioneCard.txtAreaComCR8.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.lblAreaComPay8.Enabled = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS8.Enabled = True
                    Else
                        MyGlobalVariables.globalForm.gestioneCard.chkAreaPay8.Checked = False
                        MyGlobalVariables.globalForm.gestioneCard.datePkrAreaComS8.Value = Date.Now
                    End If
                    'date usage and limitations page 47
                    'start date
                    If cardData.cardValidityFrom = New Date() Or cardData.cardValidityTo = New Date() Then
                        MyGlobalVariables.globalForm.gestioneCard.datePkrStartD.Value = DateTime.Now
                        MyGlobalVariables.globalForm.gestioneCard.datePkrEndD.Value = DateTime.Now

                        MyGlobalVariables.globalForm.gestioneCard.chkUseDate.Checked = False
                        ' These controls are switched here by hand because chkUseDate_Click
                        ' handles only Click. Setting Checked in code does not raise Click, so
                        ' without these lines the controls would keep their old enabled state.
                        Me.lblValidFrom.Enabled = False
                        Me.lblValidTo.Enabled = False
                        Me.datePkrStartD.Enabled = False
                        Me.datePkrEndD.Enabled = False
                        Me.datePkrStartT.Enabled = False
                        Me.datePkrEndT.Enabled = False
                    Else   'same date written
                        MyGlobalVariables.globalForm.gestioneCard.chkUseDate.Checked = True
                        MyGlobalVariables.globalForm.gestioneCard.datePkrStartD.Value = cardData.cardValidityFrom
                        ' The start hour is zero-padded by prefixing "0" and keeping the last two
                        ' characters, then "00" is appended as minutes. Hour 7 gives "07" then
                        ' "0700"; hour 14 gives "014", then "14", then "1400". Any minutes stored
                        ' on the card are not shown.
                        myDate = (("0") & cardData.cardValidityFrom.Hour)
                        myDate = myDate.Substring(myDate.Length() - 2)
                        myDate += "00"
                        MyGlobalVariables.globalForm.gestioneCard.datePkrStartT.Text = myDate

                        'end date
                        MyGlobalVariables.globalForm.gestioneCard.datePkrEndD.Value = cardData.cardValidityTo
                        ' Same HHmm building for the end hour, e.g. 23 gives "023", then "23",
                        ' then "2300".
                        svDate = (("0") & cardData.cardValidityTo.Hour)
                        svDate = svDate.Substring(svDate.Length() - 2)
                        svDate += "00"
                        MyGlobalVariables.globalForm.gestioneCard.datePkrEndT.Text = svDate

                        Me.lblValidFrom.Enabled = True
                        Me.lblValidTo.Enabled = True
                        Me.datePkrStartD.Enabled = True
                        Me.datePkrEndD.Enabled = True
                        Me.datePkrStartT.Enabled = True
                        Me.datePkrEndT.Enabled = True
                    End If
                    'END - date

                    If cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_NOT_READ Then
                        ' Only a NOT_READ card leaves this fill with force-number checked,
                        ' overriding the reset done near the top of the method.
                        MyGlobalVariables.globalForm.gestioneCard.chkForceNumber.Checked = True
                    End If

                Else
                    ' For types outside the guest range the whole date-restriction group is
                    ' disabled rather than reset, so its pickers keep the values shown for the
                    ' previous card.
                    MyGlobalVariables.globalForm.gestioneCard.grpDateRestrictions.Enabled = False
                End If

                ' Second dispatch on type: it chooses which groups are visible and fills them.
                ' Guest, super guest and NOT_READ share one layout with room data, pay areas and
                ' guest common areas.
                If cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_GUEST _
                        Or cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_SUPER_GUEST _
                        Or cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_NOT_READ Then

                    MyGlobalVariables.globalForm.gestioneCard.lblCardType.ForeColor = Color.Orchid
                    MyGlobalVariables.globalForm.gestioneCard.lblType.ForeColor = Color.Orchid

                    MyGlobalVariables.globalForm.gestioneCard.grpGuestRoomData.Visible = True
                    MyGlobalVariables.globalForm.gestioneCard.grpPersonale.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpPayAreaCom.Visible = True
                    MyGlobalVariables.globalForm.gestioneCard.chkForceNumber.Enabled = True
                    'this part should be managed by an array but at the moment is written a little bit ugly

                    MyGlobalVariables.globalForm.gestioneCard.GrpGuestCommonArea.Visible = True

                    ' The guest number is shown in hex (X4), like the plant code, and its text box
                    ' uses the same hex key filter. Sub-plant, floor and room are decimal,
                    ' zero-padded to 2, 2 and 3 digits, so room 7 shows "007".
                    MyGlobalVariables.globalForm.gestioneCard.txtGuestNr.Text = cardData.guestNumber.ToString("X4")
                    MyGlobalVariables.globalForm.gestioneCard.txtSubPlantNumber.Text = cardData.subPlantCode.ToString("D2")
                    MyGlobalVariables.globalForm.gestioneCard.txtFloorNumber.Text = cardData.floorNumber.ToString("D2")
                    MyGlobalVariables.globalForm.gestioneCard.txtRoomNumber.Text = cardData.roomNumber.ToString("D3")
                    ' pos moves the pay-area group into place. The guest layout puts it at (22,
                    ' 340), ten pixels higher than the staff layout.
                    pos.X = 22
                    pos.Y = 340
                    MyGlobalVariables.globalForm.gestioneCard.grpPayAreaCom.Location = pos

                ElseIf cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_WAITRESS Or cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_MAINTENANCE Or cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_PASSE_PARTOUT Then
                    MyGlobalVariables.globalForm.gestioneCard.lblCardType.ForeColor = Color.Lime
                    MyGlobalVariables.globalForm.gestioneCard.lblType.ForeColor = Color.Lime
                    MyGlobalVariables.globalForm.gestioneCard.grpGuestRoomData.Visible = False

                    MyGlobalVariables.globalForm.gestioneCard.grpPersonale.Visible = True
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpPayAreaCom.Visible = True

                    MyGlobalVariables.globalForm.gestioneCard.GrpGuestCommonArea.Visible = False

                    'this part should be managed by an array but at the moment is written a little bit ugly
                    MyGlobalVariables.globalForm.gestioneCard.updateCheckBox(MyGlobalVariables.globalForm.gestioneCard.chkSubPlant, byte2binary(cardData.serviceSubPlantsAbilBitmap), 8)
                    ' The 16-bit floor bitmap is split in two. Masking with &HFF00 and shifting
                    ' right by 8 gives the high byte; masking with &HFF gives the low byte. So
                    ' &H0305 puts 3 on the high boxes and 5 on the low ones.
                    MyGlobalVariables.globalForm.gestioneCard.updateCheckBox(MyGlobalVariables.globalForm.gestioneCard.chkZoneHig, byte2binary((cardData.serviceFloorsAbilBitmap And &HFF00) >> 8), 8)
                    MyGlobalVariables.globalForm.gestioneCard.updateCheckBox(MyGlobalVariables.globalForm.gestioneCard.chkZoneLow, byte2binary((cardData.serviceFloorsAbilBitmap And &HFF)), 8)

                    ' For staff, the common-area bitmap is read as four bytes: bytes 0 and 1 go to
                    ' the common-area boxes, and bytes 2 and 3 to the service-room boxes. The
                    ' bitmap therefore has to be at least four bytes wide, or the index throws
                    ' into the Catch.
                    d = BitConverter.GetBytes(cardData.commonAreasAbilBitmap)
                    MyGlobalVariables.globalForm.gestioneCard.updateCheckBox(MyGlobalVariables.globalForm.gestioneCard.chkAreeComServiceHig, byte2binary(d(1)), 8)
                    MyGlobalVariables.globalForm.gestioneCard.updateCheckBox(MyGlobalVariables.globalForm.gestioneCard.chkAreeComServiceLow, byte2binary(d(0)), 8)

                    MyGlobalVariables.globalForm.gestioneCard.updateCheckBox(MyGlobalVariables.globalForm.gestioneCard.chkServiceRoomHig, byte2binary(d(3)), 8)
                    MyGlobalVariables.globalForm.gestioneCard.updateCheckBox(MyGlobalVariables.globalForm.gestioneCard.chkServiceRoomLow, byte2binary(d(2)), 8)

                    ' Staff layout puts the pay-area group at (22, 350).
                    pos.X = 22
                    pos.Y = 350
                    MyGlobalVariables.globalForm.gestioneCard.grpPayAreaCom.Location = pos

                ElseIf cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_MASTER Or cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_SUBMASTER Then
                    MyGlobalVariables.globalForm.gestioneCard.lblCardType.ForeColor = Color.DarkOrange
                    MyGlobalVariables.globalForm.gestioneCard.lblType.ForeColor = Color.DarkOrange

                    'this part should be managed by an array but at the moment is written a little bit ugly
                    MyGlobalVariables.globalForm.gestioneCard.grpGuestRoomData.Visible = True
                    MyGlobalVariables.globalForm.gestioneCard.grpPersonale.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpPayAreaCom.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.GrpGuestCommonArea.Visible = False
                    'this part should be managed by an array but at the moment is written a little bit ugly
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Enabled = True
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = True

                    MyGlobalVariables.globalForm.gestioneCard.txtGuestNr.Text = cardData.guestNumber.ToString("X4")
                    MyGlobalVariables.globalForm.gestioneCard.txtSubPlantNumber.Text = cardData.subPlantCode.ToString("D2")
                    MyGlobalVariables.globalForm.gestioneCard.txtFloorNumber.Text = cardData.floorNumber.ToString("D2")
                    ' Here the room number is padded to only two digits, so room 7 shows "07"
                    ' rather than the "007" of the guest layout.
                    MyGlobalVariables.globalForm.gestioneCard.txtRoomNumber.Text = cardData.roomNumber.ToString("D2")


                    ' Force-number is disabled for master types. Guest types enable it above, and
                    ' staff types leave it as the previous fill set it.
                    MyGlobalVariables.globalForm.gestioneCard.chkForceNumber.Enabled = False

                    ' The numbers of configured common areas and pay areas are shown as two-digit
                    ' decimals, e.g. 3 shows "03".
                    MyGlobalVariables.globalForm.gestioneCard.txtAreaCom.Text = cardData.masterCommonAreaConfigured.ToString("D2")
                    MyGlobalVariables.globalForm.gestioneCard.txtPayAccess.Text = cardData.masterPayAreaConfigured.ToString("D2")
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = True
                    MyGlobalVariables.globalForm.gestioneCard.pnlMaster.Visible = True

                ElseIf cardData.cardType = LibScralb.ScralbCardData.CARD_TYPE_ERASER Then
                    MyGlobalVariables.globalForm.gestioneCard.lblCardType.ForeColor = Color.DarkOrange
                    MyGlobalVariables.globalForm.gestioneCard.lblType.ForeColor = Color.DarkOrange
                    MyGlobalVariables.globalForm.gestioneCard.grpGuestRoomData.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpPersonale.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpPayAreaCom.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpGuest.Visible = False

                Else
                    MyGlobalVariables.globalForm.gestioneCard.grpGuestRoomData.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpPersonale.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpPayAreaCom.Visible = False
                    MyGlobalVariables.globalForm.gestioneCard.grpGuest.Visible = False
                End If

                ' Reached by every type accepted at the top. enablePageItems reopens the page for
                ' editing, and the status turns green with language text 895.
                MyGlobalVariables.globalForm.gestioneCard.enablePageItems()
                MyGlobalVariables.globalForm.gestioneCard.lblCardProgrammingStatus.ForeColor = Color.DarkGreen
                MyGlobalVariables.globalForm.gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(895, 255) '"Card Redy to be written"
            End If
        Catch
            ' The Catch takes every exception type and keeps no detail. The user only sees the red
            ' status set by showErrorFromScralb.
            showErrorFromScralb()
        End Try
    End Sub

    ''' <summary>
    ''' Puts the page in its error state: items are re-enabled through the global instance, and the
    ''' status label turns red with language text 896.
    ''' </summary>
    Sub showErrorFromScralb()
        MyGlobalVariables.globalForm.gestioneCard.enablePageItems()
        MyGlobalVariables.globalForm.gestioneCard.enablePageItems()
        MyGlobalVariables.globalForm.gestioneCard.lblCardProgrammingStatus.ForeColor = Color.Red
        MyGlobalVariables.globalForm.gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(896, 255) '"Error with the Card Readed from scralb please try agin"
    End Sub

    ''' <summary>
    ''' Sets nr check boxes from a bit string written most-significant bit first. Walking i from nr
    ''' down to 1 pairs box arr(nr - i) with character i, so box 0 takes the last character. For
    ''' "00000101" with nr 8, boxes 0 and 2 are checked and the others cleared. Any character other
    ''' than "1", including positions past the end of bmp, clears its box. arr must hold at least nr
    ''' boxes.
    ''' </summary>
    Sub updateCheckBox(ByVal arr As ArrayList, ByVal bmp As String, ByVal nr As Integer)
        For i As Integer = nr To 1 Step -1
            Dim chkB As CheckBox = arr(nr - i)
            If Mid(bmp, i, 1) = "1" Then
                chkB.Checked = True
            Else
                chkB.Checked = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Unchecks every box in the nine eight-box groups by feeding them all-zero strings. Each box
    ''' that was checked raises CheckedChanged, and its handler restores the unchecked colours.
    ''' </summary>
    Sub clearCheckBoxes()
        updateCheckBox(chkSubPlant, "00000000", 8)
        updateCheckBox(chkZoneLow, "00000000", 8)
        updateCheckBox(chkZoneHig, "00000000", 8)
        updateCheckBox(chkAreeComGuestLow, "00000000", 8)
        updateCheckBox(chkAreeComGuestHig, "00000000", 8)
        updateCheckBox(chkServiceRoomLow, "00000000", 8)
        updateCheckBox(chkServiceRoomHig, "00000000", 8)
        updateCheckBox(chkAreeComServiceLow, "00000000", 8)
        updateCheckBox(chkAreeComServiceHig, "00000000", 8)
    End Sub

    ''' <summary>
    ''' Clicking the card picture opens pnlTypeChange. The pictures and labels in that panel,
    ''' handled in the region below, pick a new card type.
    ''' </summary>
    Private Sub pBoxCardType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pBoxCardType.Click
        pnlTypeChange.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the form instead of closing it, so the instance and its controls survive. While it is
    ''' hidden, fillPage ignores incoming card data.
    ''' </summary>
    Private Sub btnCloseW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseW.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Shared look for the eight sub-plant boxes: checked shows black text on lime. Unchecked uses
    ''' a fore colour with alpha 0, so the text is fully transparent, over a transparent background.
    ''' </summary>
    Private Sub chkSubPlant01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSubPlant08.CheckedChanged, chkSubPlant07.CheckedChanged, chkSubPlant06.CheckedChanged, chkSubPlant05.CheckedChanged, chkSubPlant04.CheckedChanged, chkSubPlant03.CheckedChanged, chkSubPlant02.CheckedChanged, chkSubPlant01.CheckedChanged
        Dim myvar As CheckBox = sender
        If myvar.Checked Then
            myvar.ForeColor = Color.Black
            myvar.BackColor = Color.Lime
        Else
            myvar.ForeColor = Color.FromArgb(0, 244, 244, 244)
            myvar.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Same checked and unchecked colouring, applied to the sixteen service common-area boxes.
    ''' </summary>
    Private Sub chkAreeComService01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAreeComService16.CheckedChanged, chkAreeComService15.CheckedChanged, chkAreeComService14.CheckedChanged, chkAreeComService13.CheckedChanged, chkAreeComService12.CheckedChanged, chkAreeComService11.CheckedChanged, chkAreeComService10.CheckedChanged, chkAreeComService09.CheckedChanged, chkAreeComService08.CheckedChanged, chkAreeComService07.CheckedChanged, chkAreeComService06.CheckedChanged, chkAreeComService05.CheckedChanged, chkAreeComService04.CheckedChanged, chkAreeComService03.CheckedChanged, chkAreeComService02.CheckedChanged, chkAreeComService01.CheckedChanged
        Dim myvar As CheckBox = sender
        If myvar.Checked Then
            myvar.ForeColor = Color.Black
            myvar.BackColor = Color.Lime
        Else
            myvar.ForeColor = Color.FromArgb(0, 244, 244, 244)
            myvar.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Same colouring for the sixteen guest common-area boxes that fillPage sets from the two low
    ''' bytes of the bitmap.
    ''' </summary>
    Private Sub chkAreeComGuest7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAreeComGuest16.CheckedChanged, chkAreeComGuest15.CheckedChanged, chkAreeComGuest14.CheckedChanged, chkAreeComGuest13.CheckedChanged, chkAreeComGuest12.CheckedChanged, chkAreeComGuest11.CheckedChanged, chkAreeComGuest10.CheckedChanged, chkAreeComGuest9.CheckedChanged, chkAreeComGuest8.CheckedChanged, chkAreeComGuest7.CheckedChanged, chkAreeComGuest6.CheckedChanged, chkAreeComGuest5.CheckedChanged, chkAreeComGuest4.CheckedChanged, chkAreeComGuest3.CheckedChanged, chkAreeComGuest2.CheckedChanged, chkAreeComGuest1.CheckedChanged
        Dim myvar As CheckBox = sender
        If myvar.Checked Then
            myvar.ForeColor = Color.Black
            myvar.BackColor = Color.Lime
        Else
            myvar.ForeColor = Color.FromArgb(0, 244, 244, 244)
            myvar.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Same colouring for the sixteen service-room boxes, which the staff fill takes from bytes 2
    ''' and 3 of the common-area bitmap.
    ''' </summary>
    Private Sub chkServiceRoom01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkServiceRoom16.CheckedChanged, chkServiceRoom15.CheckedChanged, chkServiceRoom14.CheckedChanged, chkServiceRoom13.CheckedChanged, chkServiceRoom12.CheckedChanged, chkServiceRoom11.CheckedChanged, chkServiceRoom10.CheckedChanged, chkServiceRoom09.CheckedChanged, chkServiceRoom08.CheckedChanged, chkServiceRoom07.CheckedChanged, chkServiceRoom06.CheckedChanged, chkServiceRoom05.CheckedChanged, chkServiceRoom04.CheckedChanged, chkServiceRoom03.CheckedChanged, chkServiceRoom02.CheckedChanged, chkServiceRoom01.CheckedChanged
        Dim myvar As CheckBox = sender
        If myvar.Checked Then
            myvar.ForeColor = Color.Black
            myvar.BackColor = Color.Lime
        Else
            myvar.ForeColor = Color.FromArgb(0, 244, 244, 244)
            myvar.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Same colouring for the sixteen floor boxes, which the staff fill sets from the high and low
    ''' bytes of the floor bitmap.
    ''' </summary>
    Private Sub chkZone01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkZone16.CheckedChanged, chkZone15.CheckedChanged, chkZone14.CheckedChanged, chkZone13.CheckedChanged, chkZone12.CheckedChanged, chkZone11.CheckedChanged, chkZone10.CheckedChanged, chkZone09.CheckedChanged, chkZone08.CheckedChanged, chkZone07.CheckedChanged, chkZone06.CheckedChanged, chkZone05.CheckedChanged, chkZone04.CheckedChanged, chkZone03.CheckedChanged, chkZone02.CheckedChanged, chkZone01.CheckedChanged
        Dim myvar As CheckBox = sender
        If myvar.Checked Then
            myvar.ForeColor = Color.Black
            myvar.BackColor = Color.Lime
        Else
            myvar.ForeColor = Color.FromArgb(0, 244, 244, 244)
            myvar.BackColor = Color.Transparent
        End If
    End Sub

    ''' <summary>
    ''' Runs only on a user click, not when fillPage sets Checked in code. Unchecking resets both
    ''' dates to today and both time texts to "00", then disables the six date and time controls.
    ''' Checking re-enables them and keeps whatever values they hold.
    ''' </summary>
    Private Sub chkUseDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseDate.Click
        If chkUseDate.Checked Then
            Me.lblValidFrom.Enabled = True
            Me.lblValidTo.Enabled = True
            Me.datePkrStartD.Enabled = True
            Me.datePkrEndD.Enabled = True
            Me.datePkrStartT.Enabled = True
            Me.datePkrEndT.Enabled = True
        Else 'reset settings
            datePkrStartD.Value = DateTime.Now
            datePkrEndD.Value = DateTime.Now
            datePkrStartT.Text = "00"
            datePkrEndT.Text = "00"

            Me.lblValidFrom.Enabled = False
            Me.lblValidTo.Enabled = False
            Me.datePkrStartD.Enabled = False
            Me.datePkrEndD.Enabled = False
            Me.datePkrStartT.Enabled = False
            Me.datePkrEndT.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds an 8-character bit string, most-significant bit first, by testing bits 0 to 7 and
    ''' putting each new digit in front. So 5 gives "00000101" and 200 gives "11001000". Bits above
    ''' 7 are ignored, so 256 gives "00000000". With spaced, a space goes in front after every bit,
    ''' giving 16 characters with a leading space. The updateCheckBox calls in fillPage use the
    ''' unspaced form.
    ''' </summary>
    Function byte2binary(ByVal val As Integer, Optional ByVal spaced As Boolean = False) As String
        Dim b As String = ""
        For i = 0 To 7
            ' 2 ^ i is a Double. And turns it into an integer mask, and a non-zero result counts
            ' as True.
            If val And 2 ^ i Then
                b = "1" & b
            Else
                b = "0" & b
            End If
            If spaced Then
                b = " " & b
            End If
        Next
        Return b
    End Function

    ''' <summary>
    ''' Reverses updateCheckBox for eight boxes: box i adds 2^i, so boxes 0 and 2 checked give 5,
    ''' and byte2binary of 5 re-checks the same boxes. Only the first eight items are read, so the
    ''' result stays between 0 and 255. checked is bound at run time, so every item must expose that
    ''' property.
    ''' </summary>
    Function binaryToByte(ByVal val As ArrayList) As UShort
        Dim a As UShort = 0
        For i = 0 To 7
            If val(i).checked = True Then a = a + (2 ^ i)
        Next
        Return a
    End Function

    ''' <summary>
    ''' Upper-cases the key first so a to f are accepted as A to F. It then keeps backspace (8),
    ''' digits 0 to 9 (48 to 57) and A to F (65 to 70). Any other key is replaced by Chr(0), so no
    ''' character is typed. It serves the plant and guest-number boxes, which fillPage fills in hex.
    ''' </summary>
    Private Sub txtPlant_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPlant.KeyPress, txtGuestNr.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        If Asc(e.KeyChar) = 8 Or (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) >= 65 And Asc(e.KeyChar) <= 70) Then
            'accept and do nothing
        Else
            'refuse
            e.KeyChar = Chr(0)
        End If
    End Sub


#Region "Card Type Change PicturesBox"

    ''' <summary>
    ''' Each picture in the type panel shares a handler with its two labels, so a click on any of
    ''' the three passes the same type constant to cardFrameStatus.
    ''' </summary>
    Private Sub pGuest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pGuest.Click, Label53.Click, Label54.Click
        cardFrameStatus(LibScralb.ScralbCardData.CARD_TYPE_GUEST)
    End Sub

    ''' <summary>
    ''' Super guest maps to CARD_TYPE_SUPER_GUEST, the upper end of the guest range that fillPage
    ''' tests with &lt;=.
    ''' </summary>
    Private Sub pSuperGuest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pSuperGuest.Click, Label55.Click, Label56.Click
        cardFrameStatus(LibScralb.ScralbCardData.CARD_TYPE_SUPER_GUEST)
    End Sub

    ''' <summary>
    ''' Maintenance, like waitress and passe-partout, is a staff type that fillPage shows with the
    ''' lime staff layout.
    ''' </summary>
    Private Sub pMaintenance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pMaintenance.Click, Label59.Click, Label581.Click
        cardFrameStatus(LibScralb.ScralbCardData.CARD_TYPE_MAINTENANCE)
    End Sub

    Private Sub pWaitress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pWaitress.Click, Label57.Click, Label58.Click
        cardFrameStatus(LibScralb.ScralbCardData.CARD_TYPE_WAITRESS)
    End Sub

    Private Sub pPassePartout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pPassePartout.Click, Label67.Click, Label68.Click
        cardFrameStatus(LibScralb.ScralbCardData.CARD_TYPE_PASSE_PARTOUT)
    End Sub

    ''' <summary>
    ''' Master and sub-master share the dark-orange master layout in fillPage.
    ''' </summary>
    Private Sub pMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pMaster.Click, Label65.Click, Label66.Click
        cardFrameStatus(LibScralb.ScralbCardData.CARD_TYPE_MASTER)
    End Sub

    Private Sub pSubMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pSubMaster.Click, Label63.Click, Label64.Click
        cardFrameStatus(LibScralb.ScralbCardData.CARD_TYPE_SUBMASTER)
    End Sub

    ''' <summary>
    ''' Eraser is offered here too, although fillPage hides every data group for that type.
    ''' </summary>
    Private Sub pEraser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pEraser.Click, Label61.Click, Label62.Click
        cardFrameStatus(LibScralb.ScralbCardData.CARD_TYPE_ERASER)
    End Sub
#End Region

End Class
