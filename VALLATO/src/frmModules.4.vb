' Runs the module programming form's commands and keeps its address inputs within allowed ranges.
' programHandle runs the main device program through frmMainMDI, then enables and titles one
' channel group per tab and applies device-specific setup keyed on the code in the details form's
' lblUABC label. btnRead sends a command built from a fixed hex string to check devices in
' programming mode, and re-enables Program when that check succeeds. The key-press, checkbox,
' value-changed and timer handlers bound each channel's high and low address digits by the
' selected panel row's LimiteIndirizzo column and the chosen function. The other handlers close
' the result and description panels and start sub-device programming through
' goGrogramFromodulesInterface.
Partial Public Class frmModules

    Public Sub programHandle()
        frmMainMDI.details.touchBtnConfigChangeMem = False
        frmMainMDI.details.lblErrConfLine1442TCW.Visible = False
        frmMainMDI.details.lblErrConfLine2442TCW.Visible = False

        ' bNoUpdateButtonMsg stays True while goProgram runs and is cleared again right after it
        ' returns, whatever the result. Close, Program and Read are disabled so no second command
        ' can start meanwhile.
        frmMainMDI.bNoUpdateButtonMsg = True
        pBoxWait.Visible = True
        btnCloseFrame.Enabled = False
        btnProgram.Enabled = False
        lblBtnProgram.Visible = True
        btnRead.Enabled = False
        Dim bContinue As Boolean = frmMainMDI.goProgram()
        pBoxWait.Visible = False
        btnCloseFrame.Enabled = True
        btnRead.Enabled = True

        frmMainMDI.bNoUpdateButtonMsg = False
        ' When goProgram fails, Program is offered again at once. When it succeeds, Program stays
        ' disabled with its label shown, until a successful Read turns it back on.
        If bContinue = False Then

            btnProgram.Enabled = True
            lblBtnProgram.Visible = False
            Exit Sub
        Else
            btnProgram.Enabled = False
            lblBtnProgram.Visible = True
        End If

        ' numCh keeps the tab count for later calls to addDescription in the description buttons.
        Dim numberOfTabs As Integer = tabCtrl1.Controls.Count
        numCh = numberOfTabs
        grpCH1.Enabled = True
        grpCH2.Enabled = False
        grpCH3.Enabled = False
        grpCH4.Enabled = False
        grpCH5.Enabled = False
        grpCH6.Enabled = False
        grpCH7.Enabled = False
        grpCH8.Enabled = False
        tBoxCh1.Text = ""
        tBoxCh2.Text = ""
        tBoxCh3.Text = ""
        tBoxCh4.Text = ""
        tBoxCh5.Text = ""
        tBoxCh6.Text = ""
        tBoxCh7.Text = ""
        tBoxCh8.Text = ""

        grpCH1.Text = frmMainMDI.getLanguageText(35) & " 1"
        grpCH2.Text = ""
        grpCH3.Text = ""
        grpCH4.Text = ""
        grpCH5.Text = ""
        grpCH6.Text = ""
        grpCH7.Text = ""
        grpCH8.Text = ""
        ' Each block uses up one of the remaining tabs. With 3 tabs, groups 1 to 3 get titles and
        ' are enabled, while 4 to 8 stay blank and disabled. Group 1 is enabled even with no tabs,
        ' and tabs beyond eight have no group.
        numberOfTabs = numberOfTabs - 1
        If numberOfTabs > 0 Then
            grpCH2.Text = frmMainMDI.getLanguageText(35) & " 2"
            grpCH2.Enabled = True
            numberOfTabs = numberOfTabs - 1

        End If
        If numberOfTabs > 0 Then
            grpCH3.Text = frmMainMDI.getLanguageText(35) & " 3"
            grpCH3.Enabled = True
            numberOfTabs = numberOfTabs - 1

        End If
        If numberOfTabs > 0 Then
            grpCH4.Text = frmMainMDI.getLanguageText(35) & " 4"
            grpCH4.Enabled = True
            numberOfTabs = numberOfTabs - 1
        End If
        If numberOfTabs > 0 Then
            grpCH5.Text = frmMainMDI.getLanguageText(35) & " 5"
            grpCH5.Enabled = True
            numberOfTabs = numberOfTabs - 1
        End If
        If numberOfTabs > 0 Then
            grpCH6.Text = frmMainMDI.getLanguageText(35) & " 6"
            grpCH6.Enabled = True
            numberOfTabs = numberOfTabs - 1

        End If
        If numberOfTabs > 0 Then
            grpCH7.Text = frmMainMDI.getLanguageText(35) & " 7"
            grpCH7.Enabled = True
            numberOfTabs = numberOfTabs - 1
        End If
        If numberOfTabs > 0 Then
            grpCH8.Text = frmMainMDI.getLanguageText(35) & " 8"
            grpCH8.Enabled = True
            numberOfTabs = numberOfTabs - 1
        End If

        ' For these device codes, six tab pages and their function and address groups get language
        ' text, and the address digits of channels 2, 4 and 6 on the global form's modules
        ' instance are enabled.
        If frmMainMDI.details.lblUABC.Text = "8015" Or frmMainMDI.details.lblUABC.Text = "0413" Or frmMainMDI.details.lblUABC.Text = "0813" Or frmMainMDI.details.lblUABC.Text = "8409" Or frmMainMDI.details.lblUABC.Text = "8415" Or frmMainMDI.details.lblUABC.Text = "8C09" Then
            TabPage1.Text = frmMainMDI.getLanguageText(35) & " 1"
            TabPage2.Text = frmMainMDI.getLanguageText(35) & " 2"
            TabPage3.Text = frmMainMDI.getLanguageText(35) & " 3"
            TabPage4.Text = frmMainMDI.getLanguageText(35) & " 4"
            TabPage5.Text = frmMainMDI.getLanguageText(35) & " 5"
            TabPage6.Text = frmMainMDI.getLanguageText(35) & " 6"

            grpFunzioni1.Text = frmMainMDI.getLanguageText(28)
            grpAddress1.Text = frmMainMDI.getLanguageText(26)

            grpFunzioni2.Text = frmMainMDI.getLanguageText(28)
            grpAddress2.Text = frmMainMDI.getLanguageText(26)

            grpFunzioni3.Text = frmMainMDI.getLanguageText(28)
            grpAddress3.Text = frmMainMDI.getLanguageText(26)

            grpFunzioni4.Text = frmMainMDI.getLanguageText(28)
            grpAddress4.Text = frmMainMDI.getLanguageText(26)

            grpFunzioni5.Text = frmMainMDI.getLanguageText(28)
            grpAddress5.Text = frmMainMDI.getLanguageText(26)

            grpFunzioni6.Text = frmMainMDI.getLanguageText(28)
            grpAddress6.Text = frmMainMDI.getLanguageText(26)

            MyGlobalVariables.globalForm.modules.AddHCh2.Enabled = True
            MyGlobalVariables.globalForm.modules.AddLCh2.Enabled = True
            MyGlobalVariables.globalForm.modules.AddHCh4.Enabled = True
            MyGlobalVariables.globalForm.modules.AddLCh4.Enabled = True
            MyGlobalVariables.globalForm.modules.AddHCh6.Enabled = True
            MyGlobalVariables.globalForm.modules.AddLCh6.Enabled = True
        End If

        If frmMainMDI.details.lblUABC.Text = "0035" Or frmMainMDI.details.lblUABC.Text = "0036" Then
            frmMainMDI.details.init442TCW()
            frmMainMDI.details.initShutterParam442TCW()

        End If

        If frmMainMDI.details.lblUABC.Text = "0425" Or frmMainMDI.details.lblUABC.Text = "0424" Or frmMainMDI.details.lblUABC.Text = "0042" Or frmMainMDI.details.lblUABC.Text = "0043" Then
            frmMainMDI.DeviceImageTable.pnlImageABT4R2.Visible = False
            frmMainMDI.DeviceImageTable.Hide()
        End If

        If frmMainMDI.details.lblUABC.Text = "0032" Then
            frmMainMDI.details.pnlThermoParam1.Visible = True
            frmMainMDI.details.pnlThermoParam2.Visible = True
            frmMainMDI.details.Panel6.Visible = False
            frmMainMDI.details.Panel5.Visible = False
            frmMainMDI.details.pnlABTMHSOparameters.Visible = False
        End If

        If frmMainMDI.details.lblUABC.Text = "0033" Then
            frmMainMDI.details.cmbIotEcoTAPosition.SelectedIndex = 0
        End If

        btnThermoIotPageOptionsPageEntry.Enabled = True
        programSubDevABT4R2 = False
        ' The form height is cut to 345 and its width kept, and both result panels are hidden, so
        ' the form goes back to its compact layout after programming.
        Me.Size = New System.Drawing.Size(Size.Width, 345)
        Me.Refresh()
        grpEsitoPrg.Visible = False
        grpProgrammazione.Visible = False

        frmMainMDI.setDefaultvalues()

        ' loadMode is 1 only for code 8412 and 0 for every other code, so a value left from a
        ' previous device never carries over.
        If frmMainMDI.details.lblUABC.Text = "8412" Then
            MyGlobalVariables.globalForm.modules.loadMode = 1
        Else
            MyGlobalVariables.globalForm.modules.loadMode = 0
        End If

        ' Sub-device programming starts on its own only for codes 0030 or 0047, when lblFunzioni
        ' shows 4 and the routine page entry is disabled. actualDeviceUid is read as hex. Any
        ' exception from the parse or the call is caught here, so programHandle still returns
        ' normally.
        If (frmMainMDI.details.lblUABC.Text = "0030" Or frmMainMDI.details.lblUABC.Text = "0047") And frmMainMDI.details.lblFunzioni.Text = "4" And frmMainMDI.modules.btnRoutinePageEntry.Enabled = False Then
            Try
                goGrogramFromodulesInterface.callGoProgram(Integer.Parse(frmMainMDI.actualDeviceUid, System.Globalization.NumberStyles.AllowHexSpecifier), Nothing, Me, Nothing, 0)
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmMainMDI.bNoUpdateButtonMsg = True
        pBoxWait.Visible = True
        btnCloseFrame.Enabled = False
        ' The Program button's earlier state is saved so that a failed check can put it back as it
        ' was.
        Dim programStatus As Boolean = btnProgram.Enabled
        btnProgram.Enabled = False
        lblBtnProgram.Visible = True
        btnRead.Enabled = False
        ' With connectType 1 the output buffer is cleared first, so only this command gets sent.
        If frmMainMDI.connectType = 1 Then
            frmMainMDI.clearOutBuffer()
        End If

        ' The text must be uppercase hex pairs with exactly one space between them, because the
        ' loop reads two characters and then skips the third.
        Dim strDaInviare As String = "68 07 FF 00 F0 89 FC EC"

        Dim bCar1, bCar2 As Byte
        Dim i As Integer
        Dim n As Integer

        Dim msgToSend(15) As Byte

        n = Len(strDaInviare)

        ' The loop takes i = 1, 4, 7 ... 22, so i \ 3 fills bytes 0 to 7 and leaves the rest of
        ' the 16-byte buffer at zero. Example pair "A3": 'A' is 65 - 48 = 17, minus 7 gives 10,
        ' times 16 gives 160; '3' gives 3; the sum is 163, and Not turns it into 92.
        For i = 1 To n Step 3

            bCar1 = Asc(Mid(strDaInviare, i, 1)) - 48
            If bCar1 > 9 Then bCar1 = bCar1 - 7
            bCar1 = bCar1 * 16

            bCar2 = Asc(Mid(strDaInviare, i + 1, 1)) - 48

            If bCar2 > 9 Then bCar2 = bCar2 - 7

            bCar1 = bCar1 + bCar2

            bCar1 = Not bCar1
            msgToSend(i \ 3) = bCar1
        Next i

        ' chkDevicesInProgMode gets the inverted bytes and the readable text of the same command.
        Dim bContinue As Boolean = frmMainMDI.chkDevicesInProgMode(msgToSend, strDaInviare)

        pBoxWait.Visible = False
        btnCloseFrame.Enabled = True
        btnRead.Enabled = True

        frmMainMDI.bNoUpdateButtonMsg = False
        ' On failure a warning is shown and Program returns to its saved state. On success Program
        ' is enabled, which is the way to program again after programHandle disabled it.
        If bContinue = False Then
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(31), frmMainMDI.getLanguageText(71), My.Resources.iAlert)
            btnProgram.Enabled = programStatus
            lblBtnProgram.Visible = Not programStatus
            Exit Sub
        Else
            btnProgram.Enabled = True
            lblBtnProgram.Visible = False
        End If

    End Sub

    Private Sub AddHCh1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim currentControl As NumericUpDown = CType(sender, NumericUpDown)
        ' The check uses UCase, so lowercase a to f count as hex digits too. Any other key goes
        ' through to the control's normal handling.
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or (UCase(e.KeyChar) >= "A" And UCase(e.KeyChar) <= "F") Then

            ' A single hex key press replaces the whole value with 0–15, and Handled stops the
            ' typed character from being inserted as text. The NumericUpDown rejects a value
            ' outside Minimum..Maximum with ArgumentOutOfRangeException, so the digit is clamped to
            ' the current range.
            currentControl.Value = Math.Max(currentControl.Minimum, Math.Min(currentControl.Maximum, CDec(Integer.Parse(e.KeyChar, Globalization.NumberStyles.AllowHexSpecifier))))
            e.Handled = True
        End If
    End Sub

    Private Sub AddLCh1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Dim currentControl As NumericUpDown = CType(sender, NumericUpDown)

        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or (UCase(e.KeyChar) >= "A" And UCase(e.KeyChar) <= "F") Then

            ' The clamping matches the high-digit handler. Typing "C" while Maximum is 3 sets the
            ' value to 3, not 12.
            currentControl.Value = Math.Max(currentControl.Minimum, Math.Min(currentControl.Maximum, CDec(Integer.Parse(e.KeyChar, Globalization.NumberStyles.AllowHexSpecifier))))
            e.Handled = True
        End If

    End Sub

    Private Sub chkBroadCh1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim currentIndex = -1
        Dim currentControl As CheckBox = sender

        ' chkBroadColl and addHColl are 1-based and share positions, so the checkbox found by name
        ' at index i controls the high digit at the same index.
        For i As Integer = 1 To chkBroadColl.Count
            Dim cb As CheckBox = chkBroadColl(i)
            If currentControl.Name = cb.Name Then
                currentIndex = i
            End If
        Next i

        Dim currentNumericUpDown As NumericUpDown = addHColl(currentIndex)

        If currentControl.Checked Then
            currentNumericUpDown.Value = Math.Min(CDec(15), currentNumericUpDown.Maximum)
            ' The value is 15, or Maximum if that is lower. Increment 0 makes the spin arrows leave
            ' it there. Unchecking restores the step but leaves the value where it was pinned.
            currentNumericUpDown.Increment = 0
        Else
            currentNumericUpDown.Increment = 1
        End If

    End Sub

    Private Sub AddHCh8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' bLoaded stops changes made while the form loads from reshaping the low digit ranges.
        If Not bLoaded Then Exit Sub


        Dim currentIndex = -1
        Dim currentControl As NumericUpDown = sender

        For i As Integer = 1 To addHColl.Count
            Dim cb As NumericUpDown = addHColl(i)
            If cb.Name = currentControl.Name Then
                currentIndex = i
            End If
        Next i
        ' The warning label's AccessibleDescription holds the text "True" or "False". It is "True"
        ' only when the high digit is 15 and frmMainMDI.selectedType is "0E".
        Dim currentWarningLabel As Label = lblWarningColl(currentIndex)
        currentWarningLabel.AccessibleDescription = ((currentControl.Value = 15) And (frmMainMDI.selectedType = "0E")).ToString
        Dim currentNumericUpDown As NumericUpDown = addLColl(currentIndex)
        ' With LimiteIndirizzo 1 the high and low digits rule each other out. A high digit of 2
        ' locks the low digit to 0, and a high digit of 0 opens the low digit to 1..15, moving a 0
        ' up to 1. Other limits leave the low range unchanged here.
        Select Case CInt(dgwPanels.CurrentRow.Cells("LimiteIndirizzo").Value)
            Case 1
                If currentControl.Value > 0 Then
                    ' Maximum is lowered before Minimum. NumericUpDown pulls Minimum down with
                    ' Maximum when Maximum drops below it, and pushes Maximum up with Minimum on
                    ' the way back, so each order works from either starting range.
                    currentNumericUpDown.Maximum = 0
                    currentNumericUpDown.Minimum = 0

                    If currentNumericUpDown.Value <> 0 Then
                        currentNumericUpDown.Value = 0
                    End If
                Else
                    currentNumericUpDown.Minimum = 1
                    currentNumericUpDown.Maximum = 15

                    If currentNumericUpDown.Value = 0 Then
                        currentNumericUpDown.Value = 1
                    End If
                End If
        End Select
    End Sub

    Private Sub grpEsitoPrg_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.grpEsitoPrg.Visible = False
    End Sub

    Public Sub loadTooltips()
        moduliToolTip.ToolTipTitle = frmMainMDI.getLanguageText(76)
        moduliToolTip.SetToolTip(btnCloseFrame, frmMainMDI.getLanguageText(72))
        moduliToolTip.SetToolTip(btnRead, frmMainMDI.getLanguageText(73))
        moduliToolTip.SetToolTip(btnProgram, frmMainMDI.getLanguageText(74))
        moduliToolTip.SetToolTip(lblEsitoPrg, frmMainMDI.getLanguageText(75))
    End Sub

    Private Sub btnNoDescr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' numCh holds the tab count set by the last programHandle. Here addDescription gets False,
        ' and the add button passes True.
        frmMainMDI.addDescription(numCh, False)
        Dim Address As String = dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
        grpDescr.Visible = False
        grpProgrammazione.Visible = False
        grpEsitoPrg.Visible = False
    End Sub

    Private Sub btnAddDescr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The result labels are recoloured before the panels close, so the next time they show
        ' they have this colour.
        frmMainMDI.addDescription(numCh, True)

        lblPrgSuccesful.ForeColor = Color.Yellow
        lblPrgSuccesful2.ForeColor = Color.Yellow
        lblQuestionPrgNext.ForeColor = Color.Beige

        Dim Address As String = dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
        grpDescr.Visible = False
        grpProgrammazione.Visible = False
        grpEsitoPrg.Visible = False
    End Sub

    Private Sub btnAbortPrgSubDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        grpProgrammazione.Visible = False
        grpProgNext.Visible = False
        grpEsitoPrg.Visible = False
        ' txbUid is set back to the "----" placeholder and the sub-index box is hidden, which ends
        ' any pending sub-device entry.
        frmMainMDI.details.txbUid.Text = "----"
        frmMainMDI.details.txbSubIdx.Visible = False
    End Sub

    Public Sub closeGrpProgNext()
        grpProgNext.Visible = False
        frmMainMDI.details.txbSubIdx.Visible = False
    End Sub

    ''' <summary>
    ''' The last argument is 1 here and 0 in the automatic call from programHandle. The
    ''' programSubDevABT4R2 flag set below is cleared again by programHandle.
    ''' </summary>
    Private Sub btnPrgSubDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgSubDevice.Click

        goGrogramFromodulesInterface.callGoProgram(Integer.Parse(frmMainMDI.actualDeviceUid, System.Globalization.NumberStyles.AllowHexSpecifier), Nothing, Me, Nothing, 1)
        programSubDevABT4R2 = True
        frmMainMDI.details.txbUid.Enabled = True
    End Sub

    Public Sub returnUidGoProgramStatusForMultidevice(ByVal result As Integer)
        ' Result 0 changes the result panel's colours and texts, and result 1 closes the
        ' next-program panel. Any other value leaves the form as it is.
        If result = 0 Then

            lblPrgSuccesful.ForeColor = Color.Beige
            lblPrgSuccesful2.Visible = False
            lblQuestionPrgNext.ForeColor = Color.Beige

            lblPrgSuccesful.Text = MyGlobalVariables.globalForm.getLanguageText(547)
            lblQuestionPrgNext.Text = MyGlobalVariables.globalForm.getLanguageText(548)
        ElseIf result = 1 Then
            grpProgNext.Visible = False
        End If
    End Sub

    Private Sub tmrCheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Ranges are recomputed only while the programming panel is visible and Program is
        ' enabled. A function list that is dropped down is left alone so its choices do not shift
        ' during selection.
        If Not grpProgrammazione.Visible Or Not btnProgram.Enabled Then Return
        If cmbFunzioneCh1.DroppedDown Then Return

        ' LimiteIndirizzo 3 takes its ranges from the function and from the value in cmbParam2Ch1.
        ' Limit 1 leaves the ranges set by the high-digit handler, and every other limit allows
        ' 0..15 on both digits.
        Select Case CInt(dgwPanels.CurrentRow.Cells("LimiteIndirizzo").Value)
            Case 3
                Dim currFunz As Integer = Integer.Parse(cmbFunzioneCh1.SelectedValue.ToString())
                Dim currParam1 As Integer

                Select Case currFunz
                    Case 1
                        cmbParam1Ch1.Enabled = False
                        cmbParam2Ch1.Enabled = False
                        AddHCh1.Minimum = 0
                        AddHCh1.Maximum = 0
                        AddLCh1.Minimum = 1
                        AddLCh1.Maximum = 3
                    Case 2
                        cmbParam1Ch1.Enabled = True
                        cmbParam2Ch1.Enabled = False
                        AddHCh1.Minimum = 0
                        AddHCh1.Maximum = 3
                        AddLCh1.Minimum = 1
                        AddLCh1.Maximum = 15
                    Case 3
                        cmbParam1Ch1.Enabled = True
                        cmbParam2Ch1.Enabled = True
                        ' While cmbParam2Ch1 is dropped down, the digit ranges from the previous
                        ' tick stay in place.
                        If Not cmbParam2Ch1.DroppedDown Then
                            currParam1 = CType(cmbParam2Ch1.SelectedValue, Integer)
                            Select Case currParam1
                                Case 0
                                    AddHCh1.Minimum = 0
                                    AddHCh1.Maximum = 0
                                    AddLCh1.Minimum = 1
                                    AddLCh1.Maximum = 8
                                ' Values 1 and 2 mirror each other. With value 1, a high digit of
                                ' 1 allows low 1..2 and a high digit of 0 allows 1..4. With value
                                ' 2, a high digit of 0 gives 1..2 and 1 gives 1..4.
                                Case 1
                                    AddHCh1.Minimum = 0
                                    AddHCh1.Maximum = 1
                                    AddLCh1.Minimum = 1
                                    If AddHCh1.Value = 1 Then
                                        AddLCh1.Maximum = 2
                                    Else
                                        AddLCh1.Maximum = 4
                                    End If

                                Case 2
                                    AddHCh1.Minimum = 0
                                    AddHCh1.Maximum = 1
                                    AddLCh1.Minimum = 1
                                    If AddHCh1.Value = 0 Then
                                        AddLCh1.Maximum = 2
                                    Else
                                        AddLCh1.Maximum = 4
                                    End If

                                Case 3
                                    AddHCh1.Minimum = 0
                                    AddHCh1.Maximum = 2
                                    AddLCh1.Minimum = 1
                                    AddLCh1.Maximum = 2
                            End Select
                        End If

                End Select
            Case 1

            Case Else
                AddHCh1.Minimum = 0
                AddHCh1.Maximum = 15
                AddLCh1.Minimum = 0
                AddLCh1.Maximum = 15

        End Select

        ' Current values are pulled inside the new limits. For example, function 3 with value 1
        ' and high digit 1 turns a low digit of 4 into 2.
        If AddHCh1.Value > AddHCh1.Maximum Then AddHCh1.Value = AddHCh1.Maximum
        If AddHCh1.Value < AddHCh1.Minimum Then AddHCh1.Value = AddHCh1.Minimum
        If AddLCh1.Value > AddLCh1.Maximum Then AddLCh1.Value = AddLCh1.Maximum
        If AddLCh1.Value < AddLCh1.Minimum Then AddLCh1.Value = AddLCh1.Minimum

    End Sub
End Class
