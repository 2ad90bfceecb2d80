' Handlers on the modules form that open device-specific pages and keep the channel parameter
' combos consistent. The device code from frmMainMDI (details.lblUABC or getUABC) picks which page
' opens, which panels show and which checks run. Page-entry buttons generally fill or reset the
' target page, request its data, then make it visible. Combo handlers skip their checks while
' grpProgrammazione is hidden or frmMainMDI.readerdataFromField is set. cmb3PrevValue and
' cmb4PrevValue, seeded by setDimmerComboValuesFromField, hold the last accepted dimmer bounds so
' a rejected choice can be reverted.
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.Threading

Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Codes 0049 and 004A use the Ab001rplLoads page; any other code fills the iotEconomizer page.
    ''' The later visibility blocks for 0040, 0033 and 0041 act on iotEconomizer whichever page
    ''' opens. For example, code 0049 still runs the 0041 test, fails it, and hides the three-phase
    ''' panels.
    ''' </summary>
    Private Sub btnSettingsPageEntry_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn53Eco11WLoadSettingsPageEntry.Click


        If frmMainMDI.details.lblUABC.Text = "0049" Or frmMainMDI.details.lblUABC.Text = "004A" Then

            frmMainMDI.Ab001rplLoads.fillAB001RPLPageDeviceInfo()

            ' Code 0049 shows the five offset combos and their title. Code 004A first sets each
            ' offset to index 0 and then hides it, so a hidden offset holds its first entry.
            If frmMainMDI.details.lblUABC.Text = "0049" Then
                'ABP001RP
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset1.Visible = True
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset2.Visible = True
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset3.Visible = True
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset4.Visible = True
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset5.Visible = True

                frmMainMDI.Ab001rplLoads.lbABP001RPLDevOffsetTitle.Visible = True
            ElseIf frmMainMDI.details.lblUABC.Text = "004A" Then
                'ABP001RP2
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset1.SelectedIndex = 0
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset2.SelectedIndex = 0
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset3.SelectedIndex = 0
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset4.SelectedIndex = 0
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset5.SelectedIndex = 0

                frmMainMDI.Ab001rplLoads.lbABP001RPLDevOffsetTitle.Visible = False

                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset1.Visible = False
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset2.Visible = False
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset3.Visible = False
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset4.Visible = False
                frmMainMDI.Ab001rplLoads.cmbABP001RPOffset5.Visible = False

            End If

        Else

            ' The device info is filled before the combo defaults. The programming result label is
            ' hidden so the page opens without a result left over.
            frmMainMDI.iotEconomizer.fill53ECO11PageDeviceInfo()
            frmMainMDI.iotEconomizer.fillComboboxesDefaultValuesForSelectedDevice()
            frmMainMDI.iotEconomizer.lblEconomizerProgResult.Visible = False

        End If

        ' Only 0040 shows the two mode radio buttons and their labels, and only 0033 hides them.
        ' Any other code leaves them as they were.
        If frmMainMDI.details.lblUABC.Text = "0040" Then
            frmMainMDI.iotEconomizer.lblCarichiControllati.Visible = True
            frmMainMDI.iotEconomizer.rdbCarichiControllati.Visible = True
            frmMainMDI.iotEconomizer.rdbAutoconsumo.Visible = True
            frmMainMDI.iotEconomizer.lblAutoconssumo.Visible = True

        ElseIf frmMainMDI.details.lblUABC.Text = "0033" Then

            frmMainMDI.iotEconomizer.lblCarichiControllati.Visible = False
            frmMainMDI.iotEconomizer.rdbCarichiControllati.Visible = False
            frmMainMDI.iotEconomizer.rdbAutoconsumo.Visible = False
            frmMainMDI.iotEconomizer.lblAutoconssumo.Visible = False

        End If

        ' Only 0041 gets the group title from text 901 and shows the three-phase load and
        ' self-consumption panels. Every other code gets text 618 and has those panels hidden.
        If frmMainMDI.details.lblUABC.Text = "0041" Then
            frmMainMDI.iotEconomizer.grpRoutineMap.Text = frmMainMDI.getLanguageText(901, 255)
            frmMainMDI.iotEconomizer.pnl53ECO11WCarichiTrifase18.Visible = True
            frmMainMDI.iotEconomizer.pnl53ECO11WCarichiTrifase912.Visible = True
            frmMainMDI.iotEconomizer.pnl53ECO11WCarichiTrifase1315.Visible = True
            frmMainMDI.iotEconomizer.pnlAutoconsumoTrifase1.Visible = True
            frmMainMDI.iotEconomizer.pnlAutoconsumoTrifase.Visible = True
        Else
            frmMainMDI.iotEconomizer.grpRoutineMap.Text = frmMainMDI.getLanguageText(618, 255)
            frmMainMDI.iotEconomizer.pnl53ECO11WCarichiTrifase18.Visible = False
            frmMainMDI.iotEconomizer.pnl53ECO11WCarichiTrifase912.Visible = False
            frmMainMDI.iotEconomizer.pnl53ECO11WCarichiTrifase1315.Visible = False
            frmMainMDI.iotEconomizer.pnlAutoconsumoTrifase1.Visible = False
            frmMainMDI.iotEconomizer.pnlAutoconsumoTrifase.Visible = False
        End If

        ' The command button is restyled and a data request sent only when loadMode is 1. For 0040
        ' and 0041 the request depends on the checked radio button, and no request goes out if
        ' neither is checked. For 0033 the plain info request is sent. Other codes send nothing
        ' here.
        If loadMode = 1 Then
            frmMainMDI.iotEconomizer.btn53ECO11WCommand.ForeColor = Color.LimeGreen
            frmMainMDI.iotEconomizer.btn53ECO11WCommand.Image = My.Resources.Resources.Program

            If frmMainMDI.details.lblUABC.Text = "0040" Or frmMainMDI.details.lblUABC.Text = "0041" Then
                If frmMainMDI.iotEconomizer.rdbAutoconsumo.Checked Then
                    frmMainMDI.iotEconomizer.iotEconomizerCommandAutoconsumoInfoDataReq()
                ElseIf frmMainMDI.iotEconomizer.rdbCarichiControllati.Checked Then
                    frmMainMDI.iotEconomizer.iotEconomizerCommandInfoDataReq()
                End If
            ElseIf frmMainMDI.details.lblUABC.Text = "0033" Then
                frmMainMDI.iotEconomizer.iotEconomizerCommandInfoDataReq()
            End If

        End If

        'visualizzo le pagine
        If frmMainMDI.details.lblUABC.Text = "0049" Or frmMainMDI.details.lblUABC.Text = "004A" Then
            ' For the Ab001rplLoads page the data request follows Show. The economizer page sends
            ' its request earlier, in the loadMode block, so here it is only shown.
            MyGlobalVariables.globalForm.Ab001rplLoads.Show()
            frmMainMDI.Ab001rplLoads.ABP001RLPCommandInfoDataReq()
        Else
            MyGlobalVariables.globalForm.iotEconomizer.Show()
        End If

    End Sub

    Private Sub btn442TCShutterParam_Click(sender As Object, e As EventArgs) Handles btn442TCShutterParam.Click

        frmMainMDI.iotTouchShutter.Visible = True
    End Sub

    Private Sub btnFwUpgradePageEntry_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFwUpgradePageEntry.Click

        ' getUABC is matched against fwUpgradableDeviceUabcCodesIotLike to pick the IoT-like or
        ' the classic upgrade page. The Visible check means a click on an open page does not run
        ' its page-open routine again.
        If frmMainMDI.fwUpgradableDeviceUabcCodesIotLike.Contains(frmMainMDI.getUABC()) Then
            If Not frmMainMDI.fwUpgradeIotLike.Visible Then

                frmMainMDI.fwUpgradeIotLike.frmFwUpgradeIotLikeManagerPageOpen()

                frmMainMDI.fwUpgradeIotLike.Visible = True

            End If
        Else
            If Not frmMainMDI.fwUpgrade.Visible Then

                frmMainMDI.fwUpgrade.frmFwUpgradeManagerPageOpen()

                frmMainMDI.fwUpgrade.Visible = True

            End If
        End If


    End Sub

    Private Sub btnThermoIotPageOptionsPageEntry_Click(sender As Object, e As EventArgs) Handles btnThermoIotPageOptionsPageEntry.Click


        ' Codes 002A, 002B and 002C open the reader options page. Any other code opens the thermo
        ' options page after its device info, defaults and data request are set up.
        If frmMainMDI.getUABC() = "002A" Or frmMainMDI.getUABC() = "002B" Or frmMainMDI.getUABC() = "002C" Then

            frmMainMDI.readerOptionsPage.fillComboboxesDefaultValuesForSelectedDevice()
            frmMainMDI.readerOptionsPage.readerOptionsPageInfoDataReq()

            frmMainMDI.readerOptionsPage.Visible = True

        Else
            frmMainMDI.thermoIotOptionsPage.fillThermoIotOptionsPageDeviceInfo()
            frmMainMDI.thermoIotOptionsPage.fillComboboxesDefaultValuesForSelectedDevice()
            frmMainMDI.thermoIotOptionsPage.themoIotOptionsPageInfoDataReq()

            ' For 003A the profile panel shows, and the hotel panel shows when the version is at
            ' least 155 or loadMode is 0. For example, version 154 with loadMode 1 hides it. For
            ' 003D it depends on getAbirtAbil or loadMode 0 instead. Any other code keeps both
            ' panels as they were.
            If frmMainMDI.getUABC() = "003A" Then
                frmMainMDI.thermoIotOptionsPage.pnlTermoProfile.Visible = True
                If frmMainMDI.getVersion() >= 155 Or loadMode = 0 Then
                    frmMainMDI.thermoIotOptionsPage.pnlTermoHotel.Visible = True
                Else
                    frmMainMDI.thermoIotOptionsPage.pnlTermoHotel.Visible = False
                End If

            ElseIf frmMainMDI.getUABC() = "003D" Then
                frmMainMDI.thermoIotOptionsPage.pnlTermoProfile.Visible = False
                If frmMainMDI.getAbirtAbil() = True Or loadMode = 0 Then
                    frmMainMDI.thermoIotOptionsPage.pnlTermoHotel.Visible = True
                Else
                    frmMainMDI.thermoIotOptionsPage.pnlTermoHotel.Visible = False
                End If


            End If
            frmMainMDI.thermoIotOptionsPage.Visible = True
            ' The first map group is shown and the second hidden, so the page opens on the first
            ' map.
            frmMainMDI.thermoIotOptionsPage.grpThermoIotOptionsPageMap.Visible = True
            frmMainMDI.thermoIotOptionsPage.grpThermoIotOptionsPageMap2.Visible = False

        End If

    End Sub


    ''' <summary>
    ''' The handler is tied to param5 but also checks param4 and param6. It runs only during manual
    ''' edits on the programming group and only for reader codes 002A to 002C.
    ''' </summary>
    Private Sub cmbParam5Ch1_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbParam5Ch1.SelectedValueChanged


        If grpProgrammazione.Visible And Not frmMainMDI.readerdataFromField Then

            If frmMainMDI.getUABC() = "002A" Or frmMainMDI.getUABC() = "002B" Or frmMainMDI.getUABC() = "002C" Then
                Dim okMessageBoxStyle As frmCustomMessageBox.ButtonEventHandler = Nothing
                Dim myReadercustomMessageMessageOk As New frmCustomMessageBox.ButtonEventHandler(AddressOf readerCustomMessageOkButton_Click)
                Dim yesNoMessageBoxStyle As frmCustomMessageBox.ButtonEventHandler = Nothing

                ' In VB And binds tighter than Or, so this tests (new index 0 or 1 with old value
                ' 2) or (old value 0 or 1 with new index 2). It catches a move in either direction
                ' between index 2 and indices 0 and 1. Old 2 to new 0 warns; old 0 to new 1 does
                ' not.
                If (cmbParam4Ch1.SelectedIndex = 0 Or cmbParam4Ch1.SelectedIndex = 1) And frmMainMDI.readerOldValuePar4 = 2 Or (frmMainMDI.readerOldValuePar4 = 0 Or frmMainMDI.readerOldValuePar4 = 1) And cmbParam4Ch1.SelectedIndex = 2 Then
                    ' The options page button is disabled before the modal warning opens. Because
                    ' each check requires it enabled, a later check in the same or a following
                    ' event shows no further warning until other code enables it again.
                    If btnThermoIotPageOptionsPageEntry.Enabled Then
                        customMessageBoxInstance.configureCustomMessageBox(frmMainMDI.getLanguageText(760, 255), frmMainMDI.getLanguageText(761, 255), frmMainMDI.getLanguageText(762, 255), "", "", False, True, False, "", "Ok", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, okMessageBoxStyle, myReadercustomMessageMessageOk, yesNoMessageBoxStyle, Nothing, Nothing, Nothing, Nothing, Nothing)
                        btnThermoIotPageOptionsPageEntry.Enabled = False
                        customMessageBoxInstance.ShowDialog()
                    End If
                End If
                If (cmbParam5Ch1.SelectedIndex = 0 Or cmbParam5Ch1.SelectedIndex = 1) And frmMainMDI.readerOldValuePar5 = 2 Or (frmMainMDI.readerOldValuePar5 = 0 Or frmMainMDI.readerOldValuePar5 = 1) And cmbParam5Ch1.SelectedIndex = 2 Then
                    If btnThermoIotPageOptionsPageEntry.Enabled Then
                        customMessageBoxInstance.configureCustomMessageBox(frmMainMDI.getLanguageText(760, 255), frmMainMDI.getLanguageText(761, 255), frmMainMDI.getLanguageText(762, 255), "", "", False, True, False, "", "Ok", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, okMessageBoxStyle, myReadercustomMessageMessageOk, yesNoMessageBoxStyle, Nothing, Nothing, Nothing, Nothing, Nothing)
                        btnThermoIotPageOptionsPageEntry.Enabled = False
                        customMessageBoxInstance.ShowDialog()
                    End If
                End If
                If (cmbParam6Ch1.SelectedIndex = 0 Or cmbParam6Ch1.SelectedIndex = 1) And frmMainMDI.readerOldValuePar6 = 2 Or (frmMainMDI.readerOldValuePar6 = 0 Or frmMainMDI.readerOldValuePar6 = 1) And cmbParam6Ch1.SelectedIndex = 2 Then
                    If btnThermoIotPageOptionsPageEntry.Enabled Then
                        customMessageBoxInstance.configureCustomMessageBox(frmMainMDI.getLanguageText(760, 255), frmMainMDI.getLanguageText(761, 255), frmMainMDI.getLanguageText(762, 255), "", "", False, True, False, "", "Ok", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, okMessageBoxStyle, myReadercustomMessageMessageOk, yesNoMessageBoxStyle, Nothing, Nothing, Nothing, Nothing, Nothing)
                        btnThermoIotPageOptionsPageEntry.Enabled = False
                        customMessageBoxInstance.ShowDialog()
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' The param1 combo is restored from readerParam1Copy before the dialog hides.
    ''' </summary>
    Private Sub readerCustomMessageNoChangeClick()

        cmbParam1Ch1.SelectedIndex = readerParam1Copy

        customMessageBoxInstance.Hide()
    End Sub

    ''' <summary>
    ''' Only hides the dialog; nothing is reverted.
    ''' </summary>
    Private Sub readerCustomMessageOkButton_Click()

        customMessageBoxInstance.Hide()
    End Sub


    ''' <summary>
    ''' Seeds the last accepted dimmer bounds from device values, so the first rejected manual
    ''' change has a value to revert to.
    ''' </summary>
    Public Sub setDimmerComboValuesFromField(ByVal min As Integer, ByVal max As Integer)

        cmb3PrevValue = min
        cmb4PrevValue = max


    End Sub


    Private Sub cmbParam3Ch1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbParam3Ch1.SelectedIndexChanged

        If grpProgrammazione.Visible And Not frmMainMDI.readerdataFromField Then

            If frmMainMDI.getUABC() = "003C" Then


                ' Code 003C keeps param4 at least 25 above param3. For example, with param3 at 60
                ' and param4 at 80 the gap is 20, so param3 reverts to cmb3PrevValue and the
                ' dialog opens. Otherwise the new value becomes the one to revert to.
                If cmbParam4Ch1.SelectedValue - cmbParam3Ch1.SelectedValue < 25 Then
                    cmbParam3Ch1.SelectedValue = cmb3PrevValue
                    showDimmerDialogBox()

                Else
                    cmb3PrevValue = CInt(cmbParam3Ch1.SelectedValue)
                End If
            End If
        End If


        ' The ABM3S coefficient is recalculated for 0042 and 0043 on every change, even while
        ' values are filled from the device.
        If frmMainMDI.getUABC() = "0043" Or frmMainMDI.getUABC() = "0042" Then
            ABM3SSwitchOffPowerCoefCalc()
        End If


        ' Each index change starts a new thread that waits 300 ms and then runs refreshLabels on
        ' the UI thread. The refresh sees the combo state only after this handler has returned.
        Dim th As New Thread(New ThreadStart(AddressOf _threadUpdateGUI))
        th.Start()


    End Sub
    Private Sub _threadUpdateGUI()
        Thread.Sleep(300)
        ' BeginInvoke queues refreshLabels on the thread that owns the form's controls. The worker
        ' thread ends without waiting for it.
        Me.BeginInvoke(New UpdateGUI(AddressOf refreshLabels), Nothing)
    End Sub
    Public Sub refreshLabels()
        ' For 0422 and 0823, param3 at index 0 forces param1 and param6 to their first entries and
        ' locks both. Any other param3 index unlocks them. Each branch refills channel 1's
        ' function boxes from a different list code.
        If frmMainMDI.getUABC() = "0422" Or frmMainMDI.getUABC() = "0823" Then
            If cmbParam3Ch1.SelectedIndex = 0 Then
                If cmbParam1Ch1.SelectedIndex <> -1 Then
                    cmbParam1Ch1.SelectedIndex = 0
                End If
                If cmbParam6Ch1.SelectedIndex <> -1 Then
                    cmbParam6Ch1.SelectedIndex = 0
                Else
                    ' With no selection in param6 the six parameter combos get their lists 1 to 6
                    ' bound again, which selects their first entries.
                    Dim val1 As Integer = 1
                    Dim val2 As Integer = 2
                    Dim val3 As Integer = 3
                    Dim val4 As Integer = 4
                    Dim val5 As Integer = 5
                    Dim val6 As Integer = 6
                    refillParamBoxes(1, 6, val1, val2, val3, val4, val5, val6)
                End If

                cmbParam1Ch1.Enabled = False
                cmbParam6Ch1.Enabled = False
                refillFunzBoxesEvenChan(1, CStr(102))
            Else
                cmbParam1Ch1.Enabled = True
                cmbParam6Ch1.Enabled = True
                refillFunzBoxesEvenChan(1, CStr(81102))
            End If
        ElseIf frmMainMDI.getUABC() = "0420" Then
            ' For 0420 the param1 and param5 lock and the refill with 102 happen only when param1
            ' has a selection. The function combo of channel 1 is reset to its first entry in both
            ' branches.
            If cmbParam3Ch1.SelectedIndex = 0 Then
                If cmbParam1Ch1.SelectedIndex <> -1 Then
                    cmbParam1Ch1.SelectedIndex = 0
                    cmbParam1Ch1.Enabled = False
                    cmbParam5Ch1.SelectedIndex = 0
                    cmbParam5Ch1.Enabled = False
                    refillFunzBoxesEvenChan(1, CStr(102))
                End If

            Else
                cmbParam5Ch1.Enabled = True
                cmbParam1Ch1.Enabled = True
                refillFunzBoxesEvenChan(1, CStr(81102))
            End If
            MyGlobalVariables.globalForm.modules.cmbFunzioneCh1.SelectedIndex = 0
        End If
    End Sub

    Private Sub cmbParam4Ch1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbParam4Ch1.SelectedIndexChanged


        If grpProgrammazione.Visible And Not frmMainMDI.readerdataFromField Then
            If frmMainMDI.getUABC() = "003C" Then

                ' The same minimum gap of 25 as the param3 handler applies, but a rejected param4
                ' reverts to cmb4PrevValue.
                If cmbParam4Ch1.SelectedValue - cmbParam3Ch1.SelectedValue < 25 Then
                    cmbParam4Ch1.SelectedValue = cmb4PrevValue
                    showDimmerDialogBox()
                Else
                    cmb4PrevValue = CInt(cmbParam4Ch1.SelectedValue)
                End If
            End If
        End If


        ' For 003E, param4 at index 0 forces param5 to index 0, colours it black and disables it.
        ' The Enabled test skips the reset when param5 is already locked. Any other index enables
        ' it in lime.
        If frmMainMDI.getUABC() = "003E" Then

            ABR1SSwitchOffPowerCoefCalc()

            If cmbParam4Ch1.SelectedIndex = 0 Then
                If cmbParam5Ch1.Enabled Then
                    cmbParam5Ch1.SelectedIndex = 0
                    cmbParam5Ch1.ForeColor = Color.Black
                    cmbParam5Ch1.Enabled = False
                End If
            Else
                cmbParam5Ch1.Enabled = True
                cmbParam5Ch1.ForeColor = Color.Lime
            End If

        End If


    End Sub
    ''' <summary>
    ''' Modal notice for a rejected dimmer range with texts 763 and 764. The only button is OK,
    ''' which just hides the box.
    ''' </summary>
    Private Sub showDimmerDialogBox()

        Dim noMessageBoxStyle As frmCustomMessageBox.ButtonEventHandler = Nothing
        Dim myReadercustomMessageMessageOk As New frmCustomMessageBox.ButtonEventHandler(AddressOf readerCustomMessageOkButton_Click)
        Dim yesMessageBoxStyle As frmCustomMessageBox.ButtonEventHandler = Nothing

        customMessageBoxInstance.configureCustomMessageBox(frmMainMDI.getLanguageText(763, 255), frmMainMDI.getLanguageText(764, 255), "", "", "", False, True, False, "", "Ok", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, noMessageBoxStyle, myReadercustomMessageMessageOk, yesMessageBoxStyle, Nothing, Nothing, Nothing, Nothing, Nothing)

        customMessageBoxInstance.ShowDialog()

    End Sub


    ''' <summary>
    ''' The statistics page is prepared and its data requested before it becomes visible.
    ''' </summary>
    Private Sub btnAvebusStatisticsPageEntry_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAvebusStatisticsPageEntry.Click

        frmMainMDI.avebusStatisticsPage.avebusStatisticsPageEntry()
        frmMainMDI.avebusStatisticsPage.AvebusStatisticsPageInfoDataReq()
        frmMainMDI.avebusStatisticsPage.Visible = True

    End Sub

    ''' <summary>
    ''' param5 also feeds the 003E coefficient, so a change to either param4 or param5 recalculates
    ''' it.
    ''' </summary>
    Private Sub cmbParam5Ch1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbParam5Ch1.SelectedIndexChanged
        If frmMainMDI.getUABC() = "003E" Then
            ABR1SSwitchOffPowerCoefCalc()
        End If
    End Sub

    ''' <summary>
    ''' Entry setup and the read of the access parameters run before the page is shown.
    ''' </summary>
    Private Sub btnDataAccesConfigEntry_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDataAccesConfigEntry.Click

        frmMainMDI.dataAccessConfPage.dataAccessConfPageEntry()
        frmMainMDI.dataAccessConfPage.getAccessParam()
        frmMainMDI.dataAccessConfPage.Visible = True

    End Sub

    ''' <summary>
    ''' For 0042 a change on channel 3 refreshes the details view with the current tab index of the
    ''' modules tab control. For 0040 the ABC3S coefficient is recalculated. Other codes do nothing.
    ''' </summary>
    Private Sub cmbParam1Ch3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbParam1Ch3.SelectedIndexChanged

        If frmMainMDI.getUABC() = "0042" Then
            frmMainMDI.details.refresh53ABM3Srefresh(frmMainMDI.modules.tabCtrl1.SelectedIndex)
        ElseIf frmMainMDI.getUABC() = "0040" Then
            ABC3SSwitchOffPowerCoefCalc()
        End If

    End Sub

End Class
