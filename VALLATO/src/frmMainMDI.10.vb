' Loads the channel programming panel for the device selected in the modules grid and presets its
' controls. caricaValori titles the panel, clears the tab control and rebuilds one tab per
' channel, pairing setCanaleNum with defineTabValues for each. It then sets the program button and
' loads defaults according to Mode, shows the page-entry buttons that fit the device code, and
' fixes the UID field and the warning labels. In Mode 0 it calls setDefaultvalues last, so
' per-device presets land on controls already filled by defineTabValues and loadDefaultValues.
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Imports LibFileFirmwareMerger
Imports AveBusLib

Imports VALLATO.UPFirmware
Imports System.Management
Partial Public Class frmMainMDI

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Mode 1 reads the global-param flag from AveMsg.myData, keeps touchBtnConfigChangeMem False
    ''' and gates the program button on bCollision; any other Mode loads defaults, and Mode 0 also
    ''' applies setDefaultvalues. iLimit -1 means the channel count comes from the NrCanali cell of
    ''' the current grid row; a positive iLimit sets the count instead. Example: NrCanali 3 with
    ''' iLimit -1 gives tabs 1-3; iLimit 5 gives tabs 1-5 whatever NrCanali says; iLimit 0 or 1
    ''' gives tab 1 only.
    ''' </summary>
    Public Sub caricaValori(ByVal Mode As Byte, Optional iLimit As Integer = -1)
        ' True only for code 0020; it decides whether chkGlobalParam is shown and preset further
        ' down.
        Dim bFirstBtnClick As Boolean = (details.lblUABC.Text = "0020")

        modules.loadMode = Mode
        'Clear TabControls View before loading Modules for the New Device
        normalizeChParams()

        ' Only the panel title is guarded. Under codes 0028 and 0029 a missing current row or
        ' CodiceAVE column throws and is caught here.
        Try
            '
            Select Case details.lblUABC.Text
                Case "0028"
                    ' The title is text 36, the device code, then text 568; code 0029 uses text
                    ' 569 instead.
                    modules.grpProgrammazione.Text = getLanguageText(36, 255) & " " & modules.dgwPanels.CurrentRow.Cells("CodiceAVE").FormattedValue.ToString & " " & getLanguageText(568, 255)
                Case "0029"
                    modules.grpProgrammazione.Text = getLanguageText(36, 255) & " " & modules.dgwPanels.CurrentRow.Cells("CodiceAVE").FormattedValue.ToString & " " & getLanguageText(569, 255)
                Case Else
                    ' With no current row the title falls back to the first row. If the grid is
                    ' empty, the title keeps its previous text.
                    If modules.dgwPanels.CurrentRow Is Nothing Then
                        If modules.dgwPanels.RowCount > 0 Then
                            modules.grpProgrammazione.Text = getLanguageText(36, 255) & " " & modules.dgwPanels.Rows(0).Cells("CodiceAVE").FormattedValue.ToString
                        End If
                    Else
                        modules.grpProgrammazione.Text = getLanguageText(36, 255) & " " & modules.dgwPanels.CurrentRow.Cells("CodiceAVE").FormattedValue.ToString
                    End If
            End Select

        Catch ex As Exception
            ' Shows the exception text after language text 24 and leaves. By then only loadMode
            ' and normalizeChParams have taken effect; no tab has been touched.
            newMsgBox(Color.Brown, getLanguageText(25, 255), getLanguageText(24, 255) & " " & ex.Message, My.Resources.iCancel, False, False)
            Exit Sub
        End Try

        ' Only the 442TCW shutter controls have the shutter parameter page.
        modules.btn442TCShutterParam.Visible = (details.lblUABC.Text = "0035" Or details.lblUABC.Text = "0036")

        ' The checkbox is hidden for every code but 0020, and its Checked state is only written
        ' for that code.
        modules.chkGlobalParam.Visible = bFirstBtnClick
        If bFirstBtnClick Then
            If Mode = 1 Then
                'Get MRW Parameter from memory.  Ask to know if a backup has been made on this board
                modules.chkGlobalParam.Checked = If(Integer.Parse(Strings.Right(AveMsg.myData, 1), System.Globalization.NumberStyles.AllowHexSpecifier) = 0, True, False)
            Else
                ' Any Mode other than 1 checks the box. In Mode 1, the line above checks it only
                ' when the last character of AveMsg.myData, read as hex, is 0. Example: data
                ' ending "0" checks it, data ending "A" (10) unchecks it. A non-hex last character
                ' makes Integer.Parse throw, and this is outside the Try.
                modules.chkGlobalParam.Checked = True
            End If
        End If
        'TabPage non funziona più dopo lo spostamento in Alto di modules
        modules.tabCtrl1.TabPages.Clear()
        ' Both table references are reassigned on every load, before any channel is defined.
        myDBf = AveBusDataSet.FunzPannelli
        myDBp = AveBusDataSet.ParamPannelli
        ' Channel 1 always gets a tab, even when iLimit is 0.
        modules.tabCtrl1.TabPages.Add(modules.TabPage1)
        setCanaleNum(1)
        ' setCanaleNum(n) comes right before defineTabValues for every channel n, here and in each
        ' block below.
        Call defineTabValues(Mode, 1, modules.AddHCh1, modules.AddLCh1, modules.cmbFunzioneCh1,
                                 modules.cmbParam1Ch1, modules.cmbParam2Ch1, modules.cmbParam3Ch1,
                                 modules.cmbParam4Ch1, modules.cmbParam5Ch1, modules.cmbParam6Ch1)
        ' VB gives And priority over Or, so this reads (NrCanali > 1 And iLimit = -1) Or iLimit >
        ' 1. And and Or do not short-circuit, so the NrCanali cell of CurrentRow is parsed even
        ' when iLimit is set.
        If CInt(modules.dgwPanels.CurrentRow.Cells("NrCanali").FormattedValue.ToString) > 1 And iLimit = -1 _
        Or iLimit > 1 Then
            ' Each block's test gets stricter as n rises, so the tabs always form the unbroken run
            ' 1..k and the tab index is the channel number minus 1.
            modules.tabCtrl1.TabPages.Add(modules.TabPage2)
            setCanaleNum(2)
            Call defineTabValues(Mode, 2, modules.AddHCh2, modules.AddLCh2,
                                 modules.cmbFunzioneCh2, modules.cmbParam1Ch2, modules.cmbParam2Ch2, modules.cmbParam3Ch2, modules.cmbParam4Ch2, modules.cmbParam5Ch2, modules.cmbParam6Ch2)
        End If
        If CInt(modules.dgwPanels.CurrentRow.Cells("NrCanali").FormattedValue.ToString) > 2 And iLimit = -1 _
         Or iLimit > 2 Then
            modules.tabCtrl1.TabPages.Add(modules.TabPage3)
            setCanaleNum(3)
            Call defineTabValues(Mode, 3, modules.AddHCh3, modules.AddLCh3,
                                modules.cmbFunzioneCh3, modules.cmbParam1Ch3, modules.cmbParam2Ch3, modules.cmbParam3Ch3,
                                modules.cmbParam4Ch3, modules.cmbParam5Ch3, modules.cmbParam6Ch3)
        End If
        If CInt(modules.dgwPanels.CurrentRow.Cells("NrCanali").FormattedValue.ToString) > 3 And iLimit = -1 _
          Or iLimit > 3 Then
            modules.tabCtrl1.TabPages.Add(modules.TabPage4)
            setCanaleNum(4)
            Call defineTabValues(Mode, 4, modules.AddHCh4, modules.AddLCh4,
                                modules.cmbFunzioneCh4, modules.cmbParam1Ch4, modules.cmbParam2Ch4, modules.cmbParam3Ch4, modules.cmbParam4Ch4, modules.cmbParam5Ch4, modules.cmbParam6Ch4)
        End If
        If CInt(modules.dgwPanels.CurrentRow.Cells("NrCanali").FormattedValue.ToString) > 4 And iLimit = - _
        1 Or iLimit > 4 Then
            modules.tabCtrl1.TabPages.Add(modules.TabPage5)
            setCanaleNum(5)
            Call defineTabValues(Mode, 5, modules.AddHCh5, modules.AddLCh5,
                                             modules.cmbFunzioneCh5, modules.cmbParam1Ch5, modules.cmbParam2Ch5, modules.cmbParam3Ch5,
                                             modules.cmbParam4Ch5, modules.cmbParam5Ch5, modules.cmbParam6Ch5)
        End If
        If CInt(modules.dgwPanels.CurrentRow.Cells("NrCanali").FormattedValue.ToString) > 5 And iLimit = - _
       1 Or iLimit > 5 Then
            modules.tabCtrl1.TabPages.Add(modules.TabPage6)
            setCanaleNum(6)
            Call defineTabValues(Mode, 6, modules.AddHCh6, modules.AddLCh6,
                                             modules.cmbFunzioneCh6, modules.cmbParam1Ch6, modules.cmbParam2Ch6, modules.cmbParam3Ch6,
                                             modules.cmbParam4Ch6, modules.cmbParam5Ch6, modules.cmbParam6Ch6)
        End If
        If CInt(modules.dgwPanels.CurrentRow.Cells("NrCanali").FormattedValue.ToString) > 6 And iLimit = - _
 1 Or iLimit > 6 Then
            modules.tabCtrl1.TabPages.Add(modules.TabPage7)
            setCanaleNum(7)
            Call defineTabValues(Mode, 7, modules.AddHCh7, modules.AddLCh7,
                                             modules.cmbFunzioneCh7, modules.cmbParam1Ch7, modules.cmbParam2Ch7, modules.cmbParam3Ch7,
                                             modules.cmbParam4Ch7, modules.cmbParam5Ch7, modules.cmbParam6Ch7)
        End If
        If CInt(modules.dgwPanels.CurrentRow.Cells("NrCanali").FormattedValue.ToString) > 7 And iLimit = - _
1 Or iLimit > 7 Then
            modules.tabCtrl1.TabPages.Add(modules.TabPage8)
            setCanaleNum(8)
            Call defineTabValues(Mode, 8, modules.AddHCh8, modules.AddLCh8,
                                             modules.cmbFunzioneCh8, modules.cmbParam1Ch8, modules.cmbParam2Ch8, modules.cmbParam3Ch8,
                                             modules.cmbParam4Ch8, modules.cmbParam5Ch8, modules.cmbParam6Ch8)
        End If
        '
        If Mode = 1 Then

            ' Reset here so the check further down makes txbUid gold and shows the program button.
            ' Other modes leave the flag as they found it.
            details.touchBtnConfigChangeMem = False
            If bCollision Then
                ' While bCollision is set, programming is blocked and lblBtnProgram is shown in
                ' its place.
                modules.btnProgram.Enabled = False
                modules.lblBtnProgram.Visible = True
            Else
                modules.btnProgram.Enabled = True
                modules.lblBtnProgram.Visible = False
            End If
        Else
            ' Defaults go into both forms before the visibility logic. In Mode 0, setDefaultvalues
            ' runs later and can override them.
            details.loadDefaultValues(modules)
            modules.loadDefaultValues(modules)
        End If
        '
        If routineDeviceUabcCodes.Contains(modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString) Then
            ' Membership is tested on the CodAVEBusHex cell of the grid row, not on lblUABC.
            modules.btnRoutinePageEntry.Visible = True
        Else
            modules.btnRoutinePageEntry.Visible = False
        End If
        ' The upgrade page entry serves the three firmware upgrade paths; its click picks the page.
        If fwUpgradableDeviceUabcCodesOldMode.Contains(modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString) _
            Or fwUpgradableDeviceUabcCodesPEL.Contains(modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString) _
            Or fwUpgradableDeviceUabcCodesIotLike.Contains(modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString) Then
            modules.btnFwUpgradePageEntry.Visible = True
        Else
            modules.btnFwUpgradePageEntry.Visible = False
        End If
        '
        If modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "0033" _
            Or modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "0040" _
            Or modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "0041" _
            Or modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "0049" _
            Or modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString = "004A" Then
            ' Only these five row codes show the load-settings entry; all others hide it.
            modules.btn53Eco11WLoadSettingsPageEntry.Visible = True
        Else
            modules.btn53Eco11WLoadSettingsPageEntry.Visible = False
        End If
        ' The card readers have their options and access data pages, the IoT thermostats their
        ' options page, the devices of avebusStatisticsDeviceUabcCodes their AVEbus statistics.
        Dim reader As Boolean = details.lblUABC.Text = "002A" Or details.lblUABC.Text = "002B" Or details.lblUABC.Text = "002C"
        modules.btnThermoIotPageOptionsPageEntry.Visible = reader Or details.lblUABC.Text = "003A" Or details.lblUABC.Text = "003D"
        modules.btnDataAccesConfigEntry.Visible = reader
        modules.btnAvebusStatisticsPageEntry.Visible = avebusStatisticsDeviceUabcCodes.Contains(details.lblUABC.Text)
        ' For IoT codes the UID is read-only in Mode 1 and editable in Mode 0. Other modes, and
        ' non-IoT codes, leave ReadOnly unchanged.
        If iotDeviceUabcCodes.Contains(modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString) Then
            If Mode = 1 Then
                details.txbUid.ReadOnly = True
            ElseIf Mode = 0 Then
                details.txbUid.ReadOnly = False
            End If
        End If
        '
        If routine.Visible Then
            ' A routine or economizer page that is still open is closed, so the programming group
            ' below is the one shown.
            routine.closeRoutinePage()
        End If
        If iotEconomizer.Visible Then
            iotEconomizer.closeIotEconomizerPage()
        End If
        If Not modules.grpProgrammazione.Visible Then modules.grpProgrammazione.Visible = True

        ' True only when the flag was still set by an earlier load in a Mode other than 1, since
        ' Mode 1 cleared it above.
        If Not details.touchBtnConfigChangeMem Then
            details.txbUid.ForeColor = Color.Gold
            modules.btnProgram.Visible = True
        End If
        Const fixedString As String = "----"
        Const fixedString1 As String = "0000"
        ' A UID of "----" or "0000" counts as absent: the label is reset, the field is disabled
        ' and the UID program button is hidden. Any other text only re-enables the field and
        ' leaves btnProgUID as it was.
        If String.Equals(details.txbUid.Text, fixedString) Or String.Equals(details.txbUid.Text, fixedString1) Then
            details.lblUid.Text = "UID"
            details.txbUid.Enabled = False
            details.btnProgUID.Visible = False
        Else
            details.txbUid.Enabled = True
        End If
        ' Called after all tabs are built and the defaults are loaded, because it writes channel
        ' combos and detail controls that those steps fill.
        If Mode = 0 Then setDefaultvalues()

        ' The device grid stays disabled when this method returns; nothing here enables it again.
        modules.dgwPanels.Enabled = False

        ' Code 8015 puts text 541 on all eight channel warning labels; every other code gets text
        ' 430. Labels of channels without a tab are set as well.
        If details.lblUABC.Text = "8015" Then
            modules.lblWarningCh1.Text = getLanguageText(541, 255)
            modules.lblWarningCh2.Text = getLanguageText(541, 255)
            modules.lblWarningCh3.Text = getLanguageText(541, 255)
            modules.lblWarningCh4.Text = getLanguageText(541, 255)
            modules.lblWarningCh5.Text = getLanguageText(541, 255)
            modules.lblWarningCh6.Text = getLanguageText(541, 255)
            modules.lblWarningCh7.Text = getLanguageText(541, 255)
            modules.lblWarningCh8.Text = getLanguageText(541, 255)
        Else
            modules.lblWarningCh1.Text = getLanguageText(430, 255)
            modules.lblWarningCh2.Text = getLanguageText(430, 255)
            modules.lblWarningCh3.Text = getLanguageText(430, 255)
            modules.lblWarningCh4.Text = getLanguageText(430, 255)
            modules.lblWarningCh5.Text = getLanguageText(430, 255)
            modules.lblWarningCh6.Text = getLanguageText(430, 255)
            modules.lblWarningCh7.Text = getLanguageText(430, 255)
            modules.lblWarningCh8.Text = getLanguageText(430, 255)
        End If

        ' 0031 hides and disables both pictures and 0032 shows and enables them; any other code
        ' leaves them as they were.
        If details.lblUABC.Text = "0031" Then
            details.pbABTMHSOThermo.Visible = False
            details.pbABTMHSOThermo.Enabled = False
            details.pbABTMHSOUmidity.Visible = False
            details.pbABTMHSOUmidity.Enabled = False
        ElseIf details.lblUABC.Text = "0032" Then
            details.pbABTMHSOThermo.Visible = True
            details.pbABTMHSOThermo.Enabled = True
            details.pbABTMHSOUmidity.Visible = True
            details.pbABTMHSOUmidity.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Presets controls for the device code in lblUABC. Codes not listed change nothing.
    ''' SelectedValue cases match an item by its bound value; SelectedIndex cases pick by position,
    ''' so they depend on the order in which the combos were filled.
    ''' </summary>
    Public Sub setDefaultvalues()
        Select Case details.lblUABC.Text
            Case "0411" ' 0411 BLERFAC1A
                'LOAD 2W in CH1 canale single
                modules.cmbFunzioneCh1.SelectedValue = 3 ' 56RMS2A
                modules.cmbParam1Ch1.SelectedValue = 4 ' AZ luminosa
                details.rbBright2.Checked = True
            Case "8409" ' 8409 53ABC2S
                modules.cmbFunzioneCh1.SelectedValue = 3 ' RMS2A
                modules.cmbFunzioneCh2.SelectedValue = 3 ' RMS2A
                modules.cmbParam1Ch1.SelectedValue = 1 ' LON LOFF
                modules.cmbParam1Ch2.SelectedValue = 1 ' LON LOFF
            Case "0413" ' 0413 BLERFACC3C 
                modules.cmbFunzioneCh1.SelectedValue = 10 ' 53ABC3C
                modules.cmbFunzioneCh2.SelectedValue = 10 ' 53ABC3C
                modules.cmbParam1Ch1.SelectedValue = 0 ' OXC
                modules.cmbParam1Ch2.SelectedValue = 0 ' OXC

            Case "002E" ' 4407WAB
                ' The switch-off power takes the value of the UABC_53ABM3S_TRI constant, so
                ' changing that constant changes this preset too.
                details.tbSwitchOffPower.Value = UABC_53ABM3S_TRI ' PTS
                details.tbTolleranceTime.Value = 30 ' TLL
                details.rb4407wBrightMed.Checked = True ' B1
                details.rb4407wLumOn.Checked = True ' SEL. POL.

            Case "003F" ' 003F ABR1S
                ' &HFF is 255, the same preset for both voltage trackbars.
                details.tbSwitchOffPower115v.Value = &HFF
                details.tbSwitchOffPower230v.Value = &HFF
                details.tbTolleranceTime44xABR1S.Value = 30
                details.tbRearmTime44xABR1S.Value = 3
                details.rb44Xabr1BrightOff.Checked = False
                details.rb44Xabr1BrightMin.Checked = False
                details.rb44Xabr1BrightMed.Checked = False
                ' Exactly one of the four brightness options ends up checked, whatever was checked
                ' before.
                details.rb44Xabr1BrightMax.Checked = True

            Case "0029", "0030" 'Ten ABR3S have the same shutter parameters
                ' Both codes get the same timings. The four step-related trackbars and their
                ' labels are then hidden, so they keep these values without being shown.
                details.tbOpenTime.Value = 30 'SHUTTER open time
                details.tbCloseTime.Value = 30 'shutter close time
                details.tbStartDelay.Value = 0 'delay for SHUTTER movement start
                details.tbPresetPosition1.Value = 0 'Preset position 1 (expressed as % of  time from one end step)
                details.tbPresetPosition2.Value = 0 'Preset position 2 (expressed as % of  	time from one end step)
                details.tbShutterStepOnTime.Value = 15 'Time Shutter is moving(value*0.2 ?s)
                details.tbShutterStepOffTime.Value = 80 'Time Shutter is Not moving(value*0.2 ?s)
                details.tbShutterStepInAccompainedMode.Value = 7 'Step number in Accompained mode
                details.tbShutterReturnTimeOnClosing.Value = 10 'Time of return (ms value*2) when step in accompained mode finishes
                details.lblShutterStepOnTime.Visible = False
                details.lblShutterStepOffTime.Visible = False
                details.lblShutterStepInAccompainedMode.Visible = False
                details.lblShutterReturnTimeOnClosing.Visible = False
                details.lblShutterStepOnTimeVal.Visible = False
                details.lblShutterStepOffTimeVal.Visible = False
                details.lblshutterStepInAccompainedModeVal.Visible = False
                details.lblShutterReturnTimeOnClosingVal.Visible = False
                details.tbShutterStepOnTime.Visible = False
                details.tbShutterStepOffTime.Visible = False
                details.tbShutterStepInAccompainedMode.Visible = False
                details.tbShutterReturnTimeOnClosing.Visible = False
                ' Only 0030 also presets the brightness and luminosity options.
                If details.lblUABC.Text = "0030" Then
                    details.shutterBrightMed.Checked = True
                    details.shutterLumOn.Checked = True
                End If
                'inizialize 53Eco11WLoadSettings controls
            Case "002A", "002B", "002C"
                ' All ten combos go back to their first entry. SelectedIndex 0 throws
                ' ArgumentOutOfRangeException if a combo has no items, so they must be filled
                ' before this runs.
                details.cmbRel1Type.SelectedIndex = 0 'Release 1 Type
                details.cmbRel2Type.SelectedIndex = 0 'Release 2 Type
                details.cmbRel1Time.SelectedIndex = 0 'Release 1 Max ON Time
                details.cmbRel2Time.SelectedIndex = 0 'Release 2 Max ON Time
                details.cmbThermo1Add.SelectedIndex = 0 'Sensor 1 Address
                details.cmbThermo2Add.SelectedIndex = 0 'Sensor 2 Address
                details.cmbThermo1RoomFreeSP.SelectedIndex = 0 'Thermo 1 room free SetPoint Celsius
                details.cmbThermo2RoomFreeSP.SelectedIndex = 0 'Thermo 2 room free SetPoint Celsius
                details.cmbThermo1RoomOccupaySP.SelectedIndex = 0 'Thermo 1 room occupay SetPoint Celsius
                details.cmbThermo2RoomOccupaySP.SelectedIndex = 0 'Thermo 2 room occupay SetPoint Celsius
                'inizialize thermo fields
                details.chkAbilReaderThermo1.Checked = False
                ' With the thermo 1 checkbox cleared, the sensor and set-point combos of both
                ' thermostats are disabled, and the thermo 2 checkbox is unchecked and disabled
                ' too.
                details.cmbThermo1RoomFreeSP.Enabled = False
                details.cmbThermo2RoomFreeSP.Enabled = False
                details.cmbThermo1Add.Enabled = False
                details.cmbThermo2Add.Enabled = False
                details.cmbThermo1RoomOccupaySP.Enabled = False
                details.cmbThermo2RoomOccupaySP.Enabled = False
                details.cmbThermo2Add.Enabled = False
                details.chkAbilReaderThermo2.Enabled = False
                details.chkAbilReaderThermo2.Checked = False
            Case "003C"
                ' Mixes a value-based preset on the details combo with index-based ones on channel
                ' 1, then passes 5 and 30 to setDimmerComboValuesFromField.
                details.cmbDimmerIotLedLum.SelectedValue = 5
                modules.cmbParam2Ch1.SelectedIndex = 4
                modules.cmbParam5Ch1.SelectedIndex = 20 ' Min limit = 5
                modules.setDimmerComboValuesFromField(5, 30)
            Case "0040" ' CH2 e CH3
                ' Sets the stored values for channels 2 and 3: reload 3, and 255 for switch-off
                ' power and tolerance time.
                details._53ABC3SReloadTimeAppoValueCh2 = 3
                details._53ABC3SSwitchOffPowerAppoValueCh2 = &HFF
                details._53ABC3STolleranceTimeAppoValueCh2 = &HFF
                details._53ABC3SReloadTimeAppoValueCh3 = 3
                details._53ABC3SSwitchOffPowerAppoValueCh3 = &HFF
                details._53ABC3STolleranceTimeAppoValueCh3 = &HFF
                ' Each channel combo is refilled with the string "81301" before index 1 is
                ' selected, so the index points into the refilled list; doing it the other way
                ' round would select in the old list.
                modules.refillFunzBoxesEvenChan(2, CStr(81301))
                modules.cmbFunzioneCh2.SelectedIndex = 1
                modules.refillFunzBoxesEvenChan(3, CStr(81301))
                modules.cmbFunzioneCh3.SelectedIndex = 1
                ' The title is language text 903 with "CH2" added directly after it, with no
                ' space.
                details.grpSingleLoadParams.Text = getLanguageText(903, 255) & "CH2"
            Case "0041"  'Reset all necessary fields of TRI because it is one of the sames as 54ABC13 
                details.tbTriPlantPower.Value = 20 '20Kw -> Kw Selection	Up to 99 Kw [value DIV 10 = Kw]
                modules.cmbParam6Ch1.SelectedIndex = 1 'Time durat. santri mono->1=auto, 0=off, 2=always
                details.tbTriPlantPowerProtL1.Value = 14 'Phase 1 protection threshold 40 % of plant Kw selection [value DIV 5=Kw]
                details.tbTriPlantPowerProtL2.Value = 14 'Phase 2  "
                details.tbTriPlantPowerProtL3.Value = 14 'Phase 3  "
                details.tbTriImmediateSwitchOffMono.Value = 5 'Value DIV 5 = Kw
                modules.cmbParam5Ch1.SelectedIndex = 1 'ON TIME santri mono = 1 minute

            Case "0438" ' 0438 DIMIEC1A
                modules.cmbParam1Ch1.SelectedIndex = 9 '256 Step Dimmer

        End Select
    End Sub


End Class
