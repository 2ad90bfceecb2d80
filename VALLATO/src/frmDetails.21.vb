''' <summary>
''' Members of the details panel that the other forms call (second part): 53ABAN02, default
''' values, combos and tooltips that depend on the language, 442TCW and the results of the UID
''' operations.
''' </summary>
Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 442TCW: command chosen for each of the nine keys (pBoxL1_442TCW..pBoxL9_442TCW), as index in
    ''' the list of its position (tb442TCWBtnUp/Centre/Down, 0 = no command).
    ''' </summary>
    Public btnType442TCW(8) As Integer

    ' The 53ABAN02 channel the controls show now (0 = CH1, 1 = CH2)
    Private chan53ABAN02 As Integer

#Region "53ABAN02"
    ''' <summary>
    ''' params(ch, k) holds the fields that programChParams (UABC_ABAN02) packs for channel ch:
    ''' k 0-4 thresholds L0, L, M, H, H0 as slider value minus scaleOffset(k), so that 0 marks a
    ''' threshold left out (bChk False); k 5 hysteresis, k 6-8 commands L, M, H, k 9 device index,
    ''' k 10 command address, k 11 family addressing, k 12-14 modes L, M, H.
    ''' </summary>
    Private Sub init53ABAN02arrays()
        If params Is Nothing Then
            ReDim params(1, 14)
            ReDim bChk(1, 4)
            ReDim selFunc(1)
            scaleOffset = New Single() {0, 0, 24, 74, 84}
        End If
    End Sub

    Private Function thresholds53ABAN02() As TrackBar()
        Return New TrackBar() {tbtL0, tbtL, tbtM, tbtH, tbtH0}
    End Function

    Private Function checks53ABAN02() As CheckBox()
        Return New CheckBox() {chkL0, chkL, chkM, chkH, chKH0}
    End Function

    ''' <summary>
    ''' paramString: the 14 parameter bytes from byte 15; channelString: bytes 11-14 (address and
    ''' function of CH1 and CH2). Inverse of the UABC_ABAN02 branch of programChParams.
    ''' </summary>
    Public Sub load53ABAN02params(ByVal paramString As String, ByVal channelString As String)
        Dim b, w As Integer
        init53ABAN02arrays()
        For ch As Integer = 0 To 1
            b = hexByte(paramString, ch)
            params(ch, 0) = b And &HF
            params(ch, 4) = b >> 4
            w = hexByte(paramString, 2 + ch * 2) * 256 + hexByte(paramString, 3 + ch * 2)
            params(ch, 1) = w And &H1F
            params(ch, 2) = (w >> 5) And &H3F
            params(ch, 3) = w >> 11
            For k As Integer = 0 To 4
                bChk(ch, k) = params(ch, k) <> 0
                If params(ch, k) = 0 Then params(ch, k) = 1
            Next
            w = hexByte(paramString, 6 + ch * 2) * 256 + hexByte(paramString, 7 + ch * 2)
            params(ch, 5) = w And &HF
            params(ch, 6) = (w >> 4) And &HF
            params(ch, 7) = (w >> 8) And &HF
            params(ch, 8) = w >> 12
            b = hexByte(paramString, 10 + ch)
            params(ch, 10) = b And &HF
            params(ch, 11) = (b >> 4) And 1
            params(ch, 9) = b >> 5
            b = hexByte(paramString, 12 + ch)
            params(ch, 12) = b And 7
            params(ch, 13) = (b >> 3) And 3
            params(ch, 14) = b >> 5
        Next
        activeMeas(hexByte(channelString, 1), hexByte(channelString, 3))
        show53ABAN02params(0, 0)
    End Sub

    ''' <summary>
    ''' Shows the parameters of channel chan. With wait set (channel tab change) the values on
    ''' screen are first kept for the channel shown until now.
    ''' </summary>
    Public Sub show53ABAN02params(ByVal chan As Integer, ByVal wait As Integer)
        If chan < 0 Or chan > 1 Then Exit Sub
        init53ABAN02arrays()
        If wait <> 0 And chan <> chan53ABAN02 Then store53ABAN02params()
        chan53ABAN02 = chan
        Dim thr() As TrackBar = thresholds53ABAN02()
        Dim chk() As CheckBox = checks53ABAN02()
        bIsChanging = True
        For k As Integer = 0 To 4
            chk(k).Checked = bChk(chan, k)
            setTrackValue(thr(k), params(chan, k) + scaleOffset(k))
        Next
        setTrackValue(tbHyst, params(chan, 5))
        setComboIndex(cmbDevice, params(chan, 9))
        filterCommands53ABAN02()
        cmbL.SelectedValue = CShort(params(chan, 6))
        cmbM.SelectedValue = CShort(params(chan, 7))
        cmbH.SelectedValue = CShort(params(chan, 8))
        numCmdAdd.Value = params(chan, 10)
        chkBroad.Checked = params(chan, 11) = 1
        setComboIndex(cmbModeL, params(chan, 12))
        setComboIndex(cmbModeM, params(chan, 13))
        setComboIndex(cmbModeH, params(chan, 14))
        bIsChanging = False
        activeMeas(selFunc(0), selFunc(1))
    End Sub

    ''' <summary>
    ''' Keeps what the controls show in params/bChk of the channel on screen, the fields that
    ''' programChParams sends.
    ''' </summary>
    Public Sub store53ABAN02params()
        If bIsChanging Then Exit Sub
        init53ABAN02arrays()
        Dim thr() As TrackBar = thresholds53ABAN02()
        Dim chk() As CheckBox = checks53ABAN02()
        For k As Integer = 0 To 4
            bChk(chan53ABAN02, k) = chk(k).Checked
            params(chan53ABAN02, k) = thr(k).Value - scaleOffset(k)
        Next
        params(chan53ABAN02, 5) = tbHyst.Value
        params(chan53ABAN02, 6) = If(cmbL.SelectedValue Is Nothing, 0, CInt(cmbL.SelectedValue))
        params(chan53ABAN02, 7) = If(cmbM.SelectedValue Is Nothing, 0, CInt(cmbM.SelectedValue))
        params(chan53ABAN02, 8) = If(cmbH.SelectedValue Is Nothing, 0, CInt(cmbH.SelectedValue))
        params(chan53ABAN02, 9) = Math.Max(cmbDevice.SelectedIndex, 0)
        params(chan53ABAN02, 10) = CInt(numCmdAdd.Value)
        params(chan53ABAN02, 11) = If(chkBroad.Checked, 1, 0)
        params(chan53ABAN02, 12) = Math.Max(cmbModeL.SelectedIndex, 0)
        params(chan53ABAN02, 13) = Math.Max(cmbModeM.SelectedIndex, 0)
        params(chan53ABAN02, 14) = Math.Max(cmbModeH.SelectedIndex, 0)
    End Sub

    ''' <summary>
    ''' Functions of the two channels (the 22 functions of frmABAN02): thresholds apply to the
    ''' analog measures, not to the digital inputs (functions 15-20). Each value label shows its
    ''' threshold in percent of the scale.
    ''' </summary>
    Public Sub activeMeas(ByVal ch1 As Integer, ByVal ch2 As Integer)
        init53ABAN02arrays()
        selFunc(0) = ch1
        selFunc(1) = ch2
        Dim analog As Boolean = selFunc(chan53ABAN02) < 15 Or selFunc(chan53ABAN02) > 20
        Dim thr() As TrackBar = thresholds53ABAN02()
        Dim chk() As CheckBox = checks53ABAN02()
        Dim lbl() As Label = {lblvalL0, lblvalL, lblvalM, lblvalH, lblvalH0}
        For k As Integer = 0 To 4
            chk(k).Enabled = analog
            thr(k).Enabled = analog And chk(k).Checked
            lbl(k).Text = thr(k).Value.ToString()
        Next
        tbHyst.Enabled = analog
        lblvalHyst.Text = ((tbHyst.Value + 1) * 0.5).ToString()
    End Sub

    ' The commands offered for L, M and H are those of the device chosen in cmbDevice.
    Private Sub filterCommands53ABAN02()
        If cmbDevice.SelectedValue Is Nothing Then Exit Sub
        cmdABAN02bindingL.Filter = "Device = " & cmbDevice.SelectedValue.ToString()
        cmdABAN02bindingM.Filter = cmdABAN02bindingL.Filter
        cmdABAN02bindingH.Filter = cmdABAN02bindingL.Filter
    End Sub
#End Region

#Region "Valori di default, combo e tooltip"
    ''' <summary>
    ''' Defaults of a new device (programming from the catalogue): the thermostat values of the
    ''' designer with every selector at 0, all three LED columns of the 442ABTC6 with two LEDs, and
    ''' the 53ABAN02 thresholds at their sliders' minimum. The current row of modules tells the IoT
    ''' thermostats ("003A", "003D"), which use numIsteresiForThermoIot.
    ''' </summary>
    Public Sub loadDefaultValues(ByVal modules As frmModules)
        Dim code As String = ""
        If modules.dgwPanels.CurrentRow IsNot Nothing Then code = modules.dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
        numIsteresi.Value = 0.2D
        numIsteresiForThermoIot.Value = 0.2D
        numIsteresi.Visible = Not (code = "003A" Or code = "003D")
        numIsteresiForThermoIot.Visible = Not numIsteresi.Visible
        numDeltaVel.Value = 0.5D
        numOffset.Value = 0
        numMaxVarLocale.Value = 1
        numAntigelo.Value = 2
        numRidNot.Value = 0.5D
        setComboIndex(cmbTipoTermo, 0)
        setComboIndex(cmbMaxVel, 0)
        setComboIndex(cmbAbilSonde, 0)
        set44xABTM03Bflags(0, 0)
        setComboIndex(cmbTipoTermo44xABTMSO, 0)
        numIsteresi44XABTSO.Value = 0.2D
        numDeltaVel44XABTSO.Value = 0.5D
        numOffset44XABTSO.Value = 0
        numAntigelo44XABTSO.Value = 2
        setComboIndex(cmbMaxVel44xABTMSO, 0)
        numOnOffPompa44XABTHSO.Value = 80
        numOnOffPValvola44XABTHSO.Value = 50
        numOnOffDeum44XABTHSO.Value = 20
        numOnOffIsteresi44XABTHSO.Value = 2
        iAbilUmidostatoABTMSO = 0
        set44xABTMSOflags(0, 0)

        ReDim bColEn(3)
        ReDim iNumLED(3)
        For i As Integer = 1 To 3
            bColEn(i) = True
            iNumLED(i) = 2
        Next
        showLED()

        init53ABAN02arrays()
        For ch As Integer = 0 To 1
            For k As Integer = 0 To 14
                params(ch, k) = 0
            Next
            For k As Integer = 0 To 4
                params(ch, k) = 1
                bChk(ch, k) = True
            Next
        Next
        show53ABAN02params(0, 0)
    End Sub

    ''' <summary>
    ''' Combos filled from the database or in the current language: the 53ABAN02 commands
    ''' (cmdABAN02, text column of the language), its devices and modes, and the routine lists of
    ''' the IoT dimmer keys (decimal and hexadecimal, same rows in the same order).
    ''' </summary>
    Public Sub loadCombo()
        Dim i As Integer
        ' The lists change under the 53ABAN02 controls: its parameters stay those of params and
        ' go back into the controls at the end.
        bIsChanging = True
        Try
            cmdABAN02adapter.Fill(AveBusDataSet.cmdABAN02)
        Catch ex As Exception
        End Try
        cmbL.DisplayMember = "DescriptionL" & globalForm.iLanguage
        cmbM.DisplayMember = cmbL.DisplayMember
        cmbH.DisplayMember = cmbL.DisplayMember

        i = cmbDevice.SelectedIndex
        Dim devices As New DataTable()
        devices.Columns.Add("Text", GetType(String))
        devices.Columns.Add("Value", GetType(Int16))
        Dim deviceView As New DataView(AveBusDataSet.cmdABAN02.DefaultView.ToTable(True, "Device"))
        deviceView.Sort = "Device"
        For Each row As DataRowView In deviceView
            If Not IsDBNull(row("Device")) Then devices.Rows.Add("0x" & Hex(row("Device")), row("Device"))
        Next
        cmbDevice.DisplayMember = "Text"
        cmbDevice.ValueMember = "Value"
        cmbDevice.DataSource = devices
        setComboIndex(cmbDevice, Math.Max(i, 0))
        filterCommands53ABAN02()

        For Each cmbMode As ComboBox In New ComboBox() {cmbModeL, cmbModeM, cmbModeH}
            i = cmbMode.SelectedIndex
            cmbMode.Items.Clear()
            cmbMode.Items.Add("OFF")
            cmbMode.Items.Add("UP")
            cmbMode.Items.Add("DOWN")
            cmbMode.Items.Add("UP/DOWN")
            cmbMode.SelectedIndex = Math.Max(i, 0)
        Next
        bIsChanging = False
        If params IsNot Nothing Then show53ABAN02params(chan53ABAN02, 0)

        If tbDimmerIotKeyUpRoutine Is Nothing Then
            tbDimmerIotKeyUpRoutine = New DataTable()
            tbDimmerIotKeyUpRoutineHex = New DataTable()
            For Each tb As DataTable In New DataTable() {tbDimmerIotKeyUpRoutine, tbDimmerIotKeyUpRoutineHex}
                tb.Columns.Add("Text", GetType(String))
                tb.Columns.Add("Value", GetType(Int32))
            Next
            For i = 0 To 255
                tbDimmerIotKeyUpRoutine.Rows.Add(i.ToString(), i)
                tbDimmerIotKeyUpRoutineHex.Rows.Add("0x" & i.ToString("X2"), i)
            Next
            tbDimmerIotKeyDownRoutine = tbDimmerIotKeyUpRoutine.Copy()
            tbDimmerIotKeyDownRoutineHex = tbDimmerIotKeyUpRoutineHex.Copy()
            cmbDimmerIotKeyUpRoutine.DisplayMember = "Text"
            cmbDimmerIotKeyUpRoutine.ValueMember = "Value"
            cmbDimmerIotKeyUpRoutine.DataSource = tbDimmerIotKeyUpRoutine
            cmbDimmerIotKeyDownRoutine.DisplayMember = "Text"
            cmbDimmerIotKeyDownRoutine.ValueMember = "Value"
            cmbDimmerIotKeyDownRoutine.DataSource = tbDimmerIotKeyDownRoutine
        End If
    End Sub

    ' Each selector shows in its tooltip the caption beside it; the 442TCW keys the prompt to choose one.
    Public Sub loadTooltips()
        dettagliToolTip.SetToolTip(pbStagione, lblStagione.Text)
        dettagliToolTip.SetToolTip(pbTastiera, lblTastiera.Text)
        dettagliToolTip.SetToolTip(pbFinestra, lblFinestra.Text)
        dettagliToolTip.SetToolTip(pbOnOff, lblOnOff.Text)
        dettagliToolTip.SetToolTip(pbUsaRidNot, lblUsaRidNot.Text)
        dettagliToolTip.SetToolTip(pbLocaleRemoto, lblLocaleRemoto.Text)
        dettagliToolTip.SetToolTip(pbVecchioNuovo, lblVecchioNuovo.Text)
        dettagliToolTip.SetToolTip(pbIRSplitEst, lblIRSplitEst.Text)
        dettagliToolTip.SetToolTip(pbIRSplitInv, lblIRSplitInv.Text)
        dettagliToolTip.SetToolTip(pbRemoteCtrlWindow, lblRemoteCtrlWindow.Text)
        dettagliToolTip.SetToolTip(pbOnOffInverno, OnOffInverno.Text)
        dettagliToolTip.SetToolTip(pbOnOffEstate, lblOnOffEstate.Text)
        dettagliToolTip.SetToolTip(pbStagione44xABTMSO, lblStagione44XABTMSO.Text)
        dettagliToolTip.SetToolTip(pbFinestraDaCablato44xABTMSO, lblFinestraLocale44XABTMSO.Text)
        dettagliToolTip.SetToolTip(pbFinestraDaRemoto44xABTMSO, lblFinestraRemota44XABTMSO.Text)
        dettagliToolTip.SetToolTip(pbIRSplitEst44xABTMSO, lblRSplitEst44XABTMSO.Text)
        dettagliToolTip.SetToolTip(pbIRSplitInv44xABTMSO, lblRSplitInv44XABTMSO.Text)
        dettagliToolTip.SetToolTip(pbOnOffEstate44xABTMSO, lblAbilOnOffEstate44XABTMSO.Text)
        dettagliToolTip.SetToolTip(pbAbilOnOffInverno44xABTMSO, lblAbilOnOffInverno44XABTMSO.Text)
        For Each pb As PictureBox In New PictureBox() {pBoxL1_442TCW, pBoxL2_442TCW, pBoxL3_442TCW, pBoxL4_442TCW, pBoxL5_442TCW, pBoxL6_442TCW, pBoxL7_442TCW, pBoxL8_442TCW, pBoxL9_442TCW}
            dettagliToolTip.SetToolTip(pb, lbl442TCWSlectMessage.Text)
        Next
    End Sub
#End Region

#Region "442TCW"
    ''' <summary>
    ''' Prepares the 442TCW page for the device of lblUABC ("0035" three modules, "0036" two): the
    ''' command lists of the three key positions and the value lists (relays, scenes, addresses),
    ''' every key without command and none selected.
    ''' </summary>
    Public Sub init442TCW()
        If tb442TCWBtnUp Is Nothing Then
            tb442TCWBtnUp = new442TCWTable(New String() {"---", "ON relè", "Scenario", "Indirizzo"})
            tb442TCWBtnCentre = new442TCWTable(New String() {"---", "OFF relè", "OFF scenario", "OFF indirizzo"})
            tb442TCWBtnDown = new442TCWTable(New String() {"---", "ON relè", "Scenario", "Indirizzo"})
            tbReleVal442TCW = new442TCWTable(New String() {"Relè 1", "Relè 2", "Relè 3", "Relè 4"})
            tbSceneVal442TCW = new442TCWTable(New String() {})
            For i As Integer = 1 To 16
                tbSceneVal442TCW.Rows.Add("Scenario " & i, i - 1)
            Next
            tbAddrVal442TCW = new442TCWTable(New String() {})
            For i As Integer = 1 To 239
                tbAddrVal442TCW.Rows.Add("0x" & i.ToString("X2"), i)
            Next
        End If
        pictureBoxBtn442TCArray = New PictureBox() {pBoxL1_442TCW, pBoxL2_442TCW, pBoxL3_442TCW, pBoxL4_442TCW, pBoxL5_442TCW, pBoxL6_442TCW, pBoxL7_442TCW, pBoxL8_442TCW, pBoxL9_442TCW}
        pictureBoxCommandType442TCArray = New Label() {lblBoxL1_442TCW, lblBoxL2_442TCW, lblBoxL3_442TCW, lblBoxL4_442TCW, lblBoxL5_442TCW, lblBoxL6_442TCW, lblBoxL7_442TCW, lblBoxL8_442TCW, lblBoxL9_442TCW}
        display442TCW.moduleCount = If(lblUABC.Text = "0036", 2, 3)
        For k As Integer = 0 To 8
            btnType442TCW(k) = 0
        Next
        setOFFLeftRowFromCentreRow442TCW2Modules = False
        setOFFRightRowFromCentreRow442TCW2Modules = False
        setONLeftRowFromCentreRow442TCW2Modules = False
        setONRightRowFromCentreRow442TCW2Modules = False
        setOFFCenterRowFrom442TCW2Modules = False
        btn442TCActuallySelected = -1
        touchBtnConfigChangeMem = False
        GroupBox2.Visible = True
        grp442TCWBtnSettings.Visible = False
        lblErrConfLine1442TCW.Visible = False
        lblErrConfLine2442TCW.Visible = False
        show442TCWKeys()
    End Sub

    Private Function new442TCWTable(ByVal texts() As String) As DataTable
        Dim tb As New DataTable()
        tb.Columns.Add("Text", GetType(String))
        tb.Columns.Add("Value", GetType(Int32))
        For i As Integer = 0 To texts.Length - 1
            tb.Rows.Add(texts(i), i)
        Next
        Return tb
    End Function

    ''' <summary>
    ''' Command list of key k (0-8): top, centre and bottom key of each module column.
    ''' </summary>
    Public Function commandList442TCW(ByVal k As Integer) As DataTable
        Select Case k Mod 3
            Case 0
                Return tb442TCWBtnUp
            Case 1
                Return tb442TCWBtnCentre
            Case Else
                Return tb442TCWBtnDown
        End Select
    End Function

    ''' <summary>
    ''' Each key label shows its command and each key its state: blue with a command, grey
    ''' without, dark orange when selected (btn442TCActuallySelected).
    ''' </summary>
    Public Sub show442TCWKeys()
        For k As Integer = 0 To 8
            If btnType442TCW(k) = 0 Then
                pictureBoxCommandType442TCArray(k).Text = "-"
            Else
                pictureBoxCommandType442TCArray(k).Text = commandList442TCW(k).Rows(btnType442TCW(k))("Text").ToString()
            End If
            If k = CInt(btn442TCActuallySelected) Then
                pictureBoxBtn442TCArray(k).BackgroundImage = imageOf(imgLED442TCW, 2)
            Else
                pictureBoxBtn442TCArray(k).BackgroundImage = imageOf(imgLED442TCW, If(btnType442TCW(k) = 0, 1, 0))
            End If
        Next
    End Sub

    ' The 442TCW shutter parameters at their factory values (those of frm442TCW's designer).
    Public Sub initShutterParam442TCW()
        With globalForm.iotTouchShutter
            If .cmb1PresetPos442TCW.DataSource Is Nothing Then .iotTouchFormInit()
            .tbOpenTime442TCW.Value = 30
            .tbCloseTime442TCW.Value = 30
            .tbStartDelay442TCW.Value = 0
            .cmb1PresetPos442TCW.SelectedIndex = 0
            .cmb2PresetPos442TCW.SelectedIndex = 0
            .tbShutterStepOnTime442TCW.Value = 15
            .tbShutterStepOffTime442TCW.Value = 80
            .tbShutterStepInAccompainedMode442TCW.Value = 7
            .tbShutterReturnTimeOnClosing442TCW.Value = 100
        End With
    End Sub

    ''' <summary>
    ''' 442TCW (UABC 53, 54), from the whole answer: bytes 14-20 and the low bits of byte 21 are
    ''' the shutter parameters of frm442TCW, bytes 22-29 the eight bytes of check442TCWColumns.
    ''' Byte 13 and the high bits of byte 21 go to the channel combos (defineTabValues).
    ''' </summary>
    Public Sub update442TCWCParams(ByVal dataBytes() As Byte)
        With globalForm.iotTouchShutter
            If .cmb1PresetPos442TCW.DataSource Is Nothing Then .iotTouchFormInit()
            setTrackValue(.tbOpenTime442TCW, dataBytes(14))
            setTrackValue(.tbCloseTime442TCW, dataBytes(15))
            setTrackValue(.tbStartDelay442TCW, dataBytes(16))
            .cmb1PresetPos442TCW.SelectedValue = CInt(dataBytes(17) And &HF)
            .cmb2PresetPos442TCW.SelectedValue = CInt(dataBytes(17) >> 4)
            setTrackValue(.tbShutterStepOnTime442TCW, dataBytes(18))
            setTrackValue(.tbShutterStepOffTime442TCW, dataBytes(19))
            setTrackValue(.tbShutterReturnTimeOnClosing442TCW, dataBytes(20))
            setTrackValue(.tbShutterStepInAccompainedMode442TCW, dataBytes(21) And &H1F)
        End With
        init442TCW()
        For k As Integer = 0 To 8
            btnType442TCW(k) = (dataBytes(22 + k \ 3) >> ((k Mod 3) * 2)) And 3
        Next
        setOFFLeftRowFromCentreRow442TCW2Modules = dataBytes(25) <> 0
        setOFFRightRowFromCentreRow442TCW2Modules = dataBytes(26) <> 0
        setONLeftRowFromCentreRow442TCW2Modules = dataBytes(27) <> 0
        setONRightRowFromCentreRow442TCW2Modules = dataBytes(28) <> 0
        setOFFCenterRowFrom442TCW2Modules = dataBytes(29) <> 0
        show442TCWKeys()
    End Sub

    ''' <summary>
    ''' Fills the eight bytes that programChParams sends after the shutter parameters: bytes 0-2
    ''' one per module column (left, centre, right) with the command of its top, centre and bottom
    ''' key in bits 0-1, 2-3 and 4-5; bytes 3-7 the two-module flags (OFF left, OFF right, ON left,
    ''' ON right from the centre row, OFF centre row) as 0 or 1. A two-module device has no centre
    ''' module of its own: a command on a centre-row key is a configuration error, shown in the
    ''' error lines, and the function returns False.
    ''' </summary>
    Public Function check442TCWColumns(ByVal mtTime() As Byte) As Boolean
        For c As Integer = 0 To 2
            mtTime(c) = btnType442TCW(c * 3) Or (btnType442TCW(c * 3 + 1) << 2) Or (btnType442TCW(c * 3 + 2) << 4)
        Next
        mtTime(3) = If(setOFFLeftRowFromCentreRow442TCW2Modules, 1, 0)
        mtTime(4) = If(setOFFRightRowFromCentreRow442TCW2Modules, 1, 0)
        mtTime(5) = If(setONLeftRowFromCentreRow442TCW2Modules, 1, 0)
        mtTime(6) = If(setONRightRowFromCentreRow442TCW2Modules, 1, 0)
        mtTime(7) = If(setOFFCenterRowFrom442TCW2Modules, 1, 0)
        If display442TCW.moduleCount = 2 And mtTime(1) <> 0 Then
            lblErrConfLine1442TCW.Text = "Err: 442TC-W 2 moduli"
            lblErrConfLine2442TCW.Text = "Err: " & lblBoxL4_442TCW.Text & " / " & lblBoxL5_442TCW.Text & " / " & lblBoxL6_442TCW.Text
            lblErrConfLine1442TCW.Visible = True
            lblErrConfLine2442TCW.Visible = True
            Return False
        End If
        lblErrConfLine1442TCW.Visible = False
        lblErrConfLine2442TCW.Visible = False
        Return True
    End Function
#End Region

#Region "Operazioni UID"
    ''' <summary>
    ''' End of a UID search started from this panel (UIDSearcher, worker thread): the UID box turns
    ''' gold when a device answered (result 1 = OK), red otherwise.
    ''' </summary>
    Public Sub RefreshUidTxb(ByVal result As Integer)
        globalForm.searchActiveFromSingleDevice = False
        SupportFunctionsClass.IndirectRefreshTxBox(txbUid, txbUid.Text, If(result = 1, Color.Gold, Color.Red), True, True)
    End Sub

    ''' <summary>
    ''' End of a go-program by UID started from this panel (UidGoProgram, worker thread), as
    ''' frmAdvancedFunctions.returnUidGoProgramStatus: result 1 = the device answered, and the UID
    ''' sent (uidDetailsAppo, kept by btnProgUID) becomes the device's current UID.
    ''' </summary>
    Public Sub returnUidGoProgramStatus(ByVal result As Integer)
        programReqFlag = False
        If result = 1 Then
            globalForm.actualDeviceUid = uidDetailsAppo
            SupportFunctionsClass.IndirectRefreshTxBox(txbUid, uidDetailsAppo, Color.Gold, True, True)
            SupportFunctionsClass.IndirectRefreshLabel(lblUid, globalForm.sLingua(globalForm.iLanguage - 1, 542), Color.White, True)
        Else
            SupportFunctionsClass.IndirectRefreshTxBox(txbUid, uidDetailsAppo, Color.Red, True, True)
        End If
    End Sub
#End Region

End Class
