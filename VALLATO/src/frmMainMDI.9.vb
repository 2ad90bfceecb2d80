' Copies one channel's settings from the last decoded device message into a set of caller-supplied
' controls, or resets those controls to defaults. defineTabValues takes the controls for function,
' split address and up to six parameters. When Mode is 1 it picks a decoding by the device code in
' AveMsg and writes values into those controls and into radio buttons and trackbars on details.
' With any other Mode it applies defaults chosen by the code text in details.lblUABC and by the
' NrParametri cell of the current modules.dgwPanels row. Lim is the 1-based channel number and
' reads row Lim - 1 of the channel arrays. The combo boxes must already hold their items, because
' every choice is made by value or by index into those items.
Partial Public Class frmMainMDI
    Inherits Form

    ''' <summary>
    ''' The controls are typed Object, so every member access on them is late-bound and resolved at
    ''' run time. A control without the named member raises an exception, which the Catch below
    ''' swallows, and any controls not yet set keep their previous state. Channel arrays are indexed
    ''' as (channel, parameter), so Lim must be at least 1 and no greater than the channel count of
    ''' the message.
    ''' </summary>
    Private Sub defineTabValues(ByVal Mode As Byte, ByVal Lim As Integer, ByRef cmbAddH As Object, ByRef cmbAddL As Object, ByRef cmbFunz As Object, ByRef cmbPar1 As Object, ByRef cmbPar2 As Object, ByRef cmbPar3 As Object, ByVal cmbPar4 As Object, ByRef cmbPar5 As Object, ByRef cmbPar6 As Object)
        ' Reads the message fields once into locals, so every branch below uses the same device
        ' code, channel count and parameter arrays.
        Dim AVECode = AveMsg.AVECode, ChFunction = AveMsg.ChFunction, ChAddress = AveMsg.ChAddress, ChParam = AveMsg.ChParam, IntChParam = AveMsg.IntChParam, NrParam = AveMsg.NrParam, NrChan = AveMsg.NrChan, dataBytes = AveMsg.dataBytes
        Try
            ' In this mode the device code alone chooses the branch, and each branch decides how
            ' many parameters it reads and whether packed bits are split out.
            If Mode = 1 Then ' give data to Cbx and TBx in CrCfgTab
                ' Define Address
                If AVECode = &H27 Or AVECode = &H427 Then
                    ' The address is shown as two digits in base 16. For example, a stored address
                    ' of 43 gives a high part of 43 \ 16 = 2 and a low part of 43 Mod 16 = 11.
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    ' For these codes no stored parameters are shown, and each parameter combo
                    ' goes back to its first item.
                    cmbPar1.SelectedIndex = 0
                    cmbPar2.SelectedIndex = 0
                    cmbPar3.SelectedIndex = 0
                    cmbPar4.SelectedIndex = 0
                    cmbPar5.SelectedIndex = 0
                    cmbPar6.SelectedIndex = 0
                ElseIf AVECode = &H29 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    cmbPar1.SelectedIndex = 0
                    cmbPar2.SelectedIndex = 0
                    cmbPar3.SelectedIndex = 0
                    cmbPar4.SelectedIndex = 0
                    cmbPar5.SelectedIndex = 0
                    cmbPar6.SelectedIndex = 0
                ElseIf AVECode = &H30 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    ' Only this code also enables the routine-page button on modules. No branch
                    ' here disables it again.
                    modules.btnRoutinePageEntry.Enabled = True
                    cmbPar1.SelectedIndex = 0
                    cmbPar2.SelectedIndex = 0
                    cmbPar3.SelectedIndex = 0
                    cmbPar4.SelectedIndex = 0
                    cmbPar5.SelectedIndex = 0
                    cmbPar6.SelectedIndex = 0
                ElseIf AVECode = &H8414 Or AVECode = &H8014 Then '32Ch or 8Ch
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    ' Parameters 0 and 1 are matched by value, so the combos must contain items
                    ' whose values equal the stored numbers.
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)
                    ' The brightness and colour radios are shared by all channels, so only the
                    ' first channel's values drive them. Later channels leave them as they are.
                    If Lim = 1 Then
                        Select Case ChParam(Lim - 1, 2)
                            Case 0
                                details.rbBright0.Checked = True
                            Case 1
                                details.rbBright1.Checked = True
                            Case 2
                                details.rbBright2.Checked = True
                        End Select
                        ' Parameter 3 is compared with 0, 16 and two named constants, and each
                        ' match checks one colour radio. A value matching none of them leaves the
                        ' colour radios unchanged.
                        Select Case ChParam(Lim - 1, 3)
                            Case 0
                                details.rbColor00.Checked = True
                            Case 16
                                details.rbColor16.Checked = True
                            Case UABC_53ABRTM_PV
                                details.rbColor32.Checked = True
                            Case UABC_442053STW
                                details.rbColor48.Checked = True
                        End Select
                    End If
                ElseIf AVECode = &H8411 Or AVECode = &H8410 Then '32Ch or 8Ch
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)

                    If Lim = 1 Then
                        ' Unlike the branch above, the colour selector here is a 0 or 1 flag
                        ' rather than 0, 16 or the named constants.
                        Select Case ChParam(Lim - 1, 2)
                            Case 0
                                details.rbBright0.Checked = True
                            Case 1
                                details.rbBright1.Checked = True
                            Case 2
                                details.rbBright2.Checked = True
                        End Select
                        Select Case ChParam(Lim - 1, 3)
                            Case 0
                                details.rbColor00.Checked = True
                            Case 1
                                details.rbColor16.Checked = True
                        End Select
                    End If
                ElseIf AVECode = &H35 Or AVECode = &H36 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    ' Five parameters are taken as they are, and the raw message bytes then go to
                    ' details.update442TCWCParams for the rest of the display.
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)
                    cmbPar3.SelectedValue = IntChParam(Lim - 1, 2)
                    cmbPar4.SelectedValue = IntChParam(Lim - 1, 3)
                    cmbPar5.SelectedValue = IntChParam(Lim - 1, 4)
                    details.update442TCWCParams(dataBytes)
                ElseIf AVECode = &H2F Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)

                    If Lim = 1 Then
                        ' For this code brightness is in parameter 1 and colour in parameter 2,
                        ' one position earlier than in the 32Ch/8Ch branches.
                        Select Case ChParam(Lim - 1, 1)
                            Case 0
                                details.rbBright0.Checked = True
                            Case 1
                                details.rbBright1.Checked = True
                            Case 2
                                details.rbBright2.Checked = True
                        End Select
                        Select Case ChParam(Lim - 1, 2)
                            Case 0
                                details.rbColor00.Checked = True
                            Case 1
                                details.rbColor16.Checked = True
                        End Select
                    End If
                ElseIf AVECode = &H411 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    ' This code always reads row 0 of the parameters, whatever Lim is.
                    cmbPar1.SelectedValue = IntChParam(0, 0)

                    If Lim = 1 Then
                        ' Parameter 1 packs brightness in bits 0 and 1 and the colour flag in bit
                        ' 2. For example, 6 gives 6 And 3 = 2 (rbBright2) and (6 And 4) >> 2 = 1
                        ' (rbColor16). A brightness of 3 matches no case and checks no radio.
                        Select Case IntChParam(0, 1) And 3
                            Case 0
                                details.rbBright0.Checked = True
                            Case 1
                                details.rbBright1.Checked = True
                            Case 2
                                details.rbBright2.Checked = True
                        End Select
                        Select Case (IntChParam(0, 1) And 4) >> 2
                            Case 0
                                details.rbColor00.Checked = True
                            Case 1
                                details.rbColor16.Checked = True
                        End Select
                    End If
                ElseIf AVECode = &H2E Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)

                    ' The ValueChanged handlers below are called directly after each Value is set,
                    ' so their work runs whether or not setting the value raised an event.
                    Dim evArgs As EventArgs = EventArgs.Empty

                    details.tbSwitchOffPower.Value = IntChParam(Lim - 1, 1)
                    details.tbSwitchOffPower_ValueChanged(Me, evArgs)

                    details.tbTolleranceTime.Value = IntChParam(Lim - 1, 2)
                    details.tbTolleranceTime_ValueChanged(Me, evArgs)

                    ' Parameters 3 and 4 each select one radio from a closed set. Values outside 0
                    ' to 2 and 0 to 1 leave those radios untouched.
                    Select Case ChParam(Lim - 1, 3)
                        Case 0
                            details.rb4407wBrightMin.Checked = True
                        Case 1
                            details.rb4407wBrightMed.Checked = True
                        Case 2
                            details.rb4407wBrightMax.Checked = True
                    End Select

                    Select Case ChParam(Lim - 1, 4)
                        Case 0
                            details.rb4407wLumOff.Checked = True
                        Case 1
                            details.rb4407wLumOn.Checked = True
                    End Select
                ElseIf AVECode = &H3F Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    ' Parameter 1 is a bit field. Bit 1 goes to Par1, bit 0 to Par2, bit 2 to
                    ' Par3, and bits 3 to 5 pick the brightness radio further down. For example,
                    ' 46 gives Par1 = 1, Par2 = 0, Par3 = 1 and (46 And &H38) >> 3 = 5
                    ' (BrightMed).
                    cmbPar1.SelectedValue = (IntChParam(Lim - 1, 1) And 2) >> 1
                    cmbPar2.SelectedValue = (IntChParam(Lim - 1, 1) And 1)
                    cmbPar3.SelectedValue = (IntChParam(Lim - 1, 1) And 4) >> 2
                    cmbPar4.SelectedValue = IntChParam(Lim - 1, 0)

                    Dim evArgs As EventArgs = EventArgs.Empty

                    ' Par1 has to be set before this test, because its value decides whether the
                    ' switch-off power goes to the 230 V trackbar or the 115 V trackbar.
                    If cmbPar1.SelectedValue = 0 Then
                        details.tbSwitchOffPower230v.Value = IntChParam(Lim - 1, 2)
                        details.tbSwitchOffPower230v_ValueChanged(Me, evArgs)
                    Else
                        details.tbSwitchOffPower115v.Value = IntChParam(Lim - 1, 2)
                        details.tbSwitchOffPower115v_ValueChanged(Me, evArgs)
                    End If
                    details.tbTolleranceTime44xABR1S.Value = IntChParam(Lim - 1, 3)
                    details.tbTolleranceTime44xABR1S_ValueChanged(Me, evArgs)

                    details.tbRearmTime44xABR1S.Value = IntChParam(Lim - 1, 4)
                    details.tbRearmTime44xABR1S_ValueChanged(Me, evArgs)
                    ' Only the values 0, 4, 5 and 6 are mapped. Any other value in these three
                    ' bits leaves the brightness radios as they were.
                    Select Case (IntChParam(Lim - 1, 1) And &H38) >> 3
                        Case 0
                            details.rb44Xabr1BrightOff.Checked = True
                        Case 4
                            details.rb44Xabr1BrightMin.Checked = True
                        Case 5
                            details.rb44Xabr1BrightMed.Checked = True
                        Case 6
                            details.rb44Xabr1BrightMax.Checked = True
                    End Select
                ElseIf AVECode = &H43 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    ' The low address digit and the parameters in this branch are read from row 0.
                    cmbAddL.Value = ChAddress(0) Mod 16

                    cmbFunz.SelectedValue = ChFunction(0)

                    ' Parameter 0 packs two flags and a 4-bit number. For example, &H35 gives bit
                    ' 5 = 1, bit 4 = 1 and &H35 And &HF = 5.
                    cmbPar1.SelectedValue = (IntChParam(0, 0) And &H20) >> 5
                    cmbPar2.SelectedValue = (IntChParam(0, 0) And &H10) >> 4
                    cmbPar3.SelectedValue = IntChParam(0, 0) And &HF

                    ' These trackbar values are set without calling their ValueChanged handlers
                    ' directly, unlike the &H3E branch that fills the same controls.
                    details.tb53ECOR16AWSwitchOffPower.Value = IntChParam(0, 1)
                    details.tb53ECOR16AWTolleranceTime.Value = IntChParam(0, 2)
                    details.tb53ECOR16AWReloadTime.Value = IntChParam(0, 3)
                ElseIf AVECode = &H42 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)
                    cmbPar3.SelectedValue = IntChParam(Lim - 1, 2)
                ElseIf AVECode = &H41 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    ' Six parameters are copied from row 0, whatever Lim is.
                    cmbPar1.SelectedValue = IntChParam(0, 0)
                    cmbPar2.SelectedValue = IntChParam(0, 1)
                    cmbPar3.SelectedValue = IntChParam(0, 2)
                    cmbPar4.SelectedValue = IntChParam(0, 3)
                    cmbPar5.SelectedValue = IntChParam(0, 4)
                    cmbPar6.SelectedValue = IntChParam(0, 5)
                ElseIf AVECode = &H8015 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    cmbFunz.SelectedValue = ChFunction(Lim - 1)

                    ' How parameter 0 is decoded depends on the function the combo reports after
                    ' the assignment above, so that assignment must come first. For example, with
                    ' function 5 and a parameter of 13, Par1 = 13 And 7 = 5 and Par2 = (13 And 8)
                    ' >> 3 = 1.
                    Select Case cmbFunz.SelectedValue
                        Case 1, 2, 3, 4
                            cmbPar1.SelectedValue = IntChParam(Lim - 1, 0) And 1
                            cmbPar2.SelectedValue = (IntChParam(Lim - 1, 0) And 2) >> 1
                        Case 5, 9
                            cmbPar1.SelectedValue = IntChParam(Lim - 1, 0) And 7
                            cmbPar2.SelectedValue = (IntChParam(Lim - 1, 0) And 8) >> 3
                        Case 6, 7, 8
                            cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                        Case 10
                            cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                        Case 11, 12, 13, 14, 15
                            ' For functions 11 to 15 only channels 1, 3 and 5 get their three bit
                            ' flags. The other channels leave Par1 to Par3 unchanged.
                            If Lim = 1 Or Lim = 3 Or Lim = 5 Then
                                cmbPar1.SelectedValue = IntChParam(Lim - 1, 0) And 1
                                cmbPar2.SelectedValue = (IntChParam(Lim - 1, 0) And 2) >> 1
                                cmbPar3.SelectedValue = (IntChParam(Lim - 1, 0) And 4) >> 2
                            End If
                    End Select
                ElseIf AVECode = &H8409 Or AVECode = &H413 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    cmbFunz.SelectedValue = ChFunction(Lim - 1)

                    Select Case cmbFunz.SelectedValue
                        Case 1, 2, 3, 4
                            ' Only Par1 is filled for functions 1 to 10, as one bit or as the low
                            ' three bits.
                            cmbPar1.SelectedValue = IntChParam(Lim - 1, 0) And 1
                        Case 5, 9
                            cmbPar1.SelectedValue = IntChParam(Lim - 1, 0) And 7
                        Case 6, 7, 8
                            cmbPar1.SelectedValue = IntChParam(Lim - 1, 0) And 7
                        Case 10
                            cmbPar1.SelectedValue = IntChParam(Lim - 1, 0) And 1
                        Case 11, 12, 13, 14, 15
                            ' For functions 11 to 15 only the first channel is decoded. It takes
                            ' bit 0 into Par1 and bit 2 into Par2, and bit 1 is not shown.
                            If Lim = 1 Then
                                cmbPar1.SelectedValue = IntChParam(Lim - 1, 0) And 1
                                cmbPar2.SelectedValue = (IntChParam(Lim - 1, 0) And 4) >> 2
                            End If
                    End Select
                ElseIf AVECode = &H28 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)
                    cmbPar3.SelectedValue = IntChParam(Lim - 1, 2)
                    cmbPar4.SelectedValue = IntChParam(Lim - 1, 3)

                    cmbFunz.SelectedValue = ChFunction(Lim - 1)

                    ' A Par1 value of 4 locks the function combo and unlocks Par3, and any other
                    ' value does the reverse. Par1 must therefore be filled before this test.
                    If cmbPar1.SelectedValue = 4 Then
                        cmbFunz.Enabled = False
                        cmbPar3.Enabled = True
                    Else
                        cmbPar3.Enabled = False
                        cmbFunz.Enabled = True
                    End If
                ElseIf AVECode = &H823 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)
                    cmbPar3.SelectedValue = IntChParam(Lim - 1, 2)
                    cmbPar4.SelectedValue = IntChParam(Lim - 1, 3)
                    cmbPar5.SelectedValue = IntChParam(Lim - 1, 4)
                    cmbPar6.SelectedValue = IntChParam(Lim - 1, 5)
                ElseIf AVECode = &H33 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)
                    cmbPar3.SelectedValue = IntChParam(Lim - 1, 2)
                    cmbPar4.SelectedValue = IntChParam(Lim - 1, 3)
                    cmbPar5.SelectedValue = IntChParam(Lim - 1, 4)
                    ' Only the low seven bits of parameter 5 are shown. For example, &H85 (133)
                    ' becomes 5.
                    cmbPar6.SelectedValue = IntChParam(Lim - 1, 5) And &H7F
                ElseIf AVECode = &H39 Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    ' Par2 comes from parameter 4, and parameters 1 to 3 go to the trackbars on
                    ' details instead of to combos.
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 4)

                    details.tb53ECOR16AWSwitchOffPower.Value = IntChParam(Lim - 1, 1)
                    details.tb53ECOR16AWTolleranceTime.Value = IntChParam(Lim - 1, 2)
                    details.tb53ECOR16AWReloadTime.Value = IntChParam(Lim - 1, 3)
                ElseIf AVECode = &H3E Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16

                    ' Parameter 1 is split into four single-bit flags and the high 4-bit number.
                    ' For example, &HA7 gives Par1 = 1, Par2 = 1, Par3 = 1, Par4 = 0 and Par5 =
                    ' 10. Par6 takes parameter 0 as it is.
                    cmbPar1.SelectedValue = (IntChParam(Lim - 1, 1) And 2) >> 1
                    cmbPar2.SelectedValue = (IntChParam(Lim - 1, 1) And 1)
                    cmbPar3.SelectedValue = (IntChParam(Lim - 1, 1) And 4) >> 2
                    cmbPar4.SelectedValue = (IntChParam(Lim - 1, 1) And 8) >> 3

                    cmbPar5.SelectedValue = (IntChParam(Lim - 1, 1) And &HF0) >> 4
                    cmbPar6.SelectedValue = IntChParam(Lim - 1, 0)

                    Dim evArgs As EventArgs = EventArgs.Empty

                    details.tb53ECOR16AWSwitchOffPower.Value = IntChParam(Lim - 1, 2)
                    details.tb53ECOR16AWSwitchOffPower_ValueChanged(Me, evArgs)

                    details.tb53ECOR16AWTolleranceTime.Value = IntChParam(Lim - 1, 3)
                    details.tb53ECOR16AWTolleranceTime_ValueChanged(Me, evArgs)

                    details.tb53ECOR16AWReloadTime.Value = IntChParam(Lim - 1, 4)
                    details.tb53ECOR16AWReloadTime_ValueChanged(Me, evArgs)

                ElseIf AVECode = &H2A Or AVECode = &H2B Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)
                    cmbPar3.SelectedValue = IntChParam(Lim - 1, 2)
                    cmbPar4.SelectedValue = IntChParam(Lim - 1, 3)
                    cmbPar5.SelectedValue = IntChParam(Lim - 1, 4)
                    cmbPar6.SelectedValue = IntChParam(Lim - 1, 5)
                    ' This branch, and the two after it, clear the readerdataFromField flag once
                    ' the controls are filled.
                    readerdataFromField = False
                ElseIf AVECode = &H2C Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)
                    cmbPar3.SelectedValue = IntChParam(Lim - 1, 2)
                    cmbPar4.SelectedValue = IntChParam(Lim - 1, 3)
                    cmbPar5.SelectedValue = IntChParam(Lim - 1, 4)
                    readerdataFromField = False
                ElseIf AVECode = &H3C Then
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)
                    cmbPar3.SelectedValue = IntChParam(Lim - 1, 2)
                    cmbPar4.SelectedValue = IntChParam(Lim - 1, 3)
                    cmbPar5.SelectedValue = IntChParam(Lim - 1, 4)
                    readerdataFromField = False
                ElseIf (AVECode <> &H800F And AVECode <> &H8013 Or (AVECode = &H800F Or AVECode = &H8013) And NrChan >= Lim) And (AVECode <> &H840F And AVECode <> &H8413 Or (AVECode = &H840F Or AVECode = &H8413) And NrChan >= Lim) Then
                    ' For code text 0040 the even-channel function list is rebuilt before the
                    ' stored function is selected, so the selection is matched against the rebuilt
                    ' items. For the second channel the argument depends on the first channel's
                    ' current function index.
                    If details.lblUABC.Text = "0040" Then
                        If Lim - 1 = 1 Then
                            If modules.cmbFunzioneCh1.SelectedIndex = 1 Then
                                modules.refillFunzBoxesEvenChan(2, 81300)
                            Else
                                modules.refillFunzBoxesEvenChan(2, 81301)
                            End If
                        Else
                            modules.refillFunzBoxesEvenChan(3, 81301)
                        End If
                    End If
                    cmbFunz.SelectedValue = ChFunction(Lim - 1)
                    cmbAddH.Value = ChAddress(Lim - 1) \ 16
                    cmbAddL.Value = ChAddress(Lim - 1) Mod 16
                    ' How many parameter combos are filled follows NrParam from the message. For
                    ' example, NrParam = 3 fills Par1 to Par3 and leaves Par4 to Par6 as they are.
                    If NrParam > 0 Then cmbPar1.SelectedValue = IntChParam(Lim - 1, 0)
                    If NrParam > 1 Then cmbPar2.SelectedValue = IntChParam(Lim - 1, 1)
                    ' For codes &H8012 and &H8412 the first channel always fills Par3, even when
                    ' NrParam is 2 or less.
                    If NrParam > 2 Or (AVECode = &H8012 And Lim = 1) Or (AVECode = &H8412 And Lim = 1) Then cmbPar3.SelectedValue = IntChParam(Lim - 1, 2)
                    If NrParam > 3 Then cmbPar4.SelectedValue = IntChParam(Lim - 1, 3)
                    If NrParam > 4 Then cmbPar5.SelectedValue = IntChParam(Lim - 1, 4)
                    If NrParam > 5 Then cmbPar6.SelectedValue = IntChParam(Lim - 1, 5)
                Else
                    ' The defaults are function index 0 and address 0/1. How many parameter combos
                    ' are reset depends on the grid's NrParametri cell. CInt fails on a value that
                    ' is not numeric, and the Catch then ends the method with the rest unset.
                    cmbFunz.SelectedIndex = 0
                    cmbAddH.Value = 0
                    cmbAddL.Value = 1
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 0 Then cmbPar1.SelectedIndex = 0
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 1 Then cmbPar2.SelectedIndex = 0
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 2 Then cmbPar3.SelectedIndex = 0
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 3 Then cmbPar4.SelectedIndex = 0
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 4 Then cmbPar5.SelectedIndex = 0
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 5 Then cmbPar6.SelectedIndex = 0
                End If

            Else 'send data to Tbx in CrCfgTab or read it
                ' SelectedIndex = 0 throws on an empty combo, so the item count is checked first.
                ' The same guard protects the parameter combos further down.
                If cmbFunz.Items.Count > 0 Then
                    cmbFunz.SelectedIndex = 0
                End If

                If details.lblUABC.Text = "8001" Or details.lblUABC.Text = "8006" Then
                    ' For code text 8001 and 8006 the default address is high 1 and low 0, which
                    ' is 16. All other codes default to address 1.
                    cmbAddH.Value = 1
                    cmbAddL.Value = 0
                Else
                    cmbAddH.Value = 0
                    cmbAddL.Value = 1
                End If

                If details.lblUABC.Text = "0021" Or details.lblUABC.Text = "003A" Or details.lblUABC.Text = "003B" Or details.lblUABC.Text = "003D" Then
                    cmbPar1.SelectedIndex = 0
                ElseIf details.lblUABC.Text = "0020" Then
                    ' An index of -1 clears the Par5 selection rather than picking the first item.
                    cmbPar5.selectedindex = -1
                ElseIf details.lblUABC.Text = "8414" Or details.lblUABC.Text = "8014" Then
                    ' These branches reset only the brightness and colour radios. Their parameter
                    ' combos keep whatever they held before.
                    details.rbBright2.Checked = True
                    details.rbColor16.Checked = True
                ElseIf details.lblUABC.Text = "8410" Or details.lblUABC.Text = "8411" Then
                    details.rbBright2.Checked = True
                    details.rbColor16.Checked = True
                ElseIf details.lblUABC.Text = "002F" Or details.lblUABC.Text = "0411" Then
                    details.rbBright1.Checked = True
                    details.rbColor16.Checked = True
                ElseIf details.lblUABC.Text = "0823" Then
                    cmbPar1.SelectedIndex = 0
                    cmbPar2.SelectedIndex = 0
                    cmbPar3.SelectedIndex = 0
                    cmbPar4.SelectedIndex = 0
                    cmbPar5.SelectedIndex = 0
                    cmbPar6.SelectedIndex = 0
                Else
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 0 Then
                        If cmbPar1.Items.Count > 0 Then cmbPar1.SelectedIndex = 0
                    End If
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 1 Then
                        If cmbPar2.Items.Count > 0 Then cmbPar2.SelectedIndex = 0
                    End If
                    ' For 8012, Par3 is reset only on the first channel, but there it is reset
                    ' whatever NrParametri says. For other codes the NrParametri threshold alone
                    ' decides.
                    If (details.lblUABC.Text = "8012" And Lim = 1) Or (Not details.lblUABC.Text = "8012") Then
                        If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 2 Or (details.lblUABC.Text = "8012" And Lim = 1) Then
                            If cmbPar3.Items.Count > 0 Then cmbPar3.SelectedIndex = 0
                            ' For 0028 the function combo is unlocked and Par3 is locked, which is
                            ' the same state the Mode 1 branch for &H28 gives when Par1 is not 4.
                            If details.lblUABC.Text = "0028" Then
                                cmbFunz.Enabled = True
                                cmbPar3.SelectedIndex = 0
                                cmbPar3.Enabled = False
                            End If
                        End If
                    End If
                    ' This repeats the rule above for code text 8412.
                    If (details.lblUABC.Text = "8412" And Lim = 1) Or (Not details.lblUABC.Text = "8412") Then
                        If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 2 Or (details.lblUABC.Text = "8412" And Lim = 1) Then
                            If cmbPar3.Items.Count > 0 Then cmbPar3.SelectedIndex = 0
                        End If
                    End If
                    ' For 0033 the position combo on details is also reset to its first item.
                    If details.lblUABC.Text = "0033" Then
                        details.cmbIotEcoTAPosition.SelectedIndex = 0
                    End If
                    ' Par4 to Par6 follow the same pattern of NrParametri threshold plus
                    ' item-count guard as Par1 and Par2.
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 3 Then
                        If cmbPar4.Items.Count > 0 Then cmbPar4.SelectedIndex = 0
                    End If
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 4 Then
                        If cmbPar5.Items.Count > 0 Then cmbPar5.SelectedIndex = 0
                    End If
                    If CInt(modules.dgwPanels.CurrentRow.Cells("NrParametri").FormattedValue.ToString) > 5 Then
                        If cmbPar6.Items.Count > 0 Then cmbPar6.SelectedIndex = 0
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
