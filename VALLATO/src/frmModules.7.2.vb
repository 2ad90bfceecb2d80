' Adjusts controls on this form and on frmMainMDI.details whenever the user switches tabs, with
' the behaviour chosen by the code string returned from frmMainMDI.getUABC. For "001C", "0042" and
' "0040" the selected tab index is passed to a routine on frmMainMDI or its details form. For
' "0040" the details form's single-load and eco controls are also shown or hidden according to the
' tab and channel function. A separate check for "0413" then runs on its own.
Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    Public Sub tabCtrl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabCtrl1.SelectedIndexChanged
        ' getUABC is called again for each comparison rather than read once.
        If frmMainMDI.getUABC = "001C" Then
            frmMainMDI.show53ABAN02par(tabCtrl1.SelectedIndex, True)
        ElseIf frmMainMDI.getUABC = "800C" Then

        ElseIf frmMainMDI.getUABC = "0042" Then

            ' cmbFunzioneCh1 is enabled exactly when cmbParam3Ch1 is disabled.
            If cmbParam3Ch1.Enabled Then
                cmbFunzioneCh1.Enabled = False
            Else
                cmbFunzioneCh1.Enabled = True
            End If
            If frmMainMDI.getUABC = "0042" Then
                frmMainMDI.details.refresh53ABM3Srefresh(frmMainMDI.modules.tabCtrl1.SelectedIndex)
            End If

        ElseIf frmMainMDI.getUABC = "0040" Then
            frmMainMDI.details.refresh53ABC3Srefresh(frmMainMDI.modules.tabCtrl1.SelectedIndex)
            ' VB's And/Or evaluate both sides, so both combo values are read on every tab switch;
            ' tab 1 pairs with CH2 and tab 2 with CH3.
            If (tabCtrl1.SelectedIndex = 1 And cmbFunzioneCh2.SelectedValue = 5) Or (tabCtrl1.SelectedIndex = 2 And cmbFunzioneCh3.SelectedValue = 5) Then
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
                    ' The group title is the text for (903, 255) plus the channel suffix, so tab 1
                    ' shows "… CH2".
                    frmMainMDI.details.grpSingleLoadParams.Text = frmMainMDI.getLanguageText(903, 255) & " CH2"
                ElseIf tabCtrl1.SelectedIndex = 2 Then
                    frmMainMDI.details.grpSingleLoadParams.Text = frmMainMDI.getLanguageText(903, 255) & " CH3"
                End If

            Else
                ' Any other case, such as tab 0, hides the group and all nine eco controls.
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

            ' Compares the list position (2, the third entry) rather than SelectedValue.
            If tabCtrl1.SelectedIndex = 0 And cmbFunzioneCh1.SelectedIndex = 2 Then
                frmMainMDI.details.cmbAddressRemoteMisurator.Visible = True
                frmMainMDI.details.lblAddressRemoteMisurator.Visible = True
            Else
                frmMainMDI.details.cmbAddressRemoteMisurator.Visible = False
                frmMainMDI.details.lblAddressRemoteMisurator.Visible = False
            End If

        End If

        If frmMainMDI.getUABC = "0413" Then

            ' Matches index 10, the eleventh entry; the CH2 address is then set to high 0 and low
            ' 1 and locked, while other entries unlock it without resetting the values.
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
