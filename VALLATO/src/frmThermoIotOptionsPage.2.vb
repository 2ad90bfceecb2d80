' Prepares the options form for a thermostat-type device by loading localized text, choosing combo
' box defaults, loading the current clock into the date/time pickers, and locking or unlocking the
' inputs. fillThermoIotOptionsPageDeviceInfo pulls every caption from frmMainMDI.getLanguageText
' and copies device details from frmMainMDI. It also adapts the date/time mode list and a few
' controls to the device code returned by frmMainMDI.getUABC.
' fillComboboxesDefaultValuesForSelectedDevice resets the selections and then calls
' getActualDataTime. disablePageElements and enablePageElements switch the same twelve combo boxes
' and three buttons off and on.
Partial Public Class frmThermoIotOptionsPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets every caption on the page, so it can be run again to change the display language.
    ''' </summary>
    Public Sub fillThermoIotOptionsPageDeviceInfo()

        grpThermoIotOptionsPage.Text = frmMainMDI.getLanguageText(724, 255)
        grpThermoIotOptionsPageDevInfo.Text = frmMainMDI.getLanguageText(725, 255)

        ' The device code is copied from the label already shown on the main form's details view,
        ' not read from the device here.
        lblThemoIotOptionsPageUabcValue.Text = frmMainMDI.details.lblUABC.Text
        lblThermoIotOptionsPageAveAddressTitle.Text = frmMainMDI.getLanguageText(726, 255)
        ' Each address byte goes through Hex, which converts the numeric string to a number and
        ' gives it without zero padding. The two results are then joined. For example, values 18
        ' and 5 give "12" & "5", which is "125".
        lblThermoIotOptionsPageAveAddressValue.Text = Hex(frmMainMDI.modules.AddHCh1.Value.ToString) & Hex(frmMainMDI.modules.AddLCh1.Value.ToString)

        grpThermoIotOptionsPageSetDateTime.Text = frmMainMDI.getLanguageText(727, 255)
        lblThermoIotOptionsPageDateTitle.Text = frmMainMDI.getLanguageText(728, 255)
        lblThermoIotOptionsPageTimeTitle.Text = frmMainMDI.getLanguageText(729, 255)
        lblThermoIotOptionsPageDateTimeSetting.Text = frmMainMDI.getLanguageText(730, 255)
        lblThermoIotOptionsPageTemperatureSettings.Text = frmMainMDI.getLanguageText(731, 255)
        lblThermoIotOptionsPageTimerSettings.Text = frmMainMDI.getLanguageText(732, 255)
        lblThermoIotOptionsPageOtherSettings.Text = frmMainMDI.getLanguageText(733, 255)

        btnThermoIotOptionsPageInfoDataReq.Text = frmMainMDI.getLanguageText(734, 255)
        btnThermoIotOptionsPageCommand.Text = frmMainMDI.getLanguageText(735, 255)
        btnThermoIotOptionsPagePageExit.Text = frmMainMDI.getLanguageText(736, 255)

        Label1.Text = frmMainMDI.getLanguageText(737, 255)
        Label2.Text = frmMainMDI.getLanguageText(738, 255)
        Label3.Text = frmMainMDI.getLanguageText(739, 255)
        Label6.Text = frmMainMDI.getLanguageText(740, 255)
        Label5.Text = frmMainMDI.getLanguageText(741, 255)
        Label15.Text = frmMainMDI.getLanguageText(742, 255)
        Label8.Text = frmMainMDI.getLanguageText(743, 255)
        Label10.Text = frmMainMDI.getLanguageText(744, 255)
        Label9.Text = frmMainMDI.getLanguageText(745, 255)
        Label13.Text = frmMainMDI.getLanguageText(746, 255)
        Label12.Text = frmMainMDI.getLanguageText(747, 255)
        Label7.Text = frmMainMDI.getLanguageText(790, 255)
        Label4.Text = frmMainMDI.getLanguageText(791, 255)

        lblThermoUmidityControAbil.Text = frmMainMDI.getLanguageText(932, 255)
        lblDeumidityActuatorAddress.Text = frmMainMDI.getLanguageText(933, 255)
        lblDeumidityActuatorType.Text = frmMainMDI.getLanguageText(934, 255)
        lblVentActuatorAddress.Text = frmMainMDI.getLanguageText(935, 255)
        lblVentActuatorDelay.Text = frmMainMDI.getLanguageText(936, 255)
        lblWinterTempInterval.Text = frmMainMDI.getLanguageText(937, 255)
        lblSummerTempInterval.Text = frmMainMDI.getLanguageText(938, 255)
        lblUmidity.Text = frmMainMDI.getLanguageText(939, 255)
        lblThermoProfile.Text = frmMainMDI.getLanguageText(940, 255)

        ' Only column 0 of existing rows is overwritten, so each row's other columns stay as they
        ' are. These tables must already hold at least two rows.
        tbThermoIotOptionsPageWinterSummerTime.Rows(0).SetField(0, frmMainMDI.getLanguageText(748, 255))
        tbThermoIotOptionsPageWinterSummerTime.Rows(1).SetField(0, frmMainMDI.getLanguageText(749, 255))
        tbThermoIotOptionsPageDateTimeSettingMode.Rows(0).SetField(0, frmMainMDI.getLanguageText(750, 255))
        tbThermoIotOptionsPageDateTimeSettingMode.Rows(1).SetField(0, frmMainMDI.getLanguageText(751, 255))

        ' For device code "003D", the third date/time setting mode is dropped, and the synchro and
        ' manual-temperature-mode combos are hidden with their labels.
        If frmMainMDI.getUABC = "003D" Then
            ' The row count guard means a repeated call removes the third row only once.
            If tbThermoIotOptionsPageDateTimeSettingMode.Rows.Count = 3 Then : tbThermoIotOptionsPageDateTimeSettingMode.Rows.RemoveAt(2) : End If
            Label9.Visible = False
            Label12.Visible = False
            cmbThermoIotOptionsPageSyncroEnable.Visible = False
            cmbThermoIotOptionsPageTimerManualTempMode.Visible = False
        Else
            ' The third mode is added back, with 2 in its second column, only when exactly two
            ' rows remain. Switching devices back and forth therefore never duplicates it.
            If tbThermoIotOptionsPageDateTimeSettingMode.Rows.Count = 2 Then : tbThermoIotOptionsPageDateTimeSettingMode.Rows.Add(frmMainMDI.getLanguageText(752, 255), 2) : End If
            Label9.Visible = True
            Label12.Visible = True
            cmbThermoIotOptionsPageSyncroEnable.Visible = True
            cmbThermoIotOptionsPageTimerManualTempMode.Visible = True
        End If

        ' Relabels the three sensor type rows in place, which requires the table to already hold
        ' three rows.
        tbThermoIotOptionsPageSensTempType.Rows(0).SetField(0, frmMainMDI.getLanguageText(753, 255))
        tbThermoIotOptionsPageSensTempType.Rows(1).SetField(0, frmMainMDI.getLanguageText(754, 255))
        tbThermoIotOptionsPageSensTempType.Rows(2).SetField(0, frmMainMDI.getLanguageText(755, 255))

    End Sub

    ''' <summary>
    ''' Puts every option back to its first entry, except the two actuator address combos, so the
    ''' page starts from known values for the chosen device.
    ''' </summary>
    Public Sub fillComboboxesDefaultValuesForSelectedDevice()

        cmbThermoIotOptionsPageWinterSummerTime.SelectedIndex = 0
        cmbThermoIotOptionsPageDateTimeSettingMode.SelectedIndex = 0
        cmbThermoIotOptionsPageUTC.SelectedIndex = 0
        cmbThermoIotOptionsPageTempUnit.SelectedIndex = 0
        cmbThermoIotOptionsPageSensTempType.SelectedIndex = 0
        cmbThermoIotOptionsPageWintAwayTemp.SelectedIndex = 0
        cmbThermoIotOptionsPageSummerAwayTemp.SelectedIndex = 0
        cmbThermoIotOptionsPageTimeDisplayLedStandBy.SelectedIndex = 0
        cmbThermoIotOptionsPageTimerManualTempMode.SelectedIndex = 0
        cmbThermoIotOptionsPageLocalLanguage.SelectedIndex = 0
        cmbThermoIotOptionsPageSyncroEnable.SelectedIndex = 0
        cmbThermoIotOptionsPageRidLum.SelectedIndex = 0
        ' The choice is made by bound value, not by position, so the item whose value is 1 is
        ' selected.
        cmbDeumidityActuatorAddress.SelectedValue = 1
        cmbDeumidityActuatorType.SelectedIndex = 0
        cmbSummerTempInterval.SelectedIndex = 0
        cmbWinterTempInterval.SelectedIndex = 0
        cmbVentActuatorAddress.SelectedValue = 1
        cmbVentActuatorDelay.SelectedIndex = 0

        ' Runs last, so the date/time pickers show the current clock after the other defaults are
        ' applied.
        getActualDataTime()

    End Sub

    ''' <summary>
    ''' Each date/time combo is chosen by bound value. The offsets show how the values are numbered:
    ''' day and month values start at zero, so day 15 selects value 14. The year is stored as years
    ''' after 2000. Hour and minute are used as they are.
    ''' </summary>
    Public Sub getActualDataTime()

        cmbThermoIotOptionsPageSetDay.SelectedValue = Date.Now.Day - 1
        cmbThermoIotOptionsPageSetMonth.SelectedValue = Date.Now.Month - 1
        cmbThermoIotOptionsPageSetYear.SelectedValue = Date.Now.Year - 2000
        cmbThermoIotOptionsPageSetHour.SelectedValue = Date.Now.Hour
        cmbThermoIotOptionsPageSetMinute.SelectedValue = Date.Now.Minute

    End Sub

    ''' <summary>
    ''' Reverses disablePageElements for the same controls but leaves the progress label as it is,
    ''' so any result text stays visible.
    ''' </summary>
    Public Sub enablePageElements()

        cmbThermoIotOptionsPageWinterSummerTime.Enabled = True
        cmbThermoIotOptionsPageDateTimeSettingMode.Enabled = True
        cmbThermoIotOptionsPageUTC.Enabled = True
        cmbThermoIotOptionsPageTempUnit.Enabled = True
        cmbThermoIotOptionsPageSensTempType.Enabled = True
        cmbThermoIotOptionsPageWintAwayTemp.Enabled = True
        cmbThermoIotOptionsPageSummerAwayTemp.Enabled = True
        cmbThermoIotOptionsPageTimeDisplayLedStandBy.Enabled = True
        cmbThermoIotOptionsPageTimerManualTempMode.Enabled = True
        cmbThermoIotOptionsPageLocalLanguage.Enabled = True
        cmbThermoIotOptionsPageSyncroEnable.Enabled = True
        cmbThermoIotOptionsPageRidLum.Enabled = True
        btnThermoIotOptionsPageInfoDataReq.Enabled = True
        btnThermoIotOptionsPageCommand.Enabled = True
        btnThermoIotOptionsPagePageExit.Enabled = True

    End Sub

    ''' <summary>
    ''' Locks input while a request is in progress, and shows "WAIT..." in the progress label so the
    ''' user sees that work is pending.
    ''' </summary>
    Public Sub disablePageElements()

        cmbThermoIotOptionsPageWinterSummerTime.Enabled = False
        cmbThermoIotOptionsPageDateTimeSettingMode.Enabled = False
        cmbThermoIotOptionsPageUTC.Enabled = False
        cmbThermoIotOptionsPageTempUnit.Enabled = False
        cmbThermoIotOptionsPageSensTempType.Enabled = False
        cmbThermoIotOptionsPageWintAwayTemp.Enabled = False
        cmbThermoIotOptionsPageSummerAwayTemp.Enabled = False
        cmbThermoIotOptionsPageTimeDisplayLedStandBy.Enabled = False
        cmbThermoIotOptionsPageTimerManualTempMode.Enabled = False
        cmbThermoIotOptionsPageLocalLanguage.Enabled = False
        cmbThermoIotOptionsPageSyncroEnable.Enabled = False
        cmbThermoIotOptionsPageRidLum.Enabled = False
        btnThermoIotOptionsPageInfoDataReq.Enabled = False
        btnThermoIotOptionsPageCommand.Enabled = False
        ' The exit button is disabled too, so the form cannot be left until enablePageElements
        ' runs.
        btnThermoIotOptionsPagePageExit.Enabled = False

        lblThermoIotOptionsPageProgResult.ForeColor = Color.Beige
        lblThermoIotOptionsPageProgResult.Text = "WAIT..."
        lblThermoIotOptionsPageProgResult.Visible = True

    End Sub

End Class
