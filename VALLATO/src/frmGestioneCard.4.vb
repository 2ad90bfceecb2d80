' Adapts the card management form to one card type. cardFrameStatus first sets the programming
' status from the serial checkbox on the main MDI form. It then shows, hides or enables the data
' groups for the type, fills default field values and moves the pay/common-area group. It ends by
' closing the type-change panel, which pExit_Click also closes without applying anything. Controls
' are reached either directly or through the gestioneCard property, which returns the form itself,
' so both spellings act on the same instance, and the field pos carries the group's target
' location from the Select Case to the final placement step.
Imports System.IO.Ports
Imports System.Drawing.Font
Imports System.Collections
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.BitConverter
Imports MyGlobalVariables

Partial Public Class frmGestioneCard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes a card type code from 1 to 8, which picks the label colour, the visible groups and the
    ''' two-digit text in lblType, and also indexes the image and name collections at the end. For a
    ''' value outside 1 to 8 no Case runs, so visibility, defaults and pos keep whatever the
    ''' previous call left, but the collection lookups still use the raw value.
    ''' </summary>
    Private Sub cardFrameStatus(ByVal crdType As Integer)
        Dim coloreEtichettaCardType As Color

        Dim tipoCard As Integer

        Dim posizioneGruppo As Point

        'ripristino abilitazione pagine e pulsanti
        'Esegue solo se ci sono le condizioni corrette
        If frmMainMDI.serial.chkSerialeALB.Checked Then
            ' With the serial link box ticked the page items are re-enabled and the status label
            ' turns green with language text 892; the read and write buttons are not touched here,
            ' only through enablePageItems.
            gestioneCard.enablePageItems()

            gestioneCard.lblCardProgrammingStatus.ForeColor = Color.Lime
            gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(892, 255)

        Else
            ' Without the serial link the status goes grey with text 893, the presence picture
            ' shows the disabled card, and both read and write buttons are disabled with grey
            ' images, so neither can be clicked whatever type is chosen.
            gestioneCard.lblCardProgrammingStatus.ForeColor = Color.DarkGray
            gestioneCard.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(893, 255)
            Me.imgCardPresenceStatus.Image = My.Resources.CARD_trasp_disabled
            gestioneCard.btnReadCard.Enabled = False
            gestioneCard.btnWriteCard.Enabled = False
            gestioneCard.btnReadCard.BackgroundImage = My.Resources.CheckInGrey
            gestioneCard.btnWriteCard.BackgroundImage = My.Resources.CheckOutGray

        End If

        ' Types 1 and 5 (orchid) show the guest room, guest and common-area groups; 2, 3 and 4
        ' (lime) show the staff group; 6 and 7 (dark orange) show the master card layout, while 8
        ' hides the guest room, staff, master, pay and common-area groups.
        Select Case crdType
            Case Is = 1
                gestioneCard.lblCardType.ForeColor = Color.Orchid
                gestioneCard.lblType.ForeColor = Color.Orchid


                gestioneCard.grpGuestRoomData.Visible = True
                gestioneCard.grpPersonale.Visible = False
                gestioneCard.grpMasterCard.Visible = False
                gestioneCard.grpPayAreaCom.Visible = True
                gestioneCard.chkForceNumber.Enabled = True
                gestioneCard.GrpGuestCommonArea.Visible = True
                gestioneCard.grpDateRestrictions.Enabled = True
                gestioneCard.chkUseDate.Enabled = True
                gestioneCard.grpGuestRoomData.Visible = True
                gestioneCard.grpGuest.Visible = True
                gestioneCard.txtPlant.ReadOnly = False
                ' Guest-style layouts put the pay/common-area group at (22, 340); staff types 2 to
                ' 4 use (22, 350), ten pixels lower.
                pos.X = 22
                pos.Y = 340
                lblType.Text = "01"
                ' Default guest address is room, sub-plant and floor "01" with guest number
                ' "0000"; types 2 and 4 leave these fields as they were, while type 3 resets all
                ' but the room number.
                txtRoomNumber.Text = "01"
                txtSubPlantNumber.Text = "01"
                txtFloorNumber.Text = "01"
                txtGuestNr.Text = "0000"

            Case Is = 2
                gestioneCard.lblCardType.ForeColor = Color.Lime
                gestioneCard.lblType.ForeColor = Color.Lime


                gestioneCard.grpGuestRoomData.Visible = False
                gestioneCard.grpPersonale.Visible = True
                gestioneCard.grpMasterCard.Visible = False
                gestioneCard.grpPayAreaCom.Visible = True

                gestioneCard.GrpGuestCommonArea.Visible = False
                gestioneCard.grpDateRestrictions.Enabled = True
                gestioneCard.chkUseDate.Enabled = True
                gestioneCard.grpGuestRoomData.Visible = False
                gestioneCard.txtPlant.ReadOnly = False
                pos.X = 22
                pos.Y = 350
                lblType.Text = "02"

            Case Is = 3
                gestioneCard.lblCardType.ForeColor = Color.Lime
                gestioneCard.lblType.ForeColor = Color.Lime


                gestioneCard.grpGuestRoomData.Visible = False
                gestioneCard.grpPersonale.Visible = True
                gestioneCard.grpMasterCard.Visible = False
                gestioneCard.grpPayAreaCom.Visible = True

                gestioneCard.GrpGuestCommonArea.Visible = False
                gestioneCard.grpDateRestrictions.Enabled = True
                gestioneCard.chkUseDate.Enabled = True
                gestioneCard.grpGuestRoomData.Visible = False
                gestioneCard.txtPlant.ReadOnly = False
                pos.X = 22
                pos.Y = 350
                lblType.Text = "03"
                txtSubPlantNumber.Text = "01"
                txtFloorNumber.Text = "01"
                txtGuestNr.Text = "0000"

            Case Is = 4
                gestioneCard.lblCardType.ForeColor = Color.Lime
                gestioneCard.lblType.ForeColor = Color.Lime

                gestioneCard.grpGuestRoomData.Visible = False
                gestioneCard.grpPersonale.Visible = True
                gestioneCard.grpMasterCard.Visible = False
                gestioneCard.grpPayAreaCom.Visible = True

                gestioneCard.GrpGuestCommonArea.Visible = False
                gestioneCard.grpDateRestrictions.Enabled = True
                gestioneCard.chkUseDate.Enabled = True
                gestioneCard.grpGuestRoomData.Visible = False
                gestioneCard.txtPlant.ReadOnly = False
                pos.X = 22
                pos.Y = 350
                lblType.Text = "04"

            Case Is = 5
                gestioneCard.lblCardType.ForeColor = Color.Orchid
                gestioneCard.lblType.ForeColor = Color.Orchid

                gestioneCard.grpGuestRoomData.Visible = True
                gestioneCard.grpPersonale.Visible = False
                gestioneCard.grpMasterCard.Visible = False
                gestioneCard.grpPayAreaCom.Visible = True
                gestioneCard.chkForceNumber.Enabled = True
                gestioneCard.GrpGuestCommonArea.Visible = True
                gestioneCard.grpDateRestrictions.Enabled = True
                gestioneCard.chkUseDate.Enabled = True
                gestioneCard.grpGuestRoomData.Visible = True
                gestioneCard.grpGuestRoomData.Visible = True
                gestioneCard.grpGuest.Visible = True
                gestioneCard.txtPlant.ReadOnly = False
                pos.X = 22
                pos.Y = 340
                lblType.Text = "05"
                txtRoomNumber.Text = "01"
                txtSubPlantNumber.Text = "01"
                txtFloorNumber.Text = "01"
                txtGuestNr.Text = "0000"

            Case Is = 6
                gestioneCard.lblCardType.ForeColor = Color.DarkOrange
                gestioneCard.lblType.ForeColor = Color.DarkOrange

                gestioneCard.grpGuestRoomData.Visible = True
                gestioneCard.grpPersonale.Visible = False
                gestioneCard.grpMasterCard.Visible = True
                gestioneCard.grpMasterCard.Enabled = True
                gestioneCard.grpPayAreaCom.Visible = False
                gestioneCard.GrpGuestCommonArea.Visible = False
                ' Type 6 disables date restrictions but leaves chkUseDate as the previous type set
                ' it, and it assigns no pos, so grpPayAreaCom keeps its former location while
                ' hidden.
                gestioneCard.grpDateRestrictions.Enabled = False

                gestioneCard.grpMasterCard.Visible = True
                gestioneCard.pnlMaster.Enabled = True
                gestioneCard.pnlMaster.Visible = True
                ' Overwritten just below: the plant field stays editable only for a logged ALB or
                ' AVE user and otherwise becomes read-only; types 7 and 8 apply the same rule.
                gestioneCard.txtPlant.ReadOnly = False

                'Gestione Master Card ALB e AVE
                If (frmMainMDI.LoggedAlblUser) Or (frmMainMDI.LoggedAveUser) Then
                    gestioneCard.txtPlant.ReadOnly = False
                Else
                    gestioneCard.txtPlant.ReadOnly = True

                End If

                lblType.Text = "06"
                pnlMaster.Visible = True
                gestioneCard.grpGuest.Visible = True
                gestioneCard.chkForceNumber.Enabled = False
                txtRoomNumber.Text = "01"
                txtSubPlantNumber.Text = "01"
                txtFloorNumber.Text = "01"
                ' Master types also default the pay access and common area fields to "01", which
                ' the other types do not touch.
                txtPayAccess.Text = "01"
                txtAreaCom.Text = "01"
                txtGuestNr.Text = "0000"

            Case Is = 7
                gestioneCard.lblCardType.ForeColor = Color.DarkOrange
                gestioneCard.lblType.ForeColor = Color.DarkOrange

                gestioneCard.grpPersonale.Visible = False
                gestioneCard.grpMasterCard.Visible = True
                gestioneCard.grpMasterCard.Enabled = True
                gestioneCard.grpPayAreaCom.Visible = False
                gestioneCard.GrpGuestCommonArea.Visible = False
                gestioneCard.grpDateRestrictions.Enabled = False
                gestioneCard.chkUseDate.Enabled = False

                gestioneCard.grpMasterCard.Visible = True
                gestioneCard.pnlMaster.Enabled = True
                gestioneCard.grpMasterCard.Enabled = True
                gestioneCard.grpMasterCard.Visible = True
                gestioneCard.pnlMaster.Visible = True
                gestioneCard.grpGuestRoomData.Visible = True
                gestioneCard.chkForceNumber.Enabled = False
                gestioneCard.grpGuest.Visible = True
                'Gestione Master Card ALB e AVE
                If (frmMainMDI.LoggedAlblUser) Or (frmMainMDI.LoggedAveUser) Then
                    gestioneCard.txtPlant.ReadOnly = False
                Else
                    gestioneCard.txtPlant.ReadOnly = True

                End If


                pos.X = 22
                pos.Y = 340
                lblType.Text = "07"
                txtRoomNumber.Text = "01"
                txtSubPlantNumber.Text = "01"
                txtFloorNumber.Text = "01"
                txtPayAccess.Text = "01"
                txtAreaCom.Text = "01"
                txtGuestNr.Text = "0000"

            Case Is = 8
                gestioneCard.lblCardType.ForeColor = Color.DarkOrange
                gestioneCard.lblType.ForeColor = Color.DarkOrange

                ' The guest room data group is made visible and then hidden again further down, so
                ' for type 8 it ends hidden along with the master, pay and common-area groups.
                gestioneCard.grpGuestRoomData.Visible = True
                gestioneCard.grpPersonale.Visible = False
                gestioneCard.grpMasterCard.Visible = False
                gestioneCard.grpPayAreaCom.Visible = False
                gestioneCard.GrpGuestCommonArea.Visible = False
                gestioneCard.grpDateRestrictions.Enabled = False
                gestioneCard.chkUseDate.Enabled = False
                gestioneCard.grpMasterCard.Visible = False
                gestioneCard.pnlMaster.Enabled = False
                gestioneCard.grpMasterCard.Visible = False
                gestioneCard.pnlMaster.Visible = False
                gestioneCard.grpGuestRoomData.Visible = False

                'Gestione Master Card ALB e AVE
                If (frmMainMDI.LoggedAlblUser) Or (frmMainMDI.LoggedAveUser) Then
                    gestioneCard.txtPlant.ReadOnly = False
                Else
                    gestioneCard.txtPlant.ReadOnly = True

                End If

                pos.X = 22
                pos.Y = 340
                lblType.Text = "08"

        End Select

        ' The same crdType value indexes both collections, so imgCardColl and txtCardColl need an
        ' entry for every type code passed in, at matching positions.
        gestioneCard.pBoxCardType.Image = gestioneCard.imgCardColl.Item(crdType)

        gestioneCard.lblCardType.Text = gestioneCard.txtCardColl.Item(crdType)
        ' Places the group at the location chosen in the Select Case, or at the previous one when
        ' the matched Case set none.
        gestioneCard.grpPayAreaCom.Location = pos

        ' The type-change panel is closed only after the new layout is in place; pExit_Click
        ' closes it without changing the type.
        pnlTypeChange.Hide()

    End Sub

    ''' <summary>
    ''' Clicking either pExit or Label70 closes the type-change panel, leaving the current card type
    ''' and layout untouched.
    ''' </summary>
    Private Sub pExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label70.Click, pExit.Click
        pnlTypeChange.Hide()
    End Sub

    ''' <summary>
    ''' The form itself, through which cardFrameStatus names its controls.
    ''' </summary>
    Private ReadOnly Property gestioneCard() As frmGestioneCard
        Get
            ' Because Me is returned, gestioneCard.lblType in cardFrameStatus and plain lblType
            ' name the same control.
            Return Me
        End Get
    End Property
End Class
