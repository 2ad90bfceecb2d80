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
    ''' Lays out the editor for card type crdType (1 to 8). Each case touches only the controls it
    ''' names, and every other control keeps the state the previously chosen type left. A new
    ''' control therefore has to be set in every case.
    ''' </summary>
    Private Sub cardFrameStatus(ByVal crdType As Integer)
        Dim coloreEtichettaCardType As Color

        Dim tipoCard As Integer

        Dim posizioneGruppo As Point

        'ripristino abilitazione pagine e pulsanti
        'Esegue solo se ci sono le condizioni corrette
        If frmMainMDI.serial.chkSerialeALB.Checked Then
            ' Read and write are allowed only while the programmer's serial option is ticked. This
            ' branch leaves re-enabling the buttons to enablePageItems.
            Me.enablePageItems()

            Me.lblCardProgrammingStatus.ForeColor = Color.Lime
            Me.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(892, 255)

        Else
            ' With no programmer, both buttons are disabled and given grey images so the user can
            ' see why they cannot be pressed.
            Me.lblCardProgrammingStatus.ForeColor = Color.DarkGray
            Me.lblCardProgrammingStatus.Text = frmMainMDI.getLanguageText(893, 255)
            Me.imgCardPresenceStatus.Image = My.Resources.CARD_trasp_disabled
            Me.btnReadCard.Enabled = False
            Me.btnWriteCard.Enabled = False
            Me.btnReadCard.BackgroundImage = My.Resources.CheckInGrey
            Me.btnWriteCard.BackgroundImage = My.Resources.CheckOutGray

        End If

        ' Types 1 and 5 use the guest layout at Y 340. Types 2 to 4 use the staff layout at Y 350.
        ' Types 6 to 8 use the master layout at Y 340.
        Select Case crdType
            Case Is = 1
                Me.lblCardType.ForeColor = Color.Orchid
                Me.lblType.ForeColor = Color.Orchid


                Me.grpGuestRoomData.Visible = True
                Me.grpPersonale.Visible = False
                Me.grpMasterCard.Visible = False
                Me.grpPayAreaCom.Visible = True
                Me.chkForceNumber.Enabled = True
                Me.GrpGuestCommonArea.Visible = True
                Me.grpDateRestrictions.Enabled = True
                Me.chkUseDate.Enabled = True
                Me.grpGuestRoomData.Visible = True
                Me.grpGuest.Visible = True
                Me.txtPlant.ReadOnly = False
                ' Target position for grpPayAreaCom. It is applied once after the Select, so each
                ' case only stores it here.
                pos.X = 22
                pos.Y = 340
                lblType.Text = "01"
                ' Defaults are zero-padded text: two digits for room, sub-plant and floor, four
                ' for the guest number.
                txtRoomNumber.Text = "01"
                txtSubPlantNumber.Text = "01"
                txtFloorNumber.Text = "01"
                txtGuestNr.Text = "0000"

            Case Is = 2
                Me.lblCardType.ForeColor = Color.Lime
                Me.lblType.ForeColor = Color.Lime


                Me.grpGuestRoomData.Visible = False
                Me.grpPersonale.Visible = True
                Me.grpMasterCard.Visible = False
                Me.grpPayAreaCom.Visible = True

                Me.GrpGuestCommonArea.Visible = False
                Me.grpDateRestrictions.Enabled = True
                Me.chkUseDate.Enabled = True
                Me.grpGuestRoomData.Visible = False
                Me.txtPlant.ReadOnly = False
                pos.X = 22
                pos.Y = 350
                ' Type 2, like type 4, sets no room, floor or guest defaults, so those fields keep
                ' whatever they held before.
                lblType.Text = "02"

            Case Is = 3
                Me.lblCardType.ForeColor = Color.Lime
                Me.lblType.ForeColor = Color.Lime


                Me.grpGuestRoomData.Visible = False
                Me.grpPersonale.Visible = True
                Me.grpMasterCard.Visible = False
                Me.grpPayAreaCom.Visible = True

                Me.GrpGuestCommonArea.Visible = False
                Me.grpDateRestrictions.Enabled = True
                Me.chkUseDate.Enabled = True
                Me.grpGuestRoomData.Visible = False
                Me.txtPlant.ReadOnly = False
                pos.X = 22
                pos.Y = 350
                lblType.Text = "03"
                ' Type 3 resets sub-plant, floor and guest number but leaves the room number as it
                ' was.
                txtSubPlantNumber.Text = "01"
                txtFloorNumber.Text = "01"
                txtGuestNr.Text = "0000"

            Case Is = 4
                Me.lblCardType.ForeColor = Color.Lime
                Me.lblType.ForeColor = Color.Lime

                Me.grpGuestRoomData.Visible = False
                Me.grpPersonale.Visible = True
                Me.grpMasterCard.Visible = False
                Me.grpPayAreaCom.Visible = True

                Me.GrpGuestCommonArea.Visible = False
                Me.grpDateRestrictions.Enabled = True
                Me.chkUseDate.Enabled = True
                Me.grpGuestRoomData.Visible = False
                Me.txtPlant.ReadOnly = False
                pos.X = 22
                pos.Y = 350
                lblType.Text = "04"

            Case Is = 5
                Me.lblCardType.ForeColor = Color.Orchid
                Me.lblType.ForeColor = Color.Orchid

                Me.grpGuestRoomData.Visible = True
                Me.grpPersonale.Visible = False
                Me.grpMasterCard.Visible = False
                Me.grpPayAreaCom.Visible = True
                Me.chkForceNumber.Enabled = True
                Me.GrpGuestCommonArea.Visible = True
                Me.grpDateRestrictions.Enabled = True
                Me.chkUseDate.Enabled = True
                Me.grpGuestRoomData.Visible = True
                Me.grpGuestRoomData.Visible = True
                Me.grpGuest.Visible = True
                Me.txtPlant.ReadOnly = False
                pos.X = 22
                pos.Y = 340
                lblType.Text = "05"
                txtRoomNumber.Text = "01"
                txtSubPlantNumber.Text = "01"
                txtFloorNumber.Text = "01"
                txtGuestNr.Text = "0000"

            Case Is = 6
                Me.lblCardType.ForeColor = Color.DarkOrange
                Me.lblType.ForeColor = Color.DarkOrange

                Me.grpGuestRoomData.Visible = True
                Me.grpPersonale.Visible = False
                Me.grpMasterCard.Visible = True
                Me.grpMasterCard.Enabled = True
                Me.grpPayAreaCom.Visible = False
                Me.GrpGuestCommonArea.Visible = False
                Me.grpDateRestrictions.Enabled = False

                Me.grpMasterCard.Visible = True
                Me.pnlMaster.Enabled = True
                Me.pnlMaster.Visible = True
                ' This is overwritten just below. The plant field ends up editable only for ALB or
                ' AVE logged users.
                Me.txtPlant.ReadOnly = False

                'Gestione Master Card ALB e AVE
                If (frmMainMDI.LoggedAlblUser) Or (frmMainMDI.LoggedAveUser) Then
                    Me.txtPlant.ReadOnly = False
                Else
                    Me.txtPlant.ReadOnly = True

                End If

                lblType.Text = "06"
                pnlMaster.Visible = True
                Me.grpGuest.Visible = True
                ' Force-number is switched off for master types 6 and 7. Type 8 does not touch it,
                ' so it keeps its previous state.
                Me.chkForceNumber.Enabled = False
                txtRoomNumber.Text = "01"
                txtSubPlantNumber.Text = "01"
                txtFloorNumber.Text = "01"
                txtPayAccess.Text = "01"
                txtAreaCom.Text = "01"
                txtGuestNr.Text = "0000"

            Case Is = 7
                Me.lblCardType.ForeColor = Color.DarkOrange
                Me.lblType.ForeColor = Color.DarkOrange

                Me.grpPersonale.Visible = False
                Me.grpMasterCard.Visible = True
                Me.grpMasterCard.Enabled = True
                Me.grpPayAreaCom.Visible = False
                Me.GrpGuestCommonArea.Visible = False
                Me.grpDateRestrictions.Enabled = False
                Me.chkUseDate.Enabled = False

                Me.grpMasterCard.Visible = True
                Me.pnlMaster.Enabled = True
                Me.grpMasterCard.Enabled = True
                Me.grpMasterCard.Visible = True
                Me.pnlMaster.Visible = True
                Me.grpGuestRoomData.Visible = True
                Me.chkForceNumber.Enabled = False
                Me.grpGuest.Visible = True
                'Gestione Master Card ALB e AVE
                If (frmMainMDI.LoggedAlblUser) Or (frmMainMDI.LoggedAveUser) Then
                    Me.txtPlant.ReadOnly = False
                Else
                    Me.txtPlant.ReadOnly = True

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
                Me.lblCardType.ForeColor = Color.DarkOrange
                Me.lblType.ForeColor = Color.DarkOrange

                Me.grpGuestRoomData.Visible = True
                Me.grpPersonale.Visible = False
                Me.grpMasterCard.Visible = False
                Me.grpPayAreaCom.Visible = False
                Me.GrpGuestCommonArea.Visible = False
                Me.grpDateRestrictions.Enabled = False
                Me.chkUseDate.Enabled = False
                Me.grpMasterCard.Visible = False
                Me.pnlMaster.Enabled = False
                Me.grpMasterCard.Visible = False
                Me.pnlMaster.Visible = False
                Me.grpGuestRoomData.Visible = False

                'Gestione Master Card ALB e AVE
                If (frmMainMDI.LoggedAlblUser) Or (frmMainMDI.LoggedAveUser) Then
                    Me.txtPlant.ReadOnly = False
                Else
                    Me.txtPlant.ReadOnly = True

                End If

                pos.X = 22
                pos.Y = 340
                ' Type 8 hides the master group and room data and sets no field defaults.
                lblType.Text = "08"

        End Select

        ' Picture and caption are taken from the two lists by the same code, so both lists must be
        ' kept in the same order.
        Me.pBoxCardType.Image = Me.imgCardColl.Item(crdType)

        Me.lblCardType.Text = Me.txtCardColl.Item(crdType)
        Me.grpPayAreaCom.Location = pos

        ' The type chooser closes only after the new layout has been fully applied.
        pnlTypeChange.Hide()

    End Sub

    ''' <summary>
    ''' Closes the type chooser without calling cardFrameStatus, so the current layout and field
    ''' values stay as they are.
    ''' </summary>
    Private Sub pExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label70.Click, pExit.Click
        pnlTypeChange.Hide()
    End Sub
End Class
