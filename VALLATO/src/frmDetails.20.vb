''' <summary>
''' Event handlers of the details panel's controls: sliders, picture selectors, combos, UID boxes,
''' the 442TCW keys and the 53ABAN02 thresholds. What the programming (frmMainMDI.7.vb) reads are
''' the sliders' Value and the form's fields; here the value is shown in the panel's unit and the
''' fields the programming reads are updated.
''' </summary>
Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

#Region "Slider tapparelle (ABR8 TAP, 0029/0030, 442053STW)"
    ' The same scales as the 442TCW shutter page (frm442TCW.vb).
    Private Sub tbOpenTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbOpenTime.ValueChanged
        lblOpenTimeVal.Text = tbOpenTime.Value.ToString()
    End Sub

    Private Sub tbCloseTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCloseTime.ValueChanged
        lblCloseTimeVal.Text = tbCloseTime.Value.ToString()
    End Sub

    Private Sub tbStartDelay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbStartDelay.ValueChanged
        ' Steps of 100 ms.
        lblStartDelayVal.Text = (tbStartDelay.Value * 100).ToString()
    End Sub

    Private Sub tbPresetPosition1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPresetPosition1.ValueChanged
        lblPresetPosition1Val.Text = tbPresetPosition1.Value.ToString()
    End Sub

    Private Sub tbPresetPosition2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPresetPosition2.ValueChanged
        lblPresetPosition2Val.Text = tbPresetPosition2.Value.ToString()
    End Sub

    Private Sub tbShutterStepOnTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbShutterStepOnTime.ValueChanged
        ' Steps of 10 ms.
        lblShutterStepOnTimeVal.Text = (tbShutterStepOnTime.Value * 10).ToString()
    End Sub

    Private Sub tbShutterStepOffTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbShutterStepOffTime.ValueChanged
        lblShutterStepOffTimeVal.Text = (tbShutterStepOffTime.Value * 10).ToString()
    End Sub

    Private Sub tbShutterStepInAccompainedMode_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbShutterStepInAccompainedMode.ValueChanged
        lblshutterStepInAccompainedModeVal.Text = tbShutterStepInAccompainedMode.Value.ToString()
    End Sub

    Private Sub tbShutterReturnTimeOnClosing_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbShutterReturnTimeOnClosing.ValueChanged
        lblShutterReturnTimeOnClosingVal.Text = (tbShutterReturnTimeOnClosing.Value * 100).ToString()
    End Sub
#End Region

#Region "Slider dimmer 53ABDIM"
    Private Sub tbMinReg_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMinReg.ValueChanged
        lblMinRegV.Text = tbMinReg.Value.ToString()
    End Sub

    Private Sub tbRestart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRestart.ValueChanged
        lblRestartV.Text = tbRestart.Value.ToString()
    End Sub

    Private Sub tbRamp_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRamp.ValueChanged
        ' Steps of 0.6 s (1 -> 0.6 s, 15 -> 9 s).
        lblRampV.Text = (tbRamp.Value * 0.6).ToString()
    End Sub

    Private Sub tbStairslight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbStairslight.ValueChanged
        ' Steps of 5 s.
        lblStairslightV.Text = (tbStairslight.Value * 5).ToString()
    End Sub

    Private Sub tbStairsCleaning_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbStairsCleaning.ValueChanged
        ' Steps of 5 min.
        lblStairsCleaningV.Text = (tbStairsCleaning.Value * 5).ToString()
    End Sub

    Private Sub tbRegSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRegSpeed.ValueChanged
        lblRegSpeedV.Text = tbRegSpeed.Value.ToString()
    End Sub
#End Region

#Region "Slider economizzatore 53ABC3S (monofase)"
    ' The same scales as the read (frmMainMDI.5.vb, AVECode 64).
    Private Sub tbEcoAvebusNetPower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEcoAvebusNetPower.ValueChanged
        ' Steps of 250 W, shown in kW.
        lblEcoAvebusNetPowerVal.Text = (tbEcoAvebusNetPower.Value * 250 / 1000).ToString()
    End Sub

    Private Sub tbEcoAvebusImmediateOpen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEcoAvebusImmediateOpen.ValueChanged
        lblEcoAvebusImmediateOpenVal.Text = (tbEcoAvebusImmediateOpen.Value * 2).ToString()
    End Sub

    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
        ' Reconnection hysteresis in %.
        Label17.Text = TrackBar3.Value.ToString()
    End Sub

    Private Sub tbEcoAvebusautoLock_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEcoAvebusautoLock.ValueChanged
        ' Steps of 10 W.
        lblEcoAvebusautoLockVal.Text = (tbEcoAvebusautoLock.Value * 10).ToString()
    End Sub

    ''' <summary>
    ''' The single-load sliders belong to the channel of the selected tab (CH2 or CH3): the value
    ''' goes into that channel's field, which the programming sends (frmMainMDI.7.vb,
    ''' UABC_53ABC3S_MONO, "0040"). On channel 1 the group is hidden and nothing is kept; while
    ''' refresh53ABC3Srefresh fills the sliders (bIsChanging) the fields stay as they are.
    ''' </summary>
    Private Sub tbEcoSwitchOffPower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEcoSwitchOffPower.ValueChanged
        If Not bIsChanging And lblUABC.Text = "0040" Then
            Select Case globalForm.modules.tabCtrl1.SelectedIndex
                Case 1
                    _53ABC3SSwitchOffPowerAppoValueCh2 = tbEcoSwitchOffPower.Value
                Case 2
                    _53ABC3SSwitchOffPowerAppoValueCh3 = tbEcoSwitchOffPower.Value
            End Select
        End If
        tb53ABC3SWSwitchOffPowerCall()
    End Sub

    Private Sub tbEcoTolleranceTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEcoTolleranceTime.ValueChanged
        If Not bIsChanging And lblUABC.Text = "0040" Then
            Select Case globalForm.modules.tabCtrl1.SelectedIndex
                Case 1
                    _53ABC3STolleranceTimeAppoValueCh2 = tbEcoTolleranceTime.Value
                Case 2
                    _53ABC3STolleranceTimeAppoValueCh3 = tbEcoTolleranceTime.Value
            End Select
        End If
        lblEcotTolleranceTimeVal.Text = tbEcoTolleranceTime.Value.ToString()
    End Sub

    Private Sub tbEcoReloadTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEcoReloadTime.ValueChanged
        If Not bIsChanging And lblUABC.Text = "0040" Then
            Select Case globalForm.modules.tabCtrl1.SelectedIndex
                Case 1
                    _53ABC3SReloadTimeAppoValueCh2 = tbEcoReloadTime.Value
                Case 2
                    _53ABC3SReloadTimeAppoValueCh3 = tbEcoReloadTime.Value
            End Select
        End If
        lblEcoReloadTimeVal.Text = tbEcoReloadTime.Value.ToString()
    End Sub

    ' A click on the caption moves the focus to its slider.
    Private Sub lblEcoTolleranceTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEcoTolleranceTime.Click
        tbEcoTolleranceTime.Focus()
    End Sub

    ' The voltage changes the coefficient of the switch-off threshold (frmModules.8.vb).
    Private Sub cmbEcoVoltage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEcoVoltage.SelectedIndexChanged
        globalForm.modules.ABC3SSwitchOffPowerCoefCalc()
    End Sub
#End Region

#Region "Slider economizzatore trifase 53ABC3S"
    ' The same scales as the read (frmMainMDI.5.vb, AVECode 65).
    Private Sub tbTriPlantPower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTriPlantPower.ValueChanged
        ' As the single-phase plant power threshold: steps of 250 W, shown in kW.
        lblTriPlantPowerVal.Text = (tbTriPlantPower.Value * 250 / 1000).ToString()
    End Sub

    Private Sub tbTriImmediateSwitchOffTri_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTriImmediateSwitchOffTri.ValueChanged
        tbTriImmediateSwitchOffTriVal.Text = (tbTriImmediateSwitchOffTri.Value * 2).ToString()
    End Sub

    Private Sub tbTriIsteresisTri_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTriIsteresisTri.ValueChanged
        tbTriIsteresisTriVal.Text = tbTriIsteresisTri.Value.ToString()
    End Sub

    Private Sub tbTriAutoLockTri_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTriAutoLockTri.ValueChanged
        tbTriAutoLockTriVal.Text = (tbTriAutoLockTri.Value * 10).ToString()
    End Sub

    Private Sub tbTriImmediateSwitchOffMono_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTriImmediateSwitchOffMono.ValueChanged
        tbTriImmediateSwitchOffMonoVal.Text = (tbTriImmediateSwitchOffMono.Value * 2).ToString()
    End Sub

    Private Sub tbTriIsteresisMono_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTriIsteresisMono.ValueChanged
        tbTriIsteresisMonoVal.Text = tbTriIsteresisMono.Value.ToString()
    End Sub

    Private Sub tbTriAutoLockMono_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTriAutoLockMono.ValueChanged
        tbTriAutoLockMonoVal.Text = (tbTriAutoLockMono.Value * 10).ToString()
    End Sub

    ' Protection thresholds per phase: a quarter of the value, in kW.
    Private Sub tbTriPlantPowerProtL1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTriPlantPowerProtL1.ValueChanged
        tbTriPlantPowerProtL1Val.Text = (tbTriPlantPowerProtL1.Value / 4).ToString()
    End Sub

    Private Sub tbTriPlantPowerProtL2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTriPlantPowerProtL2.ValueChanged
        tbTriPlantPowerProtL2Val.Text = (tbTriPlantPowerProtL2.Value / 4).ToString()
    End Sub

    Private Sub tbTriPlantPowerProtL3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTriPlantPowerProtL3.ValueChanged
        tbTriPlantPowerProtL3Val.Text = (tbTriPlantPowerProtL3.Value / 4).ToString()
    End Sub
#End Region

#Region "Slider 53ECO11W"
    Private Sub tbIotEcoSelfConsumption_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbIotEcoSelfConsumption.ValueChanged
        ' Steps of 100 W, shown in kW.
        lblSelfConsumptionVal.Text = (tbIotEcoSelfConsumption.Value / 10).ToString()
    End Sub

    Private Sub tbIotEcoBoilerTempSetPoint_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbIotEcoBoilerTempSetPoint.ValueChanged
        ' Here the names of the two labels are swapped: the value is in lblIotEcoBoilerTempSetPoint.
        lblIotEcoBoilerTempSetPoint.Text = tbIotEcoBoilerTempSetPoint.Value.ToString()
    End Sub
#End Region

#Region "UID"
    ''' <summary>
    ''' The UID boxes take hex digits only (lower case becomes upper case); control keys, such as
    ''' backspace, pass.
    ''' </summary>
    Private Sub txbUid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbUid.KeyPress, txbNewUidForVirgin.KeyPress
        e.KeyChar = UCase(e.KeyChar)
        If Not Char.IsControl(e.KeyChar) And Not Uri.IsHexDigit(e.KeyChar) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' A UID other than the device's (actualDeviceUid) is still to be programmed: the text turns
    ''' orange and btnProgUID appears. With actualDeviceUid = "----" (no device read) the UID
    ''' typed is that of the device to put in programming mode.
    ''' </summary>
    Private Sub txbUid_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txbUid.KeyUp
        restoreEmptyUid(txbUid)
        Dim newUid As Integer
        Dim actualUid As Integer
        If uidTextValid(txbUid.Text, newUid) Then
            uidModMemoryFlag = Not uidTextValid(globalForm.actualDeviceUid, actualUid) OrElse newUid <> actualUid
            txbUid.ForeColor = If(uidModMemoryFlag, Color.DarkOrange, Color.Gold)
        Else
            uidModMemoryFlag = False
            txbUid.ForeColor = If(txbUid.Text = "----", Color.Gold, Color.Red)
        End If
        btnProgUID.Visible = uidModMemoryFlag
    End Sub

    ''' <summary>
    ''' The new UID for a virgin device is sent by the programming (goProgram) when the box does
    ''' not hold "----".
    ''' </summary>
    Private Sub txbNewUidForVirgin_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txbNewUidForVirgin.KeyUp
        restoreEmptyUid(txbNewUidForVirgin)
        Dim newUid As Integer
        newUidForVirginModFlag = uidTextValid(txbNewUidForVirgin.Text, newUid)
        setVirginUIDFromPanel = newUidForVirginModFlag
        If newUidForVirginModFlag Then
            txbNewUidForVirgin.ForeColor = Color.DarkOrange
        Else
            txbNewUidForVirgin.ForeColor = If(txbNewUidForVirgin.Text = "----", Color.Gold, Color.Red)
        End If
    End Sub

    ''' <summary>
    ''' Programs the UID typed in txbUid. When the panel shows a device read from the bus
    ''' (loadMode 1) with a UID, it changes it with a UID modify (old UID, new UID, UABC) as the
    ''' advanced functions do and waits for the result;
    ''' otherwise it puts the device of that UID (and sub index) in programming mode, and the
    ''' result comes to returnUidGoProgramStatus.
    ''' </summary>
    Private Sub btnProgUID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgUID.Click
        Dim newUid As Integer
        If Not uidTextValid(txbUid.Text, newUid) Then
            txbUid.ForeColor = Color.Red
            Exit Sub
        End If

        Dim oldUid As Integer
        If globalForm.modules.loadMode = 1 AndAlso uidTextValid(globalForm.actualDeviceUid, oldUid) Then
            ' The UID modify answers come to uidModifyOp (frmMainMDI.5.vb).
            If globalForm.uidModifyOp Is Nothing Then globalForm.uidModifyOp = New UidModify
            btnProgUID.Enabled = False
            ' 1 = OK_UID_MODIFICATO; 0 = no answer.
            Dim result As Integer = globalForm.uidModifyOp.callUidModifyDoLoop(oldUid, newUid, Integer.Parse(lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier))
            btnProgUID.Enabled = True
            If result = 1 Then
                globalForm.actualDeviceUid = newUid.ToString("X4")
                txbUid.Text = globalForm.actualDeviceUid
                txbUid.ForeColor = Color.Gold
                uidModMemoryFlag = False
                btnProgUID.Visible = False
            Else
                txbUid.ForeColor = Color.Red
            End If
        Else
            If uidGoprogramFunct Is Nothing Then uidGoprogramFunct = New UidGoProgram
            ' The answer 145 comes to uidGoprogramFunct only with programReqFlag set
            ' (frmMainMDI.5.vb). The sub index is shown from 1 and sent from 0.
            programReqFlag = True
            uidDetailsAppo = newUid.ToString("X4")
            Dim subIdx As Integer = 0
            If txbSubIdx.Visible Then subIdx = CInt(txbSubIdx.Value) - 1
            uidGoprogramFunct.callGoProgram(newUid, Nothing, Nothing, Me, subIdx)
        End If
    End Sub

    ''' <summary>
    ''' True for 1-4 hex digits; uid receives the value.
    ''' </summary>
    Private Function uidTextValid(ByVal uidText As String, ByRef uid As Integer) As Boolean
        Return uidText.Length > 0 AndAlso uidText.Length <= 4 AndAlso
               Integer.TryParse(uidText, Globalization.NumberStyles.AllowHexSpecifier, Nothing, uid)
    End Function

    ''' <summary>
    ''' An emptied box goes back to "----", the text the programming reads as "no UID"; it stays
    ''' selected, so the first key replaces it.
    ''' </summary>
    Private Sub restoreEmptyUid(ByVal uidBox As TextBox)
        If uidBox.Text.Length = 0 Then
            uidBox.Text = "----"
            uidBox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The UID field shows only for the devices that have a UID (uidDeviceUabcCodes).
    ''' </summary>
    Private Sub lblUABC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUABC.TextChanged
        Dim uidDevice As Boolean = globalForm IsNot Nothing AndAlso globalForm.uidDeviceUabcCodes.Contains(lblUABC.Text)
        lblUid.Visible = uidDevice
        txbUid.Visible = uidDevice
    End Sub
#End Region

#Region "Foto del dispositivo"
    ''' <summary>
    ''' For the ABT4R2 read from the field the photo opens the window of the instruction pictures
    ''' (DeviceImageTable) again, when it was hidden.
    ''' </summary>
    Private Sub pboxImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxImage.Click
        Dim imageTable As frmABT4R2 = globalForm.DeviceImageTable
        If Not imageTable.IsDisposed AndAlso imageTable.pnlImageABT4R2.Visible Then
            imageTable.Show()
            imageTable.BringToFront()
        End If
    End Sub
#End Region

#Region "Combo e check"
    ''' <summary>
    ''' The reader's thermostat 1 enables its fields and thermostat 2. The address of thermostat 2
    ''' follows that of thermostat 1 (cmbThermo1Add_SelectedIndexChanged).
    ''' </summary>
    Private Sub chkAbilReaderThermo1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAbilReaderThermo1.CheckedChanged
        cmbThermo1Add.Enabled = chkAbilReaderThermo1.Checked
        cmbThermo1RoomFreeSP.Enabled = chkAbilReaderThermo1.Checked
        cmbThermo1RoomOccupaySP.Enabled = chkAbilReaderThermo1.Checked
        chkAbilReaderThermo2.Enabled = chkAbilReaderThermo1.Checked
        If Not chkAbilReaderThermo1.Checked Then chkAbilReaderThermo2.Checked = False
    End Sub

    Private Sub chkAbilReaderThermo2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAbilReaderThermo2.CheckedChanged
        cmbThermo2RoomFreeSP.Enabled = chkAbilReaderThermo2.Checked
        cmbThermo2RoomOccupaySP.Enabled = chkAbilReaderThermo2.Checked
    End Sub

    ''' <summary>
    ''' Thermostat 2 has the address after that of thermostat 1: its list goes up to 239, one more
    ''' than that of thermostat 1, and stays disabled.
    ''' </summary>
    Private Sub cmbThermo1Add_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbThermo1Add.SelectedIndexChanged
        If cmbThermo1Add.SelectedIndex >= 0 And cmbThermo2Add.Items.Count > cmbThermo1Add.SelectedIndex + 1 Then
            cmbThermo2Add.SelectedIndex = cmbThermo1Add.SelectedIndex + 1
        End If
    End Sub

    ''' <summary>
    ''' The analog voltages serve only the speeds in use: speed N is enabled from index N
    ''' upwards.
    ''' </summary>
    Private Sub cmbSpeed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSpeed.SelectedIndexChanged
        cmbSpeed1.Enabled = cmbSpeed.SelectedIndex >= 1
        cmbSpeed2.Enabled = cmbSpeed.SelectedIndex >= 2
        cmbSpeed3.Enabled = cmbSpeed.SelectedIndex >= 3
    End Sub
#End Region

#Region "44xABTMHSO: pagina termostato / umidostato"
    ' The two icons choose which parameter page shows in the same place.
    Private Sub pbABTMHSOThermo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbABTMHSOThermo.Click
        Panel4.Visible = True
        pnlABTMHSOparameters.Visible = False
    End Sub

    Private Sub pbABTMHSOUmidity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbABTMHSOUmidity.Click
        Panel4.Visible = False
        pnlABTMHSOparameters.Visible = True
    End Sub
#End Region

#Region "Selettori a immagine dei termostati"
    ''' <summary>
    ''' Moves the selector to its next state (0 .. states - 1) and shows its picture, whose index
    ''' in the ImageList is the state. The get44xABT...flag functions read the selector for the
    ''' programming frame.
    ''' </summary>
    Private Sub nextSelector(ByRef selector As Integer, ByVal states As Integer, ByVal pb As PictureBox, ByVal images As ImageList)
        selector = (selector + 1) Mod states
        pb.BackgroundImage = imageOf(images, selector)
    End Sub

    ' 44xABTM03B/C and IoT thermostats: heating / cooling season.
    Private Sub pbStagione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbStagione.Click
        nextSelector(iStagione, 2, pbStagione, imgStagione)
    End Sub

    ' Keyboard free, locked or partly locked.
    Private Sub pbTastiera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbTastiera.Click
        nextSelector(iTastiera, 3, pbTastiera, imgTastiera)
    End Sub

    Private Sub pbFinestra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbFinestra.Click
        nextSelector(iFinestra, 2, pbFinestra, imgFinestra)
    End Sub

    Private Sub pbOnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbOnOff.Click
        nextSelector(iOnOff, 2, pbOnOff, imgOnOff)
    End Sub

    Private Sub pbUsaRidNot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbUsaRidNot.Click
        nextSelector(iUsaRidNot, 2, pbUsaRidNot, imgFinestra)
    End Sub

    Private Sub pbVecchioNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbVecchioNuovo.Click
        nextSelector(iVecchioNuovo, 2, pbVecchioNuovo, imgFinestra)
    End Sub

    Private Sub pbLocaleRemoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLocaleRemoto.Click
        nextSelector(iLocaleRemoto, 2, pbLocaleRemoto, imgFinestra)
    End Sub

    Private Sub pbIRSplitEst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbIRSplitEst.Click
        nextSelector(iIRSplitEst, 2, pbIRSplitEst, imgFinestra)
    End Sub

    Private Sub pbIRSplitInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbIRSplitInv.Click
        nextSelector(iIRSplitInv, 2, pbIRSplitInv, imgFinestra)
    End Sub

    Private Sub pbOnOffInverno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbOnOffInverno.Click
        nextSelector(iAbilOnOffInverno, 2, pbOnOffInverno, imgFinestra)
    End Sub

    Private Sub pbOnOffEstate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbOnOffEstate.Click
        nextSelector(iAbilOnOffEstate, 2, pbOnOffEstate, imgFinestra)
    End Sub

    Private Sub pbRemoteCtrlWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemoteCtrlWindow.Click
        nextSelector(iFinestraDaRemoto, 2, pbRemoteCtrlWindow, imgFinestra)
    End Sub

    ' 44xABTMSO / 44xABTMHSO
    Private Sub pbStagione44xABTMSO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbStagione44xABTMSO.Click
        nextSelector(iStagione44xABTMSO, 2, pbStagione44xABTMSO, imgStagione)
    End Sub

    Private Sub pbFinestraDaCablato44xABTMSO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbFinestraDaCablato44xABTMSO.Click
        nextSelector(iFinestraDaCablato44xABTMSO, 2, pbFinestraDaCablato44xABTMSO, imgFinestra)
    End Sub

    Private Sub pbFinestraDaRemoto44xABTMSO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbFinestraDaRemoto44xABTMSO.Click
        nextSelector(iFinestraDaRemoto44xABTMSO, 2, pbFinestraDaRemoto44xABTMSO, imgFinestra)
    End Sub

    Private Sub pbOnOffEstate44xABTMSO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbOnOffEstate44xABTMSO.Click
        nextSelector(iAbilOnOffEstate44xABTMSO, 2, pbOnOffEstate44xABTMSO, imgFinestra)
    End Sub

    Private Sub pbAbilOnOffInverno44xABTMSO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAbilOnOffInverno44xABTMSO.Click
        nextSelector(iAbilOnOffInverno44xABTMSO, 2, pbAbilOnOffInverno44xABTMSO, imgFinestra)
    End Sub

    Private Sub pbIRSplitEst44xABTMSO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbIRSplitEst44xABTMSO.Click
        nextSelector(iIRSplitEst44xABTMSO, 2, pbIRSplitEst44xABTMSO, imgFinestra)
    End Sub

    Private Sub pbIRSplitInv44xABTMSO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbIRSplitInv44xABTMSO.Click
        nextSelector(iIRSplitInv44xABTMSO, 2, pbIRSplitInv44xABTMSO, imgFinestra)
    End Sub
#End Region

#Region "LED del 442ABTC6 / 44ABT6S"
    ''' <summary>
    ''' A click on a column enables or disables it; bColEn and iNumLED go into the programming
    ''' frame (frmMainMDI.7.vb).
    ''' </summary>
    Private Sub pnlLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlLeft.Click, pnlCenter.Click, pnlRight.Click
        Dim col As Integer = Array.IndexOf(New Panel() {pnlLeft, pnlCenter, pnlRight}, sender) + 1
        checkLEDArrays()
        bColEn(col) = Not bColEn(col)
        showLED()
    End Sub

    ''' <summary>
    ''' A click on an unlit LED lights the column with that LED: the middle position means one
    ''' LED, the top and bottom ones two. A click on a lit LED turns the column off.
    ''' </summary>
    Private Sub pBoxL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pBoxL1.Click, pBoxL2.Click, pBoxL3.Click, _
        pBoxL4.Click, pBoxL5.Click, pBoxL6.Click, pBoxL7.Click, pBoxL8.Click, pBoxL9.Click
        Dim led As Integer = Array.IndexOf(New PictureBox() {pBoxL1, pBoxL2, pBoxL3, pBoxL4, pBoxL5, pBoxL6, pBoxL7, pBoxL8, pBoxL9}, sender)
        Dim col As Integer = led \ 3 + 1
        Dim numLED As Integer = If(led Mod 3 = 1, 1, 2)
        checkLEDArrays()
        If bColEn(col) And iNumLED(col) = numLED Then
            bColEn(col) = False
        Else
            bColEn(col) = True
            iNumLED(col) = numLED
        End If
        showLED()
    End Sub

    ' Before a read or the default values the columns start off, with two LEDs.
    Private Sub checkLEDArrays()
        If bColEn Is Nothing Or iNumLED Is Nothing Then
            ReDim bColEn(3)
            iNumLED = New Integer() {2, 2, 2, 2}
        End If
    End Sub
#End Region

#Region "Suggerimenti"
    ''' <summary>
    ''' On the 53ABAN02 thresholds the tooltip shows the threshold's name and its value.
    ''' </summary>
    Private Sub tbtL0_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbtL0.MouseEnter, tbtL.MouseEnter, tbtM.MouseEnter, _
        tbtH.MouseEnter, tbtH0.MouseEnter, tbHyst.MouseEnter
        Dim idx As Integer = Array.IndexOf(New TrackBar() {tbtL0, tbtL, tbtM, tbtH, tbtH0, tbHyst}, sender)
        Dim captions() As Label = {lbltL0, lbltL, lbltM, lbltH, lbltH0, lblHyst}
        Dim values() As Label = {lblvalL0, lblvalL, lblvalM, lblvalH, lblvalH0, lblvalHyst}
        dettagliToolTip.SetToolTip(CType(sender, Control), captions(idx).Text & " = " & values(idx).Text)
    End Sub
#End Region

#Region "53ABAN02"
    ' Changes go into params/bChk of the channel shown (store53ABAN02params), which the
    ' programming sends; while show53ABAN02params fills the controls (bIsChanging) nothing is kept.
    Private Sub tbtL0_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbtL0.ValueChanged, tbtL.ValueChanged, _
        tbtM.ValueChanged, tbtH.ValueChanged, tbtH0.ValueChanged
        Dim idx As Integer = Array.IndexOf(thresholds53ABAN02(), sender)
        Dim values() As Label = {lblvalL0, lblvalL, lblvalM, lblvalH, lblvalH0}
        ' Threshold in % of full scale.
        values(idx).Text = CType(sender, TrackBar).Value.ToString()
        store53ABAN02params()
    End Sub

    Private Sub tbHyst_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbHyst.ValueChanged
        ' Steps of 0.5 %, the first one is 0.5 %.
        lblvalHyst.Text = ((tbHyst.Value + 1) * 0.5).ToString()
        store53ABAN02params()
    End Sub

    ' A threshold left out (bChk False) is not set and not sent.
    Private Sub chkL0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkL0.CheckedChanged, chkL.CheckedChanged, _
        chkM.CheckedChanged, chkH.CheckedChanged, chKH0.CheckedChanged
        Dim chk As CheckBox = CType(sender, CheckBox)
        thresholds53ABAN02()(Array.IndexOf(checks53ABAN02(), chk)).Enabled = chk.Enabled And chk.Checked
        store53ABAN02params()
    End Sub

    ' The commands offered for L, M and H are those of the chosen device.
    Private Sub cmbDevice_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDevice.SelectedIndexChanged
        filterCommands53ABAN02()
        store53ABAN02params()
    End Sub

    Private Sub cmbL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbL.SelectedIndexChanged, cmbM.SelectedIndexChanged, _
        cmbH.SelectedIndexChanged, numCmdAdd.ValueChanged, chkBroad.CheckedChanged
        store53ABAN02params()
    End Sub

    ' With mode OFF the threshold sends no command: its command is disabled.
    Private Sub cmbModeL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbModeL.SelectedIndexChanged, _
        cmbModeM.SelectedIndexChanged, cmbModeH.SelectedIndexChanged
        Dim mode As ComboBox = CType(sender, ComboBox)
        Dim commands() As ComboBox = {cmbL, cmbM, cmbH}
        commands(Array.IndexOf(New ComboBox() {cmbModeL, cmbModeM, cmbModeH}, mode)).Enabled = mode.SelectedIndex > 0
        store53ABAN02params()
    End Sub
#End Region

#Region "442TCW"
    ''' <summary>
    ''' A click on a key selects it for configuration: the commands of its position (top,
    ''' centre, bottom) appear with the one it has now.
    ''' </summary>
    Private Sub pBoxL1_442TCW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pBoxL1_442TCW.Click, pBoxL2_442TCW.Click, _
        pBoxL3_442TCW.Click, pBoxL4_442TCW.Click, pBoxL5_442TCW.Click, pBoxL6_442TCW.Click, pBoxL7_442TCW.Click, pBoxL8_442TCW.Click, pBoxL9_442TCW.Click
        If pictureBoxBtn442TCArray Is Nothing Then Exit Sub
        Dim key As Integer = Array.IndexOf(pictureBoxBtn442TCArray, sender)
        btn442TCActuallySelected = key
        GroupBox2.Visible = False
        grp442TCWBtnSettings.Visible = True
        cmbBtn442TCWType.DisplayMember = "Text"
        cmbBtn442TCWType.ValueMember = "Value"
        cmbBtn442TCWType.DataSource = commandList442TCW(key)
        cmbBtn442TCWType.SelectedIndex = btnType442TCW(key)
        fillValues442TCW()
        show442TCWKeys()
    End Sub

    ' A click on the background of a column clears the selection.
    Private Sub pnl442TCWDisplayLeftRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl442TCWDisplayLeftRow.Click, _
        pnl442TCWDisplayCenterRow.Click, pnl442TCWDisplayRightRow.Click
        If pictureBoxBtn442TCArray Is Nothing Then Exit Sub
        btn442TCActuallySelected = -1
        grp442TCWBtnSettings.Visible = False
        GroupBox2.Visible = True
        show442TCWKeys()
    End Sub

    ''' <summary>
    ''' The chosen command goes to the selected key (btnType442TCW, sent by check442TCWColumns);
    ''' touchBtnConfigChangeMem remembers that the key configuration changed.
    ''' </summary>
    Private Sub cmbBtn442TCWType_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBtn442TCWType.SelectionChangeCommitted
        Dim key As Integer = CInt(btn442TCActuallySelected)
        If key < 0 Then Exit Sub
        btnType442TCW(key) = cmbBtn442TCWType.SelectedIndex
        touchBtnConfigChangeMem = True
        fillValues442TCW()
        show442TCWKeys()
    End Sub

    Private Sub cmbBtn442TCWTypeVal_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBtn442TCWTypeVal.SelectionChangeCommitted
        If CInt(btn442TCActuallySelected) < 0 Then Exit Sub
        touchBtnConfigChangeMem = True
    End Sub

    ' The values offered depend on the command: relays, scenes or addresses; none without a command.
    Private Sub fillValues442TCW()
        Select Case cmbBtn442TCWType.SelectedIndex
            Case 1
                cmbBtn442TCWTypeVal.DataSource = tbReleVal442TCW
            Case 2
                cmbBtn442TCWTypeVal.DataSource = tbSceneVal442TCW
            Case 3
                cmbBtn442TCWTypeVal.DataSource = tbAddrVal442TCW
            Case Else
                cmbBtn442TCWTypeVal.DataSource = Nothing
        End Select
        cmbBtn442TCWTypeVal.DisplayMember = "Text"
        cmbBtn442TCWTypeVal.ValueMember = "Value"
        cmbBtn442TCWTypeVal.Enabled = cmbBtn442TCWTypeVal.DataSource IsNot Nothing
    End Sub
#End Region

#Region "Dimmer IoT"
    ''' <summary>
    ''' The second field of each key is an AveBus address or a routine, by the command: command 5
    ''' (routine) shows the list of routines, the others that of the addresses in hex (the same
    ''' rows and values, loadCombo); command 0 uses neither.
    ''' </summary>
    Private Sub cmbDimmerIotKeyUp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDimmerIotKeyUp.SelectedIndexChanged
        showDimmerIotTarget(cmbDimmerIotKeyUp, cmbDimmerIotKeyUpRoutine, tbDimmerIotKeyUpRoutine, tbDimmerIotKeyUpRoutineHex)
    End Sub

    Private Sub cmbDimmerIotKeyDown_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDimmerIotKeyDown.SelectedIndexChanged
        showDimmerIotTarget(cmbDimmerIotKeyDown, cmbDimmerIotKeyDownRoutine, tbDimmerIotKeyDownRoutine, tbDimmerIotKeyDownRoutineHex)
    End Sub

    Private Sub showDimmerIotTarget(ByVal command As ComboBox, ByVal target As ComboBox, ByVal routines As DataTable, ByVal addresses As DataTable)
        If routines Is Nothing Or command.SelectedValue Is Nothing Then Exit Sub
        Dim commandValue As Integer = CInt(command.SelectedValue)
        Dim list As DataTable = If(commandValue = 5, routines, addresses)
        If target.DataSource IsNot list Then
            Dim targetValue As Object = target.SelectedValue
            target.DataSource = list
            If targetValue IsNot Nothing Then target.SelectedValue = targetValue
        End If
        target.Enabled = commandValue <> 0
    End Sub
#End Region

End Class
