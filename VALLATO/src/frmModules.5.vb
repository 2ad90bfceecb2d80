' Reacts to a change of channel tab on this module form by branching on the code returned by
' frmMainMDI.getUABC. For some codes it hands the selected tab index to frmMainMDI or its details
' form so they can refresh. For other codes it enables, disables or shows controls, both here and
' on frmMainMDI.details, based on the current tab and the channel function combos. All state is
' read from, and written to, controls on these forms; nothing is kept between calls.
Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The branch taken depends on getUABC and tabCtrl1.SelectedIndex. Each channel tab index (0,
    ''' 1, 2) lines up with the Ch1, Ch2 and Ch3 controls.
    ''' </summary>
    Public Sub tabCtrl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

        If frmMainMDI.getUABC = "001C" Then
            '   ENABLE O DIS5ABLE NUOVE FUNZIONI PER I MODULI 53ABAN02 30KW
            frmMainMDI.show53ABAN02par(tabCtrl1.SelectedIndex, True)
        ElseIf frmMainMDI.getUABC = "800C" Then
        ElseIf frmMainMDI.getUABC = "0042" Then  '53ABM3S
            ' Keeps the Ch1 function combo and the Ch1 third-parameter combo from both being
            ' enabled at once.
            If cmbParam3Ch1.Enabled Then
                cmbFunzioneCh1.Enabled = False
            Else
                cmbFunzioneCh1.Enabled = True
            End If
            If frmMainMDI.getUABC = "0042" Then

                frmMainMDI.details.refresh53ABM3Srefresh(frmMainMDI.modules.tabCtrl1.SelectedIndex)

            End If
        ElseIf frmMainMDI.getUABC = "0040" Then  '53ABC3S


            frmMainMDI.details.refresh53ABC3Srefresh(frmMainMDI.modules.tabCtrl1.SelectedIndex)

            ' And binds tighter than Or, so this reads (tab 1 and Ch2 value 5) or (tab 2 and Ch3
            ' value 5). For example, tab 2 with Ch3 set to 5 shows the group. VB's And and Or do
            ' not short-circuit, so both SelectedValue reads always run.
            If tabCtrl1.SelectedIndex = 1 And cmbFunzioneCh2.SelectedValue = 5 Or tabCtrl1.SelectedIndex = 2 And cmbFunzioneCh3.SelectedValue = 5 Then

                frmMainMDI.details.grpSingleLoadParams.Visible = True
                frmMainMDI.details.lblEcoSwitchOffPower.Visible = True
                frmMainMDI.details.tbEcoSwitchOffPower.Visible = True
                frmMainMDI.details.lblEcoSwitchOffPowerVal.Visible = True

                frmMainMDI.details.lblEcoTolleranceTime.Visible = True
                frmMainMDI.details.tbEcoTolleranceTime.Visible = True
                frmMainMDI.details.lblEcotTolleranceTimeVal.Visible = True

                frmMainMDI.details.lblEcoReloadTime.Visible = True
                frmMainMDI.details.tbEcoReloadTime.Visible = True
                frmMainMDI.details.lblEcoReloadTimeVal.Visible = True

                If tabCtrl1.SelectedIndex = 1 Then
                    ' The group caption is the language text plus a channel suffix, so the shared
                    ' single-load group shows which channel it applies to.
                    frmMainMDI.details.grpSingleLoadParams.Text = frmMainMDI.getLanguageText(903, 255) + " CH2"
                ElseIf tabCtrl1.SelectedIndex = 2 Then
                    frmMainMDI.details.grpSingleLoadParams.Text = frmMainMDI.getLanguageText(903, 255) + " CH3"
                End If
            Else
                frmMainMDI.details.grpSingleLoadParams.Visible = False
                frmMainMDI.details.lblEcoSwitchOffPower.Visible = False
                frmMainMDI.details.tbEcoSwitchOffPower.Visible = False
                frmMainMDI.details.lblEcoSwitchOffPowerVal.Visible = False

                frmMainMDI.details.lblEcoTolleranceTime.Visible = False
                frmMainMDI.details.tbEcoTolleranceTime.Visible = False
                frmMainMDI.details.lblEcotTolleranceTimeVal.Visible = False

                frmMainMDI.details.lblEcoReloadTime.Visible = False
                frmMainMDI.details.tbEcoReloadTime.Visible = False
                frmMainMDI.details.lblEcoReloadTimeVal.Visible = False
            End If
            ' The remote-meter address controls appear only on the first tab, and only when
            ' function index 2 is chosen for Ch1.
            If tabCtrl1.SelectedIndex = 0 And cmbFunzioneCh1.SelectedIndex = 2 Then
                frmMainMDI.details.cmbAddressRemoteMisurator.Visible = True
                frmMainMDI.details.lblAddressRemoteMisurator.Visible = True
            Else

                frmMainMDI.details.cmbAddressRemoteMisurator.Visible = False
                frmMainMDI.details.lblAddressRemoteMisurator.Visible = False
            End If

        End If
        '   ENABLE O DIS5ABLE NUOVE FUNZIONI PER I MODULI 53AB13 15A 4CH
        If frmMainMDI.getUABC = "0413" Or frmMainMDI.getUABC = "0C13" Or frmMainMDI.getUABC = "8415" Or frmMainMDI.getUABC = "0813" Or frmMainMDI.getUABC = "8C13" Or frmMainMDI.getUABC = "8C09" Then
            ' SelectedIndex 10 is the eleventh entry. It forces the Ch2 address to high 0, low 1
            ' and locks both fields. Any other choice unlocks them but keeps the values they
            ' already hold.
            If cmbFunzioneCh1.SelectedIndex + 1 = 11 Then
                AddHCh2.Value = 0
                AddLCh2.Value = 1
                AddHCh2.Enabled = False
                AddLCh2.Enabled = False
            Else
                AddHCh2.Enabled = True
                AddLCh2.Enabled = True
            End If
        End If

    End Sub


End Class
