' Sets up the card management form and handles reading a card. frmGestioneCardInit fills
' index-based lists that pair each card type with an icon and a name. It also groups the numbered
' pay-area, sub-plant, service, guest-area and zone controls, then puts the form in its Guest
' starting layout. btnReadCard_Click blanks every card field, locks the action buttons through
' disablePageItems and asks the serial link for card data. enablePageItems lifts that lock. The
' lists can be used only after frmGestioneCardInit has filled them.
Imports System.ComponentModel

Partial Public Class frmGestioneCard

    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region

#Region "Program Form Initialization"

    ''' <summary>
    ''' Each list is cleared before it is filled, so calling this again rebuilds the lists instead
    ''' of doubling them. It then sets the Guest layout: guest room data and the pay/common area
    ''' group are shown, while the staff and master groups are hidden.
    ''' </summary>
    Public Sub frmGestioneCardInit()


        '--------------------------------------------------
        'Initialize arrays for iButton aux variables, RS232 card management
        imgCardColl.Clear()
        ' Icon order is the card type index: 0 Unknown through 8 Eraser, the same order as
        ' txtCardColl. Guest (1) and Super Guest (5) share one image, so the icon alone cannot
        ' tell them apart.
        imgCardColl.Add(My.Resources.btnHelp)                           'Unknown
        imgCardColl.Add(My.Resources.SuperguestOrchid)                    'Guest
        imgCardColl.Add(My.Resources.Chambermaid)                   'Chambermaid
        imgCardColl.Add(My.Resources.Maintenance)                'Maintenance
        imgCardColl.Add(My.Resources.Security)                  'Pass partous
        imgCardColl.Add(My.Resources.SuperguestOrchid)                   'Super Guest
        imgCardColl.Add(My.Resources.Master)                           'Master
        imgCardColl.Add(My.Resources.Submaster)                       'Submaster
        imgCardColl.Add(My.Resources.Eraser)

        ' The four area lists run in parallel: index 0 in each holds the controls numbered 1, up
        ' to index 7 for number 8. Index i in the label, checkbox, date picker and text lists
        ' therefore refers to the same area slot.
        lblAreaComPayS.Clear()
        lblAreaComPayS.Add(lblAreaComPay1)      'Area com on card pay object
        lblAreaComPayS.Add(lblAreaComPay2)
        lblAreaComPayS.Add(lblAreaComPay3)
        lblAreaComPayS.Add(lblAreaComPay4)
        lblAreaComPayS.Add(lblAreaComPay5)
        lblAreaComPayS.Add(lblAreaComPay6)
        lblAreaComPayS.Add(lblAreaComPay7)
        lblAreaComPayS.Add(lblAreaComPay8)

        ' These are the same chkAreaPay controls that btnReadCard_Click clears one by one.
        chkAreaComPayS.Clear()
        chkAreaComPayS.Add(chkAreaPay1)        'dates to be used/not used
        chkAreaComPayS.Add(chkAreaPay2)
        chkAreaComPayS.Add(chkAreaPay3)
        chkAreaComPayS.Add(chkAreaPay4)
        chkAreaComPayS.Add(chkAreaPay5)
        chkAreaComPayS.Add(chkAreaPay6)
        chkAreaComPayS.Add(chkAreaPay7)
        chkAreaComPayS.Add(chkAreaPay8)


        pkrAreaComPayS.Clear()
        pkrAreaComPayS.Add(datePkrAreaComS1)
        pkrAreaComPayS.Add(datePkrAreaComS2)
        pkrAreaComPayS.Add(datePkrAreaComS3)
        pkrAreaComPayS.Add(datePkrAreaComS4)
        pkrAreaComPayS.Add(datePkrAreaComS5)
        pkrAreaComPayS.Add(datePkrAreaComS6)
        pkrAreaComPayS.Add(datePkrAreaComS7)
        pkrAreaComPayS.Add(datePkrAreaComS8)

        txtAreaComPayS.Clear()
        txtAreaComPayS.Add(txtAreaComCR1)
        txtAreaComPayS.Add(txtAreaComCR2)
        txtAreaComPayS.Add(txtAreaComCR3)
        txtAreaComPayS.Add(txtAreaComCR4)
        txtAreaComPayS.Add(txtAreaComCR5)
        txtAreaComPayS.Add(txtAreaComCR6)
        txtAreaComPayS.Add(txtAreaComCR7)
        txtAreaComPayS.Add(txtAreaComCR8)


        ' Eight sub-plant checkboxes, so index 0 is chkSubPlant01 and index 7 is chkSubPlant08.
        chkSubPlant.Clear()
        chkSubPlant.Add(chkSubPlant01)
        chkSubPlant.Add(chkSubPlant02)
        chkSubPlant.Add(chkSubPlant03)
        chkSubPlant.Add(chkSubPlant04)
        chkSubPlant.Add(chkSubPlant05)
        chkSubPlant.Add(chkSubPlant06)
        chkSubPlant.Add(chkSubPlant07)
        chkSubPlant.Add(chkSubPlant08)


        ' Sixteen service checkboxes are split into two lists of eight. Low holds 01 to 08, and
        ' Hig holds 09 to 16, so Hig index 0 is chkAreeComService09.
        chkAreeComServiceLow.Clear()
        chkAreeComServiceLow.Add(chkAreeComService01)
        chkAreeComServiceLow.Add(chkAreeComService02)
        chkAreeComServiceLow.Add(chkAreeComService03)
        chkAreeComServiceLow.Add(chkAreeComService04)
        chkAreeComServiceLow.Add(chkAreeComService05)
        chkAreeComServiceLow.Add(chkAreeComService06)
        chkAreeComServiceLow.Add(chkAreeComService07)
        chkAreeComServiceLow.Add(chkAreeComService08)

        chkAreeComServiceHig.Clear()
        chkAreeComServiceHig.Add(chkAreeComService09)
        chkAreeComServiceHig.Add(chkAreeComService10)
        chkAreeComServiceHig.Add(chkAreeComService11)
        chkAreeComServiceHig.Add(chkAreeComService12)
        chkAreeComServiceHig.Add(chkAreeComService13)
        chkAreeComServiceHig.Add(chkAreeComService14)
        chkAreeComServiceHig.Add(chkAreeComService15)
        chkAreeComServiceHig.Add(chkAreeComService16)

        ' Same Low/Hig split for the room service checkboxes: 01 to 08, then 09 to 16.
        chkServiceRoomLow.Clear()
        chkServiceRoomLow.Add(chkServiceRoom01)
        chkServiceRoomLow.Add(chkServiceRoom02)
        chkServiceRoomLow.Add(chkServiceRoom03)
        chkServiceRoomLow.Add(chkServiceRoom04)
        chkServiceRoomLow.Add(chkServiceRoom05)
        chkServiceRoomLow.Add(chkServiceRoom06)
        chkServiceRoomLow.Add(chkServiceRoom07)
        chkServiceRoomLow.Add(chkServiceRoom08)

        chkServiceRoomHig.Clear()
        chkServiceRoomHig.Add(chkServiceRoom09)
        chkServiceRoomHig.Add(chkServiceRoom10)
        chkServiceRoomHig.Add(chkServiceRoom11)
        chkServiceRoomHig.Add(chkServiceRoom12)
        chkServiceRoomHig.Add(chkServiceRoom13)
        chkServiceRoomHig.Add(chkServiceRoom14)
        chkServiceRoomHig.Add(chkServiceRoom15)
        chkServiceRoomHig.Add(chkServiceRoom16)

        ' Same split for the guest common areas. Here the controls are numbered without a leading
        ' zero, 1 to 8 and 9 to 16.
        chkAreeComGuestLow.Clear()
        chkAreeComGuestLow.Add(chkAreeComGuest1)
        chkAreeComGuestLow.Add(chkAreeComGuest2)
        chkAreeComGuestLow.Add(chkAreeComGuest3)
        chkAreeComGuestLow.Add(chkAreeComGuest4)
        chkAreeComGuestLow.Add(chkAreeComGuest5)
        chkAreeComGuestLow.Add(chkAreeComGuest6)
        chkAreeComGuestLow.Add(chkAreeComGuest7)
        chkAreeComGuestLow.Add(chkAreeComGuest8)

        chkAreeComGuestHig.Clear()
        chkAreeComGuestHig.Add(chkAreeComGuest9)
        chkAreeComGuestHig.Add(chkAreeComGuest10)
        chkAreeComGuestHig.Add(chkAreeComGuest11)
        chkAreeComGuestHig.Add(chkAreeComGuest12)
        chkAreeComGuestHig.Add(chkAreeComGuest13)
        chkAreeComGuestHig.Add(chkAreeComGuest14)
        chkAreeComGuestHig.Add(chkAreeComGuest15)
        chkAreeComGuestHig.Add(chkAreeComGuest16)

        ' Same split for the zones: 01 to 08 in Low, 09 to 16 in Hig.
        chkZoneLow.Clear()
        chkZoneLow.Add(chkZone01)
        chkZoneLow.Add(chkZone02)
        chkZoneLow.Add(chkZone03)
        chkZoneLow.Add(chkZone04)
        chkZoneLow.Add(chkZone05)
        chkZoneLow.Add(chkZone06)
        chkZoneLow.Add(chkZone07)
        chkZoneLow.Add(chkZone08)

        chkZoneHig.Clear()
        chkZoneHig.Add(chkZone09)
        chkZoneHig.Add(chkZone10)
        chkZoneHig.Add(chkZone11)
        chkZoneHig.Add(chkZone12)
        chkZoneHig.Add(chkZone13)
        chkZoneHig.Add(chkZone14)
        chkZoneHig.Add(chkZone15)
        chkZoneHig.Add(chkZone16)

        'Card collection array
        txtCardColl.Clear()
        ' Display names in the same index order as imgCardColl, so one index selects both name and
        ' icon.
        txtCardColl.Add("Unknown")
        txtCardColl.Add("Guest")
        txtCardColl.Add("Chambermaid")
        txtCardColl.Add("Maintenance")
        txtCardColl.Add("Passe Partout")
        txtCardColl.Add("Super Guest")
        txtCardColl.Add("Master")
        txtCardColl.Add("Sub-Master")
        txtCardColl.Add("Eraser")
        'relative initialization
        lblCardType.Text = "Guest"
        ' "01" is the code paired with lblCardType, matching Guest's position 1 in both lists.
        lblType.Text = "01"
        ' Index 1 selects the Guest icon. It works only because imgCardColl was filled above, in
        ' that order.
        pBoxCardType.Image = imgCardColl.Item(1)
        pnlMaster.Enabled = True
        grpGuestRoom.Enabled = True
        ' These four lines go through the global form reference rather than Me, so they act on
        ' whichever instance that reference holds.
        MyGlobalVariables.globalForm.gestioneCard.grpGuestRoomData.Visible = True
        MyGlobalVariables.globalForm.gestioneCard.grpPersonale.Visible = False
        MyGlobalVariables.globalForm.gestioneCard.grpMasterCard.Visible = False
        MyGlobalVariables.globalForm.gestioneCard.grpPayAreaCom.Visible = True
        ' Moves the pay/common area group to a fixed point, 22 across and 340 down, in the Guest
        ' layout.
        pos.X = 22
        pos.Y = 340
        MyGlobalVariables.globalForm.gestioneCard.grpPayAreaCom.Location = pos
        ' Validity dates start disabled, so the start and end date and time pickers cannot be
        ' edited in the initial state.
        lblValidFrom.Enabled = False
        lblValidTo.Enabled = False
        datePkrStartD.Enabled = False
        datePkrEndD.Enabled = False
        datePkrStartT.Enabled = False
        datePkrEndT.Enabled = False

        lblCardProgrammingStatus.ForeColor = Color.DarkGray
        ' Grey status text taken from the language table marks the idle state, before any read.
        lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(893, 255)
    End Sub

#End Region

#Region "Program Controls initialization"

    ''' <summary>
    ''' Works only when the serial option chkSerialeALB is ticked; otherwise it just shows a
    ''' message. It blanks the form first, so a field the new card does not fill stays empty instead
    ''' of showing the last card's value.
    ''' </summary>
    Private Sub btnReadCard_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReadCard.Click
        'here we must send the "read card command to the box"
        If frmMainMDI.serial.chkSerialeALB.Checked Then
            'clear object check boxes
            clearCheckBoxes()


            'NOT VISIBLE ON GUI
            chkUseDate.Checked = False
            ' Cleared one by one; the same controls are also reachable as chkAreaComPayS.
            chkAreaPay1.Checked = False   'bit map for area coms 1st section
            chkAreaPay2.Checked = False   'bit map for area coms 2nd section
            chkAreaPay3.Checked = False   'bit map for area coms 3rd section
            chkAreaPay4.Checked = False   'bit map for area coms 4th section
            chkAreaPay5.Checked = False   'bit map for area coms 5th section
            chkAreaPay6.Checked = False   'bit map for area coms 6th section
            chkAreaPay7.Checked = False   'bit map for area coms 7th section
            chkAreaPay8.Checked = False
            ' Their credits go too: a credit left from the last card would be written for an
            ' unticked area.
            For Each txt In txtAreaComPayS
                txt.Text = ""
            Next

            chkUseDate.Checked = False

            'Smart card reading
            txtPlant.Text = ""
            ' Card identity fields are blanked so data from the previous card cannot be carried
            ' into a later write.
            txtGuestNr.Text = ""
            lblSerialNumber.Text = ""

            txtSubPlantNumber.Text = ""
            txtFloorNumber.Text = ""    ' internal use - guest only
            txtRoomNumber.Text = ""    ' internal use - guest only

            'card type
            lblCardType.Text = ""
            ' Cleared together with lblCardType because the two hold a code and its text for the
            ' same card type.
            lblType.Text = "" 'value/text pair

            'pay & common object
            '---------------------------------------------------
            txtPayAccess.Text = "" 'value/text pair

            'Common area object names
            txtAreaCom.Text = ""


            ' No icon means no card type is known until the reply arrives.
            pBoxCardType.Image = Nothing

            ' Read, write, init and close stay disabled until enablePageItems runs. This stops a
            ' second request or a close while one is pending.
            disablePageItems()
            ' Orange status text from the language table marks the read as in progress.
            lblCardProgrammingStatus.ForeColor = Color.DarkOrange
            lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(899, 255)

            ' The request is sent only after the form is cleared and locked. Anything this call
            ' fills in therefore lands on a blank form.
            frmMainMDI.serial.scralbDataRequest()
        Else
            ' Orange message box with language text, shown when the serial option is not ticked.
            ' No fields are changed.
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(834, 255), " ", My.Resources.iTools, False, False)
        End If

    End Sub

    ''' <summary>
    ''' Grey button images go with the disabled state, so a locked read or write button looks
    ''' different.
    ''' </summary>
    Private Sub disablePageItems()
        btnInitCard.Enabled = False
        btnWriteCard.Enabled = False
        btnReadCard.BackgroundImage = My.Resources.CheckInGrey
        btnWriteCard.BackgroundImage = My.Resources.CheckOutGray
        btnReadCard.Enabled = False
        btnCloseW.Enabled = False
    End Sub

    ''' <summary>
    ''' Reverses disablePageItems exactly, restoring the green read and red write images along with
    ''' the enabled state.
    ''' </summary>
    Private Sub enablePageItems()
        btnInitCard.Enabled = True
        btnWriteCard.Enabled = True
        btnReadCard.Enabled = True
        btnReadCard.BackgroundImage = My.Resources.CheckInGreen
        btnWriteCard.BackgroundImage = My.Resources.CheckOutRed
        btnCloseW.Enabled = True
    End Sub

#End Region

End Class
