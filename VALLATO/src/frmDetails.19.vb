''' <summary>
''' Members of the details panel that the other forms call: the loaders that take the parameters
''' from the 0x91 answer frame (a hex string without spaces, two digits a byte) and put them in the
''' controls, the getters of the thermostats' flags and the updates of the values per channel. Each
''' loader is the exact inverse of what frmMainMDI.programChParams (frmMainMDI.7.vb) writes for the
''' same device, so a read followed by a programming sends back what was read.
''' </summary>
Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

#Region "Funzioni di supporto"
    ''' <summary>
    ''' Byte at position index (from 0) of a hex string with two digits per byte: index 1 of
    ''' "0A1F" is &amp;H1F.
    ''' </summary>
    Private Function hexByte(ByVal hexString As String, ByVal index As Integer) As Integer
        Return Integer.Parse(Mid(hexString, index * 2 + 1, 2), Globalization.NumberStyles.AllowHexSpecifier)
    End Function

    ' A byte read from the device may lie outside the control's range: it is brought to the nearest limit.
    Private Sub setNumValue(ByVal num As NumericUpDown, ByVal value As Decimal)
        num.Value = Math.Max(num.Minimum, Math.Min(num.Maximum, value))
    End Sub

    Private Sub setTrackValue(ByVal tb As TrackBar, ByVal value As Integer)
        tb.Value = Math.Max(tb.Minimum, Math.Min(tb.Maximum, value))
    End Sub

    Private Sub setComboIndex(ByVal cmb As ComboBox, ByVal index As Integer)
        If index < cmb.Items.Count Then cmb.SelectedIndex = index
    End Sub

    ' Image index of the list, Nothing when the list does not hold it.
    Private Function imageOf(ByVal list As ImageList, ByVal index As Integer) As Image
        If index >= 0 And index < list.Images.Count Then Return list.Images(index)
        Return Nothing
    End Function
#End Region

#Region "Termostati 44xABTM03B / 03C / IoT / 44xABTMSO"
    ''' <summary>
    ''' 44xABTM03B (UABC 33): 11 bytes from byte 13 in the order of programChParams: hysteresis,
    ''' speed delta, offset (positive, negative), local variation, antifreeze, night reduction (all
    ''' in tenths except the local variation), thermostat type, max speed, flag1, flag2.
    ''' </summary>
    Public Sub load44xABTM03Bparams(ByVal paramString As String)
        numIsteresi.Visible = True
        numIsteresiForThermoIot.Visible = False
        setNumValue(numIsteresi, hexByte(paramString, 0) / 10)
        setNumValue(numDeltaVel, hexByte(paramString, 1) / 10)
        setNumValue(numOffset, (hexByte(paramString, 2) - hexByte(paramString, 3)) / 10)
        setNumValue(numMaxVarLocale, hexByte(paramString, 4))
        setNumValue(numAntigelo, hexByte(paramString, 5) / 10)
        setNumValue(numRidNot, hexByte(paramString, 6) / 10)
        setComboIndex(cmbTipoTermo, hexByte(paramString, 7))
        setComboIndex(cmbMaxVel, hexByte(paramString, 8))
        set44xABTM03Bflags(hexByte(paramString, 9), hexByte(paramString, 10))
    End Sub

    ''' <summary>
    ''' 44xABTM03C (UABC 59): the same values in the order of its programChParams branch: type,
    ''' hysteresis, speed delta, offset (two bytes), antifreeze, night reduction, local variation,
    ''' max speed, flag1, flag2.
    ''' </summary>
    Public Sub load44xABTM03Cparams(ByVal paramString As String)
        numIsteresi.Visible = True
        numIsteresiForThermoIot.Visible = False
        setComboIndex(cmbTipoTermo, hexByte(paramString, 0))
        setNumValue(numIsteresi, hexByte(paramString, 1) / 10)
        setNumValue(numDeltaVel, hexByte(paramString, 2) / 10)
        setNumValue(numOffset, (hexByte(paramString, 3) - hexByte(paramString, 4)) / 10)
        setNumValue(numAntigelo, hexByte(paramString, 5) / 10)
        setNumValue(numRidNot, hexByte(paramString, 6) / 10)
        setNumValue(numMaxVarLocale, hexByte(paramString, 7))
        setComboIndex(cmbMaxVel, hexByte(paramString, 8))
        set44xABTM03Bflags(hexByte(paramString, 9), hexByte(paramString, 10))
    End Sub

    ''' <summary>
    ''' IoT thermostats (UABC 58 and 61): layout of the 44xABTM03B, the hysteresis goes to
    ''' numIsteresiForThermoIot, which programChParams reads for these codes.
    ''' </summary>
    Public Sub loadThermoIOTparams(ByVal paramString As String)
        load44xABTM03Bparams(paramString)
        numIsteresi.Visible = False
        numIsteresiForThermoIot.Visible = True
        setNumValue(numIsteresiForThermoIot, hexByte(paramString, 0) / 10)
    End Sub

    ''' <summary>
    ''' 44xABTMSO (UABC 49): type, hysteresis, speed delta, offset (two bytes), antifreeze, max
    ''' speed, flag1, flag2.
    ''' </summary>
    Public Sub load44xABTMSOBparams(ByVal paramString As String)
        setComboIndex(cmbTipoTermo44xABTMSO, hexByte(paramString, 0))
        setNumValue(numIsteresi44XABTSO, hexByte(paramString, 1) / 10)
        setNumValue(numDeltaVel44XABTSO, hexByte(paramString, 2) / 10)
        setNumValue(numOffset44XABTSO, (hexByte(paramString, 3) - hexByte(paramString, 4)) / 10)
        setNumValue(numAntigelo44XABTSO, hexByte(paramString, 5) / 10)
        setComboIndex(cmbMaxVel44xABTMSO, hexByte(paramString, 6))
        set44xABTMSOflags(hexByte(paramString, 7), hexByte(paramString, 8))
    End Sub

    ''' <summary>
    ''' 44xABTMSO_V2 (UABC 50): the 44xABTMSO bytes, the humidistat bit in flag2 and the four
    ''' humidity values (pump, valve, dehumidifier, hysteresis).
    ''' </summary>
    Public Sub load44xABTMHSOBparams(ByVal paramString As String)
        load44xABTMSOBparams(paramString)
        iAbilUmidostatoABTMSO = (hexByte(paramString, 8) >> 4) And 1
        setNumValue(numOnOffPompa44XABTHSO, hexByte(paramString, 9))
        setNumValue(numOnOffPValvola44XABTHSO, hexByte(paramString, 10))
        setNumValue(numOnOffDeum44XABTHSO, hexByte(paramString, 11))
        setNumValue(numOnOffIsteresi44XABTHSO, hexByte(paramString, 12))
    End Sub

    ' Flag1 of the 44xABTM03B: bit 0 season, bits 1-2 keyboard, bit 3 window, bit 4 on/off,
    ' bit 5 night reduction, bit 6 local/remote, bit 7 old/new.
    Public Function get44xABTM03Bflag1() As Integer
        Return (iStagione And 1) Or ((iTastiera And 3) << 1) Or ((iFinestra And 1) << 3) Or ((iOnOff And 1) << 4) Or _
               ((iUsaRidNot And 1) << 5) Or ((iLocaleRemoto And 1) << 6) Or ((iVecchioNuovo And 1) << 7)
    End Function

    ' Flag2 of the 44xABTM03B: bit 0 IR split in summer, bit 1 IR split in winter, bit 2 window
    ' from remote, bit 3 on/off in winter, bit 4 on/off in summer, bits 5-6 probes enabled.
    Public Function get44xABTM03Bflag2() As Integer
        Return (iIRSplitEst And 1) Or ((iIRSplitInv And 1) << 1) Or ((iFinestraDaRemoto And 1) << 2) Or _
               ((iAbilOnOffInverno And 1) << 3) Or ((iAbilOnOffEstate And 1) << 4) Or ((Math.Max(cmbAbilSonde.SelectedIndex, 0) And 3) << 5)
    End Function

    ' The 44xABTM03C uses the same selectors and the same bits as the 44xABTM03B.
    Public Function get44xABTM03Cflag1() As Integer
        Return get44xABTM03Bflag1()
    End Function

    Public Function get44xABTM03Cflag2() As Integer
        Return get44xABTM03Bflag2()
    End Function

    ' Flag1 of the 44xABTMSO: bit 0 season, bits 1-2 keyboard, bit 3 window from wired input,
    ' bit 4 window from remote, bit 5 local/remote, bit 6 IR split in summer, bit 7 in winter.
    Public Function get44xABTMSOflag1() As Integer
        Return (iStagione44xABTMSO And 1) Or ((iTastiera44xABTMSO And 3) << 1) Or ((iFinestraDaCablato44xABTMSO And 1) << 3) Or _
               ((iFinestraDaRemoto44xABTMSO And 1) << 4) Or ((iLocaleRemoto44xABTMSO And 1) << 5) Or _
               ((iIRSplitEst44xABTMSO And 1) << 6) Or ((iIRSplitInv44xABTMSO And 1) << 7)
    End Function

    ' Flag2 of the 44xABTMSO: bit 0 on/off in summer, bit 1 on/off in winter, bits 2-3 probes enabled.
    Public Function get44xABTMSOflag2() As Integer
        Return (iAbilOnOffEstate44xABTMSO And 1) Or ((iAbilOnOffInverno44xABTMSO And 1) << 1) Or ((Math.Max(cmbAbilSonde44xABTMSO.SelectedIndex, 0) And 3) << 2)
    End Function

    ' Flag2 of the 44xABTMSO_V2: that of the 44xABTMSO with the humidistat in bit 4.
    Public Function get44xABTMHSOflag2() As Integer
        Return get44xABTMSOflag2() Or ((iAbilUmidostatoABTMSO And 1) << 4)
    End Function

    Private Sub set44xABTM03Bflags(ByVal flag1 As Integer, ByVal flag2 As Integer)
        iStagione = flag1 And 1
        iTastiera = (flag1 >> 1) And 3
        iFinestra = (flag1 >> 3) And 1
        iOnOff = (flag1 >> 4) And 1
        iUsaRidNot = (flag1 >> 5) And 1
        iLocaleRemoto = (flag1 >> 6) And 1
        iVecchioNuovo = (flag1 >> 7) And 1
        iIRSplitEst = flag2 And 1
        iIRSplitInv = (flag2 >> 1) And 1
        iFinestraDaRemoto = (flag2 >> 2) And 1
        iAbilOnOffInverno = (flag2 >> 3) And 1
        iAbilOnOffEstate = (flag2 >> 4) And 1
        setComboIndex(cmbAbilSonde, (flag2 >> 5) And 3)
        showSelettori()
    End Sub

    Private Sub set44xABTMSOflags(ByVal flag1 As Integer, ByVal flag2 As Integer)
        iStagione44xABTMSO = flag1 And 1
        iTastiera44xABTMSO = (flag1 >> 1) And 3
        iFinestraDaCablato44xABTMSO = (flag1 >> 3) And 1
        iFinestraDaRemoto44xABTMSO = (flag1 >> 4) And 1
        iLocaleRemoto44xABTMSO = (flag1 >> 5) And 1
        iIRSplitEst44xABTMSO = (flag1 >> 6) And 1
        iIRSplitInv44xABTMSO = (flag1 >> 7) And 1
        iAbilOnOffEstate44xABTMSO = flag2 And 1
        iAbilOnOffInverno44xABTMSO = (flag2 >> 1) And 1
        setComboIndex(cmbAbilSonde44xABTMSO, (flag2 >> 2) And 3)
        showSelettori()
    End Sub

    ''' <summary>
    ''' Shows every selector field in its picture: the image index is the field value (imgStagione
    ''' for the season, imgTastiera for the keyboard, imgOnOff for on/off, imgFinestra for the
    ''' enable/disable selectors).
    ''' </summary>
    Public Sub showSelettori()
        pbStagione.BackgroundImage = imageOf(imgStagione, iStagione)
        pbTastiera.BackgroundImage = imageOf(imgTastiera, iTastiera)
        pbFinestra.BackgroundImage = imageOf(imgFinestra, iFinestra)
        pbOnOff.BackgroundImage = imageOf(imgOnOff, iOnOff)
        pbUsaRidNot.BackgroundImage = imageOf(imgFinestra, iUsaRidNot)
        pbLocaleRemoto.BackgroundImage = imageOf(imgFinestra, iLocaleRemoto)
        pbVecchioNuovo.BackgroundImage = imageOf(imgFinestra, iVecchioNuovo)
        pbIRSplitEst.BackgroundImage = imageOf(imgFinestra, iIRSplitEst)
        pbIRSplitInv.BackgroundImage = imageOf(imgFinestra, iIRSplitInv)
        pbRemoteCtrlWindow.BackgroundImage = imageOf(imgFinestra, iFinestraDaRemoto)
        pbOnOffInverno.BackgroundImage = imageOf(imgFinestra, iAbilOnOffInverno)
        pbOnOffEstate.BackgroundImage = imageOf(imgFinestra, iAbilOnOffEstate)
        pbStagione44xABTMSO.BackgroundImage = imageOf(imgStagione, iStagione44xABTMSO)
        pbFinestraDaCablato44xABTMSO.BackgroundImage = imageOf(imgFinestra, iFinestraDaCablato44xABTMSO)
        pbFinestraDaRemoto44xABTMSO.BackgroundImage = imageOf(imgFinestra, iFinestraDaRemoto44xABTMSO)
        pbIRSplitEst44xABTMSO.BackgroundImage = imageOf(imgFinestra, iIRSplitEst44xABTMSO)
        pbIRSplitInv44xABTMSO.BackgroundImage = imageOf(imgFinestra, iIRSplitInv44xABTMSO)
        pbOnOffEstate44xABTMSO.BackgroundImage = imageOf(imgFinestra, iAbilOnOffEstate44xABTMSO)
        pbAbilOnOffInverno44xABTMSO.BackgroundImage = imageOf(imgFinestra, iAbilOnOffInverno44xABTMSO)
    End Sub
#End Region

#Region "Aggiornamento parametri da risposta"
    ''' <summary>
    ''' 44xAB LE/LI readers (UABC 42-44): byte 14 holds the LED touch (bit 4) and the two relay
    ''' types (bits 3 and 2), byte 15 the relay times (relay 2 high nibble, relay 1 low nibble).
    ''' The other bytes go to the channel combos (defineTabValues).
    ''' </summary>
    Public Sub update44XABXLXparams(ByVal dataBytes() As Byte)
        cmbLedTouchOnOFF.SelectedValue = CInt((dataBytes(14) >> 4) And 1)
        cmbRel2Type.SelectedValue = CInt((dataBytes(14) >> 3) And 1)
        cmbRel1Type.SelectedValue = CInt((dataBytes(14) >> 2) And 1)
        cmbRel2Time.SelectedValue = CInt(dataBytes(15) >> 4)
        cmbRel1Time.SelectedValue = CInt(dataBytes(15) And &HF)
    End Sub

    ''' <summary>
    ''' IoT dimmer (UABC 60): byte 17 holds key down (bits 4-6), key up (bits 1-3) and the control
    ''' position (bit 0), bytes 18-20 the key up routine, the key down routine and the LED
    ''' brightness. The 44xABR1S (UABC 63) reaches here too: its bytes are all shown by
    ''' defineTabValues, so only the dimmer code is decoded.
    ''' </summary>
    Public Sub updateDimmerIotparams(ByVal dataBytes() As Byte)
        If dataBytes(6) * 256 + dataBytes(7) <> frmMainMDI.UABC_DIMMER_IOT Then Exit Sub
        cmbDimmerIotKeyDown.SelectedValue = CInt((dataBytes(17) >> 4) And 7)
        cmbDimmerIotKeyUp.SelectedValue = CInt((dataBytes(17) >> 1) And 7)
        cmbDimmerIotControlPosition.SelectedValue = CInt(dataBytes(17) And 1)
        cmbDimmerIotKeyUpRoutine.SelectedValue = CInt(dataBytes(18))
        cmbDimmerIotKeyDownRoutine.SelectedValue = CInt(dataBytes(19))
        cmbDimmerIotLedLum.SelectedValue = CInt(dataBytes(20))
    End Sub

    ''' <summary>
    ''' 53ABDIM (UABC 39, 1063): six bytes after the channel pairs: power-up mode (bits 6-7) and
    ''' minimum level, restart mode (bit 7) and restart level, feedback (bit 7) and ramp (low
    ''' nibble), stairs light, stairs cleaning, then speed (bits 5-7), master/slave (bits 2-3)
    ''' and groups family (bits 0-1).
    ''' </summary>
    Public Sub update53ABDIMparams(ByVal msgString As String)
        Dim first As Integer = 11 + 2 * hexByte(msgString, 8)
        Dim b As Integer = hexByte(msgString, first)
        Select Case b >> 6
            Case 0
                rbOFF.Checked = True
            Case 1
                rbMAX.Checked = True
            Case 2
                rbLAST.Checked = True
            Case 3
                rbFIX.Checked = True
        End Select
        setTrackValue(tbMinReg, b And &H3F)
        b = hexByte(msgString, first + 1)
        rbONfix.Checked = (b And &H80) <> 0
        rbONlast.Checked = (b And &H80) = 0
        setTrackValue(tbRestart, b And &H7F)
        b = hexByte(msgString, first + 2)
        rbSendFB.Checked = (b And &H80) <> 0
        rbNoSendFB.Checked = (b And &H80) = 0
        setTrackValue(tbRamp, b And &HF)
        setTrackValue(tbStairslight, hexByte(msgString, first + 3))
        setTrackValue(tbStairsCleaning, hexByte(msgString, first + 4))
        b = hexByte(msgString, first + 5)
        setTrackValue(tbRegSpeed, b >> 5)
        setComboIndex(cmbMasterSlave, (b >> 2) And 3)
        setComboIndex(cmbGroupsFam, b And 3)
    End Sub

    ''' <summary>
    ''' ABR8 shutters (UABC 41) and 442053STW (UABC 48): nine bytes after the channel pairs (open,
    ''' close, start delay, preset 1 and 2, step on, step off, steps in accompanied mode, return
    ''' time); the 442053STW adds the LED byte (brightness bits 0-1, LED on bit 2).
    ''' </summary>
    Public Sub updateAbr8TapParams(ByVal msgString As String)
        Dim first As Integer = 11 + 2 * hexByte(msgString, 8)
        setTrackValue(tbOpenTime, hexByte(msgString, first))
        setTrackValue(tbCloseTime, hexByte(msgString, first + 1))
        setTrackValue(tbStartDelay, hexByte(msgString, first + 2))
        setTrackValue(tbPresetPosition1, hexByte(msgString, first + 3))
        setTrackValue(tbPresetPosition2, hexByte(msgString, first + 4))
        setTrackValue(tbShutterStepOnTime, hexByte(msgString, first + 5))
        setTrackValue(tbShutterStepOffTime, hexByte(msgString, first + 6))
        setTrackValue(tbShutterStepInAccompainedMode, hexByte(msgString, first + 7))
        setTrackValue(tbShutterReturnTimeOnClosing, hexByte(msgString, first + 8))
        If hexByte(msgString, 6) * 256 + hexByte(msgString, 7) = frmMainMDI.UABC_442053STW Then
            Dim b As Integer = hexByte(msgString, first + 9)
            Select Case b And 3
                Case 0
                    shutterBrightMin.Checked = True
                Case 1
                    shutterBrightMed.Checked = True
                Case 2
                    shutterBrightMax.Checked = True
            End Select
            shutterLumOn.Checked = (b And 4) <> 0
            shutterLumOff.Checked = (b And 4) = 0
        End If
    End Sub

    ''' <summary>
    ''' 442ABTC6 / 44ABT6S: LED byte (12 + 2N). Bits 0, 2, 4 enable the columns 1-3, bits 1, 3, 5
    ''' set one LED instead of two on the enabled column.
    ''' </summary>
    Public Sub updateLED(ByVal ledByte As Byte, ByVal AVECode As Long)
        ReDim bColEn(3)
        ReDim iNumLED(3)
        For i As Integer = 1 To 3
            bColEn(i) = (ledByte >> ((i - 1) * 2) And 1) = 1
            iNumLED(i) = If((ledByte >> ((i - 1) * 2 + 1) And 1) = 1, 1, 2)
        Next
        showLED()
    End Sub

    ''' <summary>
    ''' 442ABTC6 / 44ABT6S: last parameter byte, motion sensor sensitivity (bits 0-1) and the
    ''' configuration checks (chkConf1 bit 4, chkConf2 bit 2, chkConf3 bit 5, chkConf4 bit 3).
    ''' </summary>
    Public Sub updateABTC6params(ByVal paramByte As Byte, ByVal AVECode As Long)
        Select Case paramByte And 3
            Case 1
                rbSensMed.Checked = True
            Case 2
                rbSensMax.Checked = True
            Case Else
                rbSensMin.Checked = True
        End Select
        chkConf1.Checked = (paramByte And 16) <> 0
        chkConf2.Checked = (paramByte And 4) <> 0
        chkConf3.Checked = (paramByte And 32) <> 0
        chkConf4.Checked = (paramByte And 8) <> 0
    End Sub

    ''' <summary>
    ''' Shows bColEn/iNumLED on the LED matrix: an enabled column with one LED lights the middle
    ''' position, with two LEDs the top and bottom positions; a disabled column stays dark.
    ''' </summary>
    Public Sub showLED()
        Dim leds() As PictureBox = {Nothing, pBoxL1, pBoxL2, pBoxL3, pBoxL4, pBoxL5, pBoxL6, pBoxL7, pBoxL8, pBoxL9}
        Dim lbls() As Label = {Nothing, lblL1, lblL2, lblL3, lblL4, lblL5, lblL6, lblL7, lblL8, lblL9}
        Dim lit As Boolean
        iColumns = 0
        For i As Integer = 1 To 9
            Dim col As Integer = (i - 1) \ 3 + 1
            If (i - 1) Mod 3 = 1 Then
                lit = bColEn(col) And iNumLED(col) = 1
            Else
                lit = bColEn(col) And iNumLED(col) <> 1
            End If
            leds(i).BackgroundImage = imageOf(imgLED, If(lit, 0, 1))
            lbls(i).Text = If(lit, leds(i).AccessibleDescription, "-")
        Next
        For i As Integer = 1 To 3
            If bColEn(i) Then iColumns += 1
        Next
        lblColumns.Text = iColumns.ToString()
        lblChannels.Text = lblCanali.Text
    End Sub

    ''' <summary>
    ''' 53ECO11-W (UABC 51): byte 18 self consumption, byte 19 boiler set point, bit 7 of byte 20
    ''' the TA position (its low bits go to cmbParam6Ch1 through defineTabValues).
    ''' </summary>
    Public Sub update53ECO11WParams(ByVal msgString As String)
        setTrackValue(tbIotEcoSelfConsumption, hexByte(msgString, 18))
        setTrackValue(tbIotEcoBoilerTempSetPoint, hexByte(msgString, 19))
        setComboIndex(cmbIotEcoTAPosition, hexByte(msgString, 20) >> 7)
    End Sub

    ''' <summary>
    ''' 442ABT2xx, 44ABT21/44ABT4, 442002W, 44XABRT01: the brightness/colour byte that follows the
    ''' channel parameters (byte 11 + 4N, byte 14 for one channel). Brightness in bits 0-1; the
    ''' colour is bits 4-5 (0/16/32/48) for 8414/8014, bit 2 for the others.
    ''' </summary>
    Public Sub load442ABT2XXparams(ByVal paramString As String, ByVal channelString As String)
        Dim allBytes As String = channelString & paramString
        Dim nrCh As Integer = CInt(lblCanali.Text)
        Dim code As Integer = Integer.Parse(lblUABC.Text, Globalization.NumberStyles.AllowHexSpecifier)
        Dim b As Integer = hexByte(allBytes, If(nrCh = 1, 3, 4 * nrCh))
        Dim fourColours As Boolean = (code = frmMainMDI.UABC_444ABT2XXV1 Or code = &H8014)
        Select Case b And 3
            Case 0
                rbBright0.Checked = True
            Case 1
                rbBright1.Checked = True
            Case 2
                rbBright2.Checked = True
        End Select
        rbColor32.Visible = fourColours
        rbColor48.Visible = fourColours
        If fourColours Then
            Select Case b And &H30
                Case 0
                    rbColor00.Checked = True
                Case 16
                    rbColor16.Checked = True
                Case 32
                    rbColor32.Checked = True
                Case 48
                    rbColor48.Checked = True
            End Select
        Else
            rbColor16.Checked = (b And 4) <> 0
            rbColor00.Checked = (b And 4) = 0
        End If
    End Sub
#End Region

#Region "Economizzatori 53ECOR16AW / 53ABR1S / 53ABM3S / 53ABC3S, termici 44074W e 44xABR1S"
    ' Powers: the slider's steps times the coefficient in W, shown in kW.
    Public Sub tbSwitchOffPower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSwitchOffPower.ValueChanged
        ' 44074W: steps of 15 W (255 steps cover 16 A at 230 V)
        lblSwitchOffPowerVal.Text = (tbSwitchOffPower.Value * 15 / 1000).ToString()
    End Sub

    Public Sub tbTolleranceTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTolleranceTime.ValueChanged
        tbTolleranceTimeVal.Text = tbTolleranceTime.Value.ToString()
    End Sub

    Public Sub tbSwitchOffPower230v_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSwitchOffPower230v.ValueChanged
        ' 44xABR1S at 230 V: steps of 15 W, as ABR1SSwitchOffPowerCoef (frmModules.8.vb)
        lblSwitchOffPower230v.Text = (tbSwitchOffPower230v.Value * 15 / 1000).ToString()
    End Sub

    Public Sub tbSwitchOffPower115v_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSwitchOffPower115v.ValueChanged
        ' 44xABR1S at 115 V: steps of 8 W
        lblSwitchOffPower115v.Text = (tbSwitchOffPower115v.Value * 8 / 1000).ToString()
    End Sub

    Public Sub tbTolleranceTime44xABR1S_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTolleranceTime44xABR1S.ValueChanged
        lblTolleranceTime44xABR1S.Text = tbTolleranceTime44xABR1S.Value.ToString()
    End Sub

    Public Sub tbRearmTime44xABR1S_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRearmTime44xABR1S.ValueChanged
        lblRearmTime44xABR1S.Text = tbRearmTime44xABR1S.Value.ToString()
    End Sub

    ''' <summary>
    ''' On the 53ABM3S mono ("0042") the three sliders belong to the channel of the selected tab:
    ''' the value goes into that channel's field, which programChParams sends. bIsChanging is set
    ''' while refresh53ABM3Srefresh fills them.
    ''' </summary>
    Public Sub tb53ECOR16AWSwitchOffPower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb53ECOR16AWSwitchOffPower.ValueChanged
        If Not bIsChanging And lblUABC.Text = "0042" Then
            Select Case globalForm.modules.tabCtrl1.SelectedIndex
                Case 0
                    _53ECOR16AWSwitchOffPowerAppoValueCh1 = tb53ECOR16AWSwitchOffPower.Value
                Case 1
                    _53ECOR16AWSwitchOffPowerAppoValueCh2 = tb53ECOR16AWSwitchOffPower.Value
                Case 2
                    _53ECOR16AWSwitchOffPowerAppoValueCh3 = tb53ECOR16AWSwitchOffPower.Value
            End Select
        End If
        tb53ECOR16AWSwitchOffPowerCall()
    End Sub

    Public Sub tb53ECOR16AWTolleranceTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb53ECOR16AWTolleranceTime.ValueChanged
        If Not bIsChanging And lblUABC.Text = "0042" Then
            Select Case globalForm.modules.tabCtrl1.SelectedIndex
                Case 0
                    _53ECOR16AWTolleranceTimeAppoValueCh1 = tb53ECOR16AWTolleranceTime.Value
                Case 1
                    _53ECOR16AWTolleranceTimeAppoValueCh2 = tb53ECOR16AWTolleranceTime.Value
                Case 2
                    _53ECOR16AWTolleranceTimeAppoValueCh3 = tb53ECOR16AWTolleranceTime.Value
            End Select
        End If
        lbl53ECOR16AWTolleranceTime.Text = tb53ECOR16AWTolleranceTime.Value.ToString()
    End Sub

    Public Sub tb53ECOR16AWReloadTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb53ECOR16AWReloadTime.ValueChanged
        If Not bIsChanging And lblUABC.Text = "0042" Then
            Select Case globalForm.modules.tabCtrl1.SelectedIndex
                Case 0
                    _53ECOR16AWReloadTimeAppoValueCh1 = tb53ECOR16AWReloadTime.Value
                Case 1
                    _53ECOR16AWReloadTimeAppoValueCh2 = tb53ECOR16AWReloadTime.Value
                Case 2
                    _53ECOR16AWReloadTimeAppoValueCh3 = tb53ECOR16AWReloadTime.Value
            End Select
        End If
        lbl53ECOR16AWReloadTime.Text = tb53ECOR16AWReloadTime.Value.ToString()
    End Sub

    ''' <summary>
    ''' Shows the switch-off power with the coefficient of the device: ABR1SSwitchOffPowerCoef for
    ''' the 53ABR1S ("003E"), ABM3SSwitchOffPowerCoef for the 53ABM3S ("0042", "0043"), 15 W per
    ''' step for the 53ECOR16A-W.
    ''' </summary>
    Public Sub tb53ECOR16AWSwitchOffPowerCall()
        Dim coef As Integer = 15
        If lblUABC.Text = "003E" Then
            coef = ABR1SSwitchOffPowerCoef
        ElseIf lblUABC.Text = "0042" Or lblUABC.Text = "0043" Then
            coef = ABM3SSwitchOffPowerCoef
        End If
        lbl53ECOR16AWSwitchOffPower.Text = (tb53ECOR16AWSwitchOffPower.Value * coef / 1000).ToString()
    End Sub

    ' 53ABC3S: the single load's switch-off threshold with ABM3SSwitchOffPowerCoef (frmModules.8.vb).
    Public Sub tb53ABC3SWSwitchOffPowerCall()
        lblEcoSwitchOffPowerVal.Text = (tbEcoSwitchOffPower.Value * ABM3SSwitchOffPowerCoef / 1000).ToString()
    End Sub

    ''' <summary>
    ''' 53ABM3S mono: shows on the three sliders the values of the channel of tab tabIndex (0 = CH1).
    ''' </summary>
    Public Sub refresh53ABM3Srefresh(ByVal tabIndex As Integer)
        bIsChanging = True
        Select Case tabIndex
            Case 0
                setTrackValue(tb53ECOR16AWSwitchOffPower, _53ECOR16AWSwitchOffPowerAppoValueCh1)
                setTrackValue(tb53ECOR16AWTolleranceTime, _53ECOR16AWTolleranceTimeAppoValueCh1)
                setTrackValue(tb53ECOR16AWReloadTime, _53ECOR16AWReloadTimeAppoValueCh1)
            Case 1
                setTrackValue(tb53ECOR16AWSwitchOffPower, _53ECOR16AWSwitchOffPowerAppoValueCh2)
                setTrackValue(tb53ECOR16AWTolleranceTime, _53ECOR16AWTolleranceTimeAppoValueCh2)
                setTrackValue(tb53ECOR16AWReloadTime, _53ECOR16AWReloadTimeAppoValueCh2)
            Case 2
                setTrackValue(tb53ECOR16AWSwitchOffPower, _53ECOR16AWSwitchOffPowerAppoValueCh3)
                setTrackValue(tb53ECOR16AWTolleranceTime, _53ECOR16AWTolleranceTimeAppoValueCh3)
                setTrackValue(tb53ECOR16AWReloadTime, _53ECOR16AWReloadTimeAppoValueCh3)
        End Select
        bIsChanging = False
        tb53ECOR16AWSwitchOffPowerCall()
        lbl53ECOR16AWTolleranceTime.Text = tb53ECOR16AWTolleranceTime.Value.ToString()
        lbl53ECOR16AWReloadTime.Text = tb53ECOR16AWReloadTime.Value.ToString()
    End Sub

    ''' <summary>
    ''' 53ABC3S mono: the single-load sliders show the values of CH2 (tab 1) or CH3 (tab 2); CH1
    ''' has none.
    ''' </summary>
    Public Sub refresh53ABC3Srefresh(ByVal tabIndex As Integer)
        bIsChanging = True
        Select Case tabIndex
            Case 1
                setTrackValue(tbEcoSwitchOffPower, _53ABC3SSwitchOffPowerAppoValueCh2)
                setTrackValue(tbEcoTolleranceTime, _53ABC3STolleranceTimeAppoValueCh2)
                setTrackValue(tbEcoReloadTime, _53ABC3SReloadTimeAppoValueCh2)
            Case 2
                setTrackValue(tbEcoSwitchOffPower, _53ABC3SSwitchOffPowerAppoValueCh3)
                setTrackValue(tbEcoTolleranceTime, _53ABC3STolleranceTimeAppoValueCh3)
                setTrackValue(tbEcoReloadTime, _53ABC3SReloadTimeAppoValueCh3)
        End Select
        bIsChanging = False
        tb53ABC3SWSwitchOffPowerCall()
        lblEcotTolleranceTimeVal.Text = tbEcoTolleranceTime.Value.ToString()
        lblEcoReloadTimeVal.Text = tbEcoReloadTime.Value.ToString()
    End Sub
#End Region

End Class
