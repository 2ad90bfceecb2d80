' Drives reading and programming of a bus device through the main MDI form, and keeps the
' per-channel address and function controls consistent with the device that was programmed.
' btnRead_Click searches the bus for a device in programming mode and, if one is found, enables
' Program. programHandle runs the programming call, then resets the channel groups according to
' the tab count and to device-specific codes in frmMainMDI.details.lblUABC. Channel-indexed
' handlers share parallel 1-based collections (chkBroadColl, addHColl, addLColl, lblWarningColl)
' and look up a sender's position by control name. A timer and a cross-thread callback apply
' address ranges for channel 1 and report sub-device programming results.
Partial Public Class frmModules
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Locks the form's buttons while frmMainMDI.goProgram runs on this thread, then unlocks them;
    ''' on success it rebuilds the channel groups and device-specific panels, and sets numCh for the
    ''' description buttons.
    ''' </summary>
    Public Sub programHandle()
        frmMainMDI.details.touchBtnConfigChangeMem = False
        frmMainMDI.details.lblErrConfLine1442TCW.Visible = False
        frmMainMDI.details.lblErrConfLine2442TCW.Visible = False
        ' Held True only for the duration of the programming call and cleared again just after it
        ' returns.
        frmMainMDI.bNoUpdateButtonMsg = True
        pBoxWait.Visible = True
        btnCloseFrame.Enabled = False
        btnProgram.Enabled = False
        lblBtnProgram.Visible = True
        btnRead.Enabled = False
        Dim res As Boolean = frmMainMDI.goProgram()
        pBoxWait.Visible = False
        btnCloseFrame.Enabled = True
        btnRead.Enabled = True
        frmMainMDI.bNoUpdateButtonMsg = False
        If Not res Then    'ritorna letto
            btnProgram.Enabled = True
            lblBtnProgram.Visible = False
        Else
            ' After a successful program, Program stays disabled, so another Read through
            ' btnRead_Click must succeed before the next programming.
            btnProgram.Enabled = False
            lblBtnProgram.Visible = True
            ' Each If below enables one more group and decrements n, so the enabled groups are
            ' grpCH1 through grpCH(min(n, 8)); e.g. with 3 tabs, grpCH2 is enabled (n=2), grpCH3
            ' is enabled (n=1), and the remaining checks fail. grpCH1 is enabled even when n is 0
            ' or 1.
            Dim n As Integer = tabCtrl1.Controls.Count
            numCh = n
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
            grpCH1.Text = frmMainMDI.getLanguageText(35, 255) & " 1"
            grpCH2.Text = ""
            grpCH3.Text = ""
            grpCH4.Text = ""
            grpCH5.Text = ""
            grpCH6.Text = ""
            grpCH7.Text = ""
            grpCH8.Text = ""
            If n > 1 Then
                grpCH2.Text = frmMainMDI.getLanguageText(35, 255) & " 2"
                grpCH2.Enabled = True
                n -= 1
            End If
            If n > 1 Then
                grpCH3.Text = frmMainMDI.getLanguageText(35, 255) & " 3"
                grpCH3.Enabled = True
                n -= 1
            End If
            If n > 1 Then
                grpCH4.Text = frmMainMDI.getLanguageText(35, 255) & " 4"
                grpCH4.Enabled = True
                n -= 1
            End If
            If n > 1 Then
                grpCH5.Text = frmMainMDI.getLanguageText(35, 255) & " 5"
                grpCH5.Enabled = True
                n -= 1
            End If
            If n > 1 Then
                grpCH6.Text = frmMainMDI.getLanguageText(35, 255) & " 6"
                grpCH6.Enabled = True
                n -= 1
            End If
            If n > 1 Then
                grpCH7.Text = frmMainMDI.getLanguageText(35, 255) & " 7"
                grpCH7.Enabled = True
                n -= 1
            End If
            If n > 1 Then
                grpCH8.Text = frmMainMDI.getLanguageText(35, 255) & " 8"
                grpCH8.Enabled = True
                n -= 1
            End If
            ' For these three codes, six tab and group captions are relabelled, and the
            ' even-channel address spinners are enabled through globalForm.modules rather than Me.
            If frmMainMDI.details.lblUABC.Text = "8015" Or frmMainMDI.details.lblUABC.Text = "0413" Or frmMainMDI.details.lblUABC.Text = "8409" Then
                TabPage1.Text = frmMainMDI.getLanguageText(35, 255) & " 1"
                TabPage2.Text = frmMainMDI.getLanguageText(35, 255) & " 2"
                TabPage3.Text = frmMainMDI.getLanguageText(35, 255) & " 3"
                TabPage4.Text = frmMainMDI.getLanguageText(35, 255) & " 4"
                TabPage5.Text = frmMainMDI.getLanguageText(35, 255) & " 5"
                TabPage6.Text = frmMainMDI.getLanguageText(35, 255) & " 6"
                grpFunzioni1.Text = frmMainMDI.getLanguageText(28, 255)
                grpAddress1.Text = frmMainMDI.getLanguageText(26, 255)
                grpFunzioni2.Text = frmMainMDI.getLanguageText(28, 255)
                grpAddress2.Text = frmMainMDI.getLanguageText(26, 255)
                grpFunzioni3.Text = frmMainMDI.getLanguageText(28, 255)
                grpAddress3.Text = frmMainMDI.getLanguageText(26, 255)
                grpFunzioni4.Text = frmMainMDI.getLanguageText(28, 255)
                grpAddress4.Text = frmMainMDI.getLanguageText(26, 255)
                grpFunzioni5.Text = frmMainMDI.getLanguageText(28, 255)
                grpAddress5.Text = frmMainMDI.getLanguageText(26, 255)
                grpFunzioni6.Text = frmMainMDI.getLanguageText(28, 255)
                grpAddress6.Text = frmMainMDI.getLanguageText(26, 255)
                globalForm.modules.AddHCh2.Enabled = True
                globalForm.modules.AddLCh2.Enabled = True
                globalForm.modules.AddHCh4.Enabled = True
                globalForm.modules.AddLCh4.Enabled = True
                globalForm.modules.AddHCh6.Enabled = True
                globalForm.modules.AddLCh6.Enabled = True
            End If
            If frmMainMDI.details.lblUABC.Text = "0035" Or frmMainMDI.details.lblUABC.Text = "0036" Then
                'dipositivi 442TCW
                frmMainMDI.details.init442TCW()
                frmMainMDI.details.initShutterParam442TCW()
            End If
            If frmMainMDI.details.lblUABC.Text = "0425" Or frmMainMDI.details.lblUABC.Text = "0424" Or frmMainMDI.details.lblUABC.Text = "0042" Or frmMainMDI.details.lblUABC.Text = "0043" Then
                'dipositivi ABT4R2_0425   ABT4R2    0424   ABT4R2FC_0042   ABT4R2FC_0043
                frmMainMDI.DeviceImageTable.pnlImageABT4R2.Visible = False
                frmMainMDI.DeviceImageTable.Hide()
            End If
            If frmMainMDI.details.lblUABC.Text = "0032" Then    'attuatore termoelettrico
                frmMainMDI.details.pnlThermoParam1.Visible = True
                frmMainMDI.details.pnlThermoParam2.Visible = True
                frmMainMDI.details.Panel6.Visible = False
                frmMainMDI.details.Panel5.Visible = False
                frmMainMDI.details.pnlABTMHSOparameters.Visible = False
            End If
            If frmMainMDI.details.lblUABC.Text = "0033" Then    'IOT-EcoTactile
                frmMainMDI.details.cmbIotEcoTAPosition.SelectedIndex = 0
            End If
            btnThermoIotPageOptionsPageEntry.Enabled = True
            programSubDevABT4R2 = False
            ' The form shrinks to a height of 345, and the programming and result groups are
            ' hidden until a later step shows them.
            Me.Size = New Size(Me.Size.Width, 345)
            Me.Refresh()
            grpEsitoPrg.Visible = False
            grpProgrammazione.Visible = False
            frmMainMDI.setDefaultvalues()

            'se è termoelettrico sostituisce 0 (standalone) con 1 (foll.master)
            If frmMainMDI.details.lblUABC.Text = "8412" Then
                globalForm.modules.loadMode = 1
            Else
                globalForm.modules.loadMode = 0
            End If
            '' Per ABT4INT4TE non leggo il firmware
            If frmMainMDI.details.lblUABC.Text = "0030" And frmMainMDI.details.lblFunzioni.Text = "4" And frmMainMDI.modules.btnRoutinePageEntry.Enabled = False Then ' ritorna letto
                ' actualDeviceUid is parsed as hexadecimal; any exception from the parse or the
                ' call is discarded, so the programming outcome already shown stands.
                Try
                    goGrogramFromodulesInterface.callGoProgram(Integer.Parse(frmMainMDI.actualDeviceUid, System.Globalization.NumberStyles.AllowHexSpecifier), Nothing, Me, Nothing, goProgramModeEnum.readconfig)
                Catch
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Searches the bus for a device in programming mode that matches a byte mask, and enables
    ''' Program only on a match; on failure the Program button goes back to the state it had before
    ''' the click.
    ''' </summary>
    Private Sub btnRead_Click(sender As System.Object, e As System.EventArgs) Handles btnRead.Click
        Dim tmpAddr(15) As Byte, tmpByte As Byte, strMask As String, i As Integer, tmpValue As Byte, res As Boolean, actvTmpBtnProgramState As Boolean

        frmMainMDI.bNoUpdateButtonMsg = True
        pBoxWait.Visible = True
        btnCloseFrame.Enabled = False
        ' Saved so that a failed search does not enable Program when it was disabled before.
        actvTmpBtnProgramState = btnProgram.Enabled
        btnProgram.Enabled = False
        lblBtnProgram.Visible = True
        btnRead.Enabled = False
        ' The output buffer is cleared only for connection type 1, so no leftover output is sent
        ' ahead of the search.
        If frmMainMDI.connectType = 1 Then frmMainMDI.clearOutBuffer()
        'cerco device in progmode sul bus, e ritorno il suo indirizzo
        strMask = "68 07 FF 00 F0 89 FC EC" 'cerca device in progmode in alcuni tipi specifici, confrontando la maschera
        ' The mask must be pairs of uppercase hex digits separated by one character; i steps 1, 4,
        ' 7, … and each pass converts the pair starting at i. Digits map through Asc minus 48, and
        ' letters lose a further 7, so "A" gives 65-48-7 = 10.
        For i = 1 To Len(strMask) Step 3
            tmpByte = (Asc(Mid(strMask, i, 1)) - 48)
            If tmpByte > 9 Then tmpByte -= 7
            tmpByte *= 16
            tmpValue = (Asc(Mid(strMask, i + 1, 1)) - 48)
            If tmpValue > 9 Then tmpValue -= 7
            tmpByte += tmpValue
            ' i \ 3 turns positions 1, 4, 7 into indexes 0, 1, 2, and each byte is stored
            ' bitwise-inverted; e.g. a pair "3C" gives 3*16+12 = 60 and is stored as 195. Entries
            ' beyond the pairs in the mask stay 0.
            tmpAddr(i \ 3) = Not tmpByte
        Next i
        ' Receives both the inverted bytes and the original mask text.
        res = frmMainMDI.chkDevicesInProgMode(tmpAddr, strMask)     'controlla modulo ha lo stesso indirizzo letto sul bus IN programmazione
        pBoxWait.Visible = False
        btnCloseFrame.Enabled = True
        btnRead.Enabled = True
        frmMainMDI.bNoUpdateButtonMsg = False
        If Not res Then
            ' A warning message is shown, and Program and its hint label return to their pre-click
            ' states.
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(31, 255), frmMainMDI.getLanguageText(71, 255), My.Resources.iAlert, False, False)
            btnProgram.Enabled = actvTmpBtnProgramState
            lblBtnProgram.Visible = Not actvTmpBtnProgramState
        Else
            btnProgram.Enabled = True
            lblBtnProgram.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A hex-digit key replaces the spinner's value with that one digit instead of appending it,
    ''' clamped to the spinner's range; e.g. "c" with Maximum 3 sets 3. Other keys are left to the
    ''' control's default handling.
    ''' </summary>
    Private Sub AddHCh1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles AddHCh1.KeyPress, AddHCh2.KeyPress, AddHCh3.KeyPress, AddHCh4.KeyPress, AddHCh5.KeyPress, AddHCh6.KeyPress, AddHCh7.KeyPress, AddHCh8.KeyPress
        Dim domain As NumericUpDown
        domain = DirectCast(sender, NumericUpDown)

        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or (UCase(e.KeyChar) >= "A" And UCase(e.KeyChar) <= "F") Then
            ' Integer.Parse with AllowHexSpecifier accepts either letter case, so "c" and "C" both
            ' give 12.
            domain.Value = Math.Min(Math.Max(CDec(Integer.Parse(Convert.ToString(e.KeyChar), System.Globalization.NumberStyles.AllowHexSpecifier)), domain.Minimum), domain.Maximum)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same single-digit replacement as the high-digit handler, applied to the low-digit spinners.
    ''' </summary>
    Private Sub AddLCh1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles AddLCh1.KeyPress, AddLCh2.KeyPress, AddLCh3.KeyPress, AddLCh4.KeyPress, AddLCh5.KeyPress, AddLCh6.KeyPress, AddLCh7.KeyPress, AddLCh8.KeyPress
        Dim domain As NumericUpDown
        domain = DirectCast(sender, NumericUpDown)

        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or (UCase(e.KeyChar) >= "A" And UCase(e.KeyChar) <= "F") Then
            domain.Value = Math.Min(Math.Max(CDec(Integer.Parse(Convert.ToString(e.KeyChar), System.Globalization.NumberStyles.AllowHexSpecifier)), domain.Minimum), domain.Maximum)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The checkbox's 1-based position in chkBroadColl selects the high-digit spinner at the same
    ''' position in addHColl, so the two collections must list the channels in the same order and
    ''' contain the sender.
    ''' </summary>
    Private Sub chkBroadCh1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBroadCh8.CheckedChanged, chkBroadCh7.CheckedChanged, chkBroadCh6.CheckedChanged, chkBroadCh5.CheckedChanged, chkBroadCh4.CheckedChanged, chkBroadCh3.CheckedChanged, chkBroadCh2.CheckedChanged, chkBroadCh1.CheckedChanged
        Dim idx As Integer = -1, i As Integer, domain As NumericUpDown, localCheckBox, localChkBox2 As CheckBox

        localChkBox2 = DirectCast(sender, CheckBox)
        For i = 1 To chkBroadColl.Count Step 1
            localCheckBox = DirectCast(chkBroadColl.Item(i), CheckBox)
            If localChkBox2.Name = localCheckBox.Name Then
                idx = i
            End If
        Next
        domain = DirectCast(addHColl.Item(idx), NumericUpDown)
        If localChkBox2.Checked Then
            ' When checked, the high digit is pinned to 15, or to Maximum if that is lower. An
            ' Increment of 0 makes the spin arrows leave it there. Unchecking restores a step of 1
            ' but leaves the value where it was pinned.
            domain.Value = Math.Min(CDec(15), domain.Maximum)
            domain.Increment = 0
        Else
            domain.Increment = 1
        End If
    End Sub

    ''' <summary>
    ''' Ignored until bLoaded is set; it finds the channel index by name in addHColl and uses it for
    ''' the matching warning label and low-digit spinner.
    ''' </summary>
    Private Sub AddHCh8_ValueChanged(sender As Object, e As EventArgs) Handles AddHCh8.ValueChanged, AddHCh7.ValueChanged, AddHCh6.ValueChanged, AddHCh5.ValueChanged, AddHCh4.ValueChanged, AddHCh3.ValueChanged, AddHCh2.ValueChanged, AddHCh1.ValueChanged
        Dim idx As Integer = -1, i As Integer, domain, domain2 As NumericUpDown, lblWarningLocal As Label, actvCh As Integer
        If Not bLoaded Then Exit Sub
        domain = DirectCast(sender, NumericUpDown)
        For i = 1 To addHColl.Count Step 1
            domain2 = DirectCast(addHColl.Item(i), NumericUpDown)
            If domain2.Name = domain.Name Then idx = i
        Next i
        lblWarningLocal = DirectCast(lblWarningColl.Item(idx), Label)
        ' The flag is stored as text: "True" when the high digit is 15 and the selected type is
        ' 0E, otherwise "False".
        lblWarningLocal.AccessibleDescription = CStr(domain.Value = 15 And frmMainMDI.selectedType = "0E")

        domain2 = DirectCast(addLColl.Item(idx), NumericUpDown)
        ' LimiteIndirizzo comes from the current panel row, so a row must be selected; only value
        ' 1 constrains the low digit here.
        actvCh = dgwPanels.CurrentRow.Cells("LimiteIndirizzo").Value '1=8idx   0=5ind
        If actvCh = 1 Then
            ' With LimiteIndirizzo 1, a non-zero high digit pins the low digit to 0, and a high
            ' digit of 0 allows 1–15; e.g. high 2 forces low 0, and moving high back to 0 turns
            ' that low 0 into 1.
            If domain.Value > 0 Then
                domain2.Maximum = 0
                domain2.Minimum = 0
                If domain2.Value <> 0 Then domain2.Value = 0
            Else
                domain2.Minimum = 1
                domain2.Maximum = 15
                If domain2.Value = 0 Then domain2.Value = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' A click on the result group, its picture or its label dismisses the result group.
    ''' </summary>
    Private Sub grpEsitoPrg_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles grpEsitoPrg.MouseClick, pBoxEsito.MouseClick, lblEsitoPrg.MouseClick
        grpEsitoPrg.Visible = False
    End Sub

    ''' <summary>
    ''' Sets the tooltip title and the texts for the close, read, program and result controls from
    ''' language text ids.
    ''' </summary>
    Public Sub loadTooltips()
        moduliToolTip.ToolTipTitle = frmMainMDI.getLanguageText(76, 255)
        moduliToolTip.SetToolTip(Me.btnCloseFrame, frmMainMDI.getLanguageText(72, 255))
        moduliToolTip.SetToolTip(Me.btnRead, frmMainMDI.getLanguageText(73, 255))
        moduliToolTip.SetToolTip(Me.btnProgram, frmMainMDI.getLanguageText(74, 255))
        moduliToolTip.SetToolTip(Me.lblEsitoPrg, frmMainMDI.getLanguageText(75, 255))
    End Sub

    ''' <summary>
    ''' Calls addDescription with the channel count from the last successful programHandle and
    ''' False, then hides the description, programming and result groups.
    ''' </summary>
    Private Sub btnNoDescr_Click(sender As System.Object, e As System.EventArgs) Handles btnNoDescr.Click
        Dim stringaPrg2 As String
        frmMainMDI.addDescription(numCh, False)
        stringaPrg2 = dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
        grpDescr.Visible = False
        grpProgrammazione.Visible = False
        grpEsitoPrg.Visible = False
    End Sub

    ''' <summary>
    ''' Like btnNoDescr_Click but passes True, and recolors the result labels yellow and beige
    ''' before hiding the groups.
    ''' </summary>
    Private Sub btnAddDescr_Click(sender As System.Object, e As System.EventArgs) Handles btnAddDescr.Click
        Dim stringaPrg2 As String
        frmMainMDI.addDescription(numCh, True)
        lblPrgSuccesful.ForeColor = Color.Yellow
        lblPrgSuccesful2.ForeColor = Color.Yellow
        lblQuestionPrgNext.ForeColor = Color.Beige
        stringaPrg2 = dgwPanels.CurrentRow.Cells("CodAVEBusHex").FormattedValue.ToString
        grpDescr.Visible = False
        grpProgrammazione.Visible = False
        grpEsitoPrg.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels sub-device programming: hides all three groups and resets the UID box to "----".
    ''' </summary>
    Private Sub btnAbortPrgSubDevice_Click(sender As Object, e As EventArgs) Handles btnAbortPrgSubDevice.Click
        grpProgrammazione.Visible = False
        grpProgNext.Visible = False
        grpEsitoPrg.Visible = False
        frmMainMDI.details.txbUid.Text = "----"
        frmMainMDI.details.txbSubIdx.Visible = False
    End Sub

    ''' <summary>
    ''' Does only part of the abort: grpProgrammazione, grpEsitoPrg and the UID text are left as
    ''' they are.
    ''' </summary>
    Sub closeGrpProgNext()
        grpProgNext.Visible = False
        frmMainMDI.details.txbSubIdx.Visible = False
    End Sub

    Private Sub btnPrgSubDevice_Click(sender As Object, e As EventArgs) Handles btnPrgSubDevice.Click
        ' The UID text must parse as hexadecimal, because any exception from the parse is not
        ' caught here.
        goGrogramFromodulesInterface.callGoProgram(Integer.Parse(frmMainMDI.actualDeviceUid, System.Globalization.NumberStyles.AllowHexSpecifier), Nothing, Me, Nothing, goProgramModeEnum.writeconfigsubdevice)
        ' programSubDevABT4R2 is set to True after the request is issued; programHandle resets it
        ' to False after a successful program.
        programSubDevABT4R2 = True
        frmMainMDI.details.txbUid.Enabled = True
    End Sub

    ' Return UID GOProgram result with BroadCast
    Public Sub returnUidGoProgramStatusForMultidevice(ByVal result As Integer)
        ' The go-program thread hands its result to the window's thread.
        If InvokeRequired Then
            ' BeginInvoke queues the call and returns, so the caller does not wait for the labels
            ' to update.
            BeginInvoke(New Action(Of Integer)(AddressOf returnUidGoProgramStatusForMultidevice), result)
            Exit Sub
        End If
        ' Only Ok and UIDOutOfRange change the form; any other result leaves it as it is.
        If result = goProgramErrorEnum.Ok Then
            lblPrgSuccesful.ForeColor = Color.Beige
            lblPrgSuccesful2.Visible = False
            lblQuestionPrgNext.ForeColor = Color.Beige
            lblPrgSuccesful.Text = globalForm.getLanguageText(547, 255)
            lblQuestionPrgNext.Text = globalForm.getLanguageText(548, 255)

        ElseIf result = goProgramErrorEnum.UIDOutOfRange Then
            grpProgNext.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Reapplies channel 1 address ranges on every tick, but only while the programming group is
    ''' visible and Program is enabled.
    ''' </summary>
    Private Sub tmrCheck_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCheck.Tick
        If Not grpProgrammazione.Visible Or Not btnProgram.Enabled Then Exit Sub
        ' Skips the tick while the function list is open, so its selection is not read mid-choice.
        If cmbFunzioneCh1.DroppedDown Then Exit Sub
        ' LimiteIndirizzo 3 bases the ranges on the chosen function and its second parameter; 1
        ' leaves them as set elsewhere, e.g. by AddHCh8_ValueChanged; every other value allows
        ' 0–15 on both digits.
        Select Case CInt(dgwPanels.CurrentRow.Cells("LimiteIndirizzo").Value)
            Case 3  'attuatore 2H2L
                ' SelectedValue must be present and hold an integer in text form, or the parse
                ' throws.
                Select Case Integer.Parse(cmbFunzioneCh1.SelectedValue.ToString)
                    Case 1  'chiudi
                        cmbParam1Ch1.Enabled = False
                        cmbParam2Ch1.Enabled = False
                        AddHCh1.Minimum = 0
                        AddHCh1.Maximum = 0
                        AddLCh1.Minimum = 1
                        AddLCh1.Maximum = 3
                    Case 2  'apri
                        cmbParam1Ch1.Enabled = True
                        cmbParam2Ch1.Enabled = False
                        AddHCh1.Minimum = 0
                        AddHCh1.Maximum = 3
                        AddLCh1.Minimum = 1
                        AddLCh1.Maximum = 15
                    Case 3  ''lamella/tapparella
                        cmbParam1Ch1.Enabled = True
                        cmbParam2Ch1.Enabled = True
                        ' While the second parameter list is open, the ranges from the previous
                        ' tick stay in place.
                        If Not cmbParam2Ch1.DroppedDown Then
                            Select Case CInt(cmbParam2Ch1.SelectedValue)
                                Case 0  'no scenario
                                    AddHCh1.Minimum = 0
                                    AddHCh1.Maximum = 0
                                    AddLCh1.Minimum = 1
                                    AddLCh1.Maximum = 8
                                ' In this case and the next, the low digit's maximum depends on
                                ' the current high digit: here high 1 allows low 1–2 and high 0
                                ' allows 1–4, and in the next case the mapping is the other way
                                ' round.
                                Case 1  'scenario in colonna
                                    AddHCh1.Minimum = 0
                                    AddHCh1.Maximum = 1
                                    AddLCh1.Minimum = 1
                                    If AddHCh1.Value = 1 Then
                                        AddLCh1.Maximum = 2
                                    Else
                                        AddLCh1.Maximum = 4
                                    End If
                                Case 2  'scenario in riga
                                    AddHCh1.Minimum = 0
                                    AddHCh1.Maximum = 1
                                    AddLCh1.Minimum = 1
                                    If AddHCh1.Value = 0 Then
                                        AddLCh1.Maximum = 2
                                    Else
                                        AddLCh1.Maximum = 4
                                    End If
                                Case 3  ' incremento
                                    AddHCh1.Minimum = 0
                                    AddHCh1.Maximum = 2
                                    AddLCh1.Minimum = 1
                                    AddLCh1.Maximum = 2
                            End Select
                        End If
                End Select
            Case 1
            Case Else       'on/off/toggle
                AddHCh1.Minimum = 0
                AddHCh1.Maximum = 15
                AddLCh1.Minimum = 0
                AddLCh1.Maximum = 15
        End Select
        ' The values are clamped after the ranges are set; e.g. function 3 with parameter 1, high
        ' 1 and low 4 gives a maximum of 2, so the low digit becomes 2.
        If AddHCh1.Value > AddHCh1.Maximum Then AddHCh1.Value = AddHCh1.Maximum
        If AddHCh1.Value < AddHCh1.Minimum Then AddHCh1.Value = AddHCh1.Minimum
        If AddLCh1.Value > AddLCh1.Maximum Then AddLCh1.Value = AddLCh1.Maximum
        If AddLCh1.Value < AddLCh1.Minimum Then AddLCh1.Value = AddLCh1.Minimum
    End Sub

End Class
