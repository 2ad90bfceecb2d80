' Handles a DALI device panel: moving a device to a new address over the serial link, updating the
' device and group lists to match, enabling buttons from the list text, and running the progress
' and stop handling of a device search. Command frames are built as spaced hex text, turned into
' bytes inverted with XOR FF, and sent through BRALANOR232_Write. Replies arrive through flags
' that this code does not set, while the UI thread spins on DoEvents. TimerLoop runs the search
' progress on a worker thread and hands the finish to daliSearchFinishRoutine on the window
' thread. The stop button sends a stop frame and starts a watchdog thread that can raise
' externalStop.
Imports System.Threading
Imports System.Globalization

Partial Public Class frmABLIGHT
    Inherits System.Windows.Forms.Form

    'search for devices


    Private Sub changeDaliDevAddressForABLIGHT1(ByVal sender As Object, ByVal e As EventArgs)
        ' Moves the device at the lstConf selection to the address chosen with
        ' numDALIaddH/numDALIaddL, waits up to 3 s for the reply, and shows the result. On success
        ' it moves the vGroups entry, retags both lstConf lines and rewrites the group lines. It
        ' ends by refreshing the button states through lstConf_SelectedIndexChanged.
        Dim stringToSend As String
        Dim DaliCmd, DaliParamDtr, DaliddrDtr, DaliAddrDest As String
        Dim cntMsg, i As Integer
        Dim aa, ag As Byte
        Dim methConfAdd(16) As String
        Dim fireLuxSendMsg(32) As Byte

        ' The two hex digits are taken from addH and addL, so addH=1 and addL=A give "1A ".
        DaliParamDtr = Hex(addH.Value).ToString + Hex(addL.Value).ToString + " "

        'collaudato 01
        If ABLIGHT_cmbDevicesList.SelectedIndex = 1 Then 'old abligt riga 151
            ' Selection 1 repeats the pair ("1A 1A "); every other selection appends "01" instead
            ' ("1A 01 ").
            DaliParamDtr = DaliParamDtr + DaliParamDtr
        Else 'new ABLIGHT and other devices
            DaliParamDtr = DaliParamDtr + "01 "
        End If

        DaliCmd = "C0"
        ' The source address is the lstConf index in two hex digits, so index 5 gives "05".
        DaliddrDtr = Strings.Right("00" + Hex(lstConf.SelectedIndex), 2)
        ' The target is built as tens and units in decimal, then written in hex: 2 and 3 give 23,
        ' which is "17".
        DaliAddrDest = Strings.Right("00" + Hex(numDALIaddH.Value * 10 + numDALIaddL.Value), 2)

        stringToSend = "98 09 " + DaliParamDtr + "30 "
        stringToSend = stringToSend + DaliCmd + " " + DaliddrDtr + " " + DaliAddrDest + " "
        stringToSend = stringToSend + calcoloCRC(stringToSend)

        i = 1
        cntMsg = Len(stringToSend)
        ' Each "XX " group is turned into one byte. The digit values come from subtracting &H30,
        ' and letters take a further 7, so "C0" gives 12*16+0 = 192, and XOR FF gives 63.
        While i <= cntMsg

            aa = Asc(Mid(stringToSend, i, 1)) - &H30
            If aa > 9 Then aa = aa - 7
            aa = aa * 16
            ag = Asc(Mid(stringToSend, i + 1, 1)) - &H30
            If ag > 9 Then ag = ag - 7
            aa = aa + ag
            aa = aa Xor &HFF
            ' i advances by 3, so i=1,4,7 fill slots 0,1,2.
            fireLuxSendMsg(i \ 3) = aa
            i = i + 3
        End While

        ' Both flags are cleared before the send, so a value left over from an earlier exchange
        ' cannot end the wait early.
        bAddChangeAnswerRcvd = False
        bDelay = False

        tmrWait.Interval = 3000 'timer di delay
        tmrWait.Enabled = True

        ' (Len+1)/3 yields n bytes when the text is n two-digit groups with single spaces between
        ' them, since that text has 3n-1 characters.
        frmMainMDI.BRALANOR232_Write(fireLuxSendMsg, 0, (Len(stringToSend) + 1) / 3, False, True)

        ' The loop keeps the form responsive while it waits. It ends when the timer sets bDelay or
        ' when the reply handler sets bAddChangeAnswerRcvd.
        While (Not bDelay) And (Not bAddChangeAnswerRcvd)
            My.Application.DoEvents()
        End While

        lblAnswer.ForeColor = Color.Black
        If bAddChangeAnswerRcvd Then
            ' A reply byte of "00" counts as success. Any other value is shown next to the failure
            ' text, and a missing reply shows the timeout text in red.
            If addChangeAnswer(3) = "00" Then
                lblAnswer.BackColor = Color.Lime
                lblAnswer.Text = globalForm.getLanguageText(448, 255)
                ' The group mask moves to the new address, and the old address is zeroed so that
                ' no group is counted twice.
                vGroups(CInt(Integer.Parse(DaliAddrDest, NumberStyles.AllowHexSpecifier))) = vGroups(CInt(Integer.Parse(DaliddrDtr, NumberStyles.AllowHexSpecifier)))
                vGroups(CInt(Integer.Parse(DaliddrDtr, NumberStyles.AllowHexSpecifier))) = 0
            Else
                lblAnswer.BackColor = Color.Orange
                lblAnswer.Text = globalForm.getLanguageText(449, 255) & " " & addChangeAnswer(3).ToString
            End If
        Else
            lblAnswer.BackColor = Color.Red
            lblAnswer.Text = globalForm.getLanguageText(450, 255)
        End If
        If Not bOldABLIGHT Then lblAnswer.Visible = True

        ' A second 2-second wait keeps the result label on screen before it is hidden.
        bDelay = False
        tmrWait.Interval = 2000 'timer di delay
        tmrWait.Enabled = True
        While Not bDelay
            My.Application.DoEvents()
        End While
        lblAnswer.Visible = False

        ' The lime background is the success marker from above, so the lists are rebuilt only
        ' after a confirmed change.
        If lblAnswer.BackColor = Color.Lime Then
            'rebuild groups
            Dim from, tSt, tSt1, tt1, tt2, destText As String
            ' lstConf lines are fixed-width, with the status at column 60: "DETECTED ..." takes 8
            ' characters plus a space, and "NOT DETECTED ..." takes 12 plus a space.
            tSt = lstConf.Items.Item(lblCurrAdd.Text)
            tt1 = Strings.Left(tSt, 59)
            If Mid(tSt, 60, 3) = "NOT" Then
                tt2 = Mid(tSt, 60, 12)
                tSt1 = Mid(tSt, 73)
            Else
                tt2 = Mid(tSt, 60, 8)
                tSt1 = Mid(tSt, 60 + 9)
                tSt1 = Strings.Left(tSt1, tSt1.Length - 2)
            End If

            ' The old address becomes NOT DETECTED but keeps whether it was configured.
            Select Case tSt1
                Case "and configured"
                    lstConf.Items(lblCurrAdd.Text) = tt1 & "NOT DETECTED but configured ]"
                Case "but configured"
                    lstConf.Items(lblCurrAdd.Text) = tt1 & "NOT DETECTED but configured ]"
                Case "but not configured"
                    lstConf.Items(lblCurrAdd.Text) = tt1 & "NOT DETECTED nor configured ]"
                Case "nor configured"
                    lstConf.Items(lblCurrAdd.Text) = tt1 & "NOT DETECTED nor configured ]"
            End Select

            ' The new address becomes DETECTED and likewise keeps its configured state.
            tSt = lstConf.Items.Item(CInt(numDALIaddH.Value * 10 + numDALIaddL.Value))
            tt1 = Strings.Left(tSt, 59)
            If Mid(tSt, 60, 3) = "NOT" Then
                tt2 = Mid(tSt, 60, 12)
                tSt1 = Mid(tSt, 73)
                tSt1 = Strings.Left(tSt1, tSt1.Length - 2)
            Else
                tt2 = Mid(tSt, 60, 8)
                ' For "DETECTED and configured ]", Mid at 69 gives "and configured ]", and
                ' dropping the last two characters leaves "and configured".
                tSt1 = Mid(tSt, 69)
                tSt1 = Strings.Left(tSt1, tSt1.Length - 2)
            End If
            Select Case tSt1
                Case "and configured"
                    lstConf.Items(CInt(numDALIaddH.Value * 10 + numDALIaddL.Value)) = tt1 & "DETECTED and configured ]"
                Case "but configured"
                    lstConf.Items(CInt(numDALIaddH.Value * 10 + numDALIaddL.Value)) = tt1 & "DETECTED and configured ]"
                Case "but not configured"
                    lstConf.Items(CInt(numDALIaddH.Value * 10 + numDALIaddL.Value)) = tt1 & "DETECTED but not configured ]"
                Case "nor configured"
                    lstConf.Items(CInt(numDALIaddH.Value * 10 + numDALIaddL.Value)) = tt1 & "DETECTED but not configured ]"
            End Select


            from = lblCurrAdd.Text
            ' Group lines hold members as two-digit decimal text, so target 23 gives "23".
            destText = Strings.Right("00" + (numDALIaddH.Value * 10 + numDALIaddL.Value).ToString, 2)

            i = 1
            While i < 32
                ' The four-character prefix and the closing bracket are stripped, so " > [05 12]"
                ' becomes "05 12".
                tt1 = Mid(lstGroups.Items(i), 5)
                tt1 = Strings.Left(tt1, tt1.Length - 1)
                If tt1 <> "---" Then
                    tt1 = Replace(tt1, from, destText, 1, -1)
                    methConfAdd = Split(tt1, " ")
                    ' Zero-padded two-digit text sorts in numeric order, so "23 05" is rebuilt as
                    ' "05 23".
                    Array.Sort(methConfAdd)
                    tt1 = " > ["
                    tt2 = ""

                    For ar As Integer = 0 To methConfAdd.Length - 1
                        tt2 = tt2 + methConfAdd(ar)
                        If ar < methConfAdd.Length - 1 Then tt2 = tt2 + " "
                    Next
                    tt1 = tt1 + tt2 + "]"
                    Trim(tt1)
                    lstGroups.Items(i) = tt1
                    bGroups(i >> 1) = tt2
                End If
                i = i + 2
            End While
        End If

        lblAnswer.Visible = False
        pnlAddChange.Visible = False
        lstConf_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub lstConf_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstConf.SelectedIndexChanged
        ' With nothing selected, all three device buttons are turned off.
        If lstConf.SelectedIndex = -1 Then
            btnAddChange.Enabled = False
            btnScenes.Enabled = False
            btnCommand.Enabled = False
        Else
            ' The test reads the status column. "NOT DETECTED" fails it because column 60 then
            ' holds "NOT DETEC".
            btnAddChange.Enabled = (Mid(lstConf.Items.Item(lstConf.SelectedIndex).ToString, 60, 8) = "DETECTED")
            btnScenes.Enabled = (Mid(lstConf.Items.Item(lstConf.SelectedIndex).ToString, 60, 23) = "DETECTED and configured")
            btnCommand.Enabled = (Mid(lstConf.Items.Item(lstConf.SelectedIndex).ToString, 60, 23) = "DETECTED and configured")
        End If
    End Sub

    Private Sub lstGroups_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstGroups.SelectedIndexChanged
        If lstGroups.SelectedIndex = -1 Then
            btnGroup.Enabled = False
        Else
            btnGroup.Enabled = (lstGroups.Items.Item(lstGroups.SelectedIndex Or 1).ToString <> " > [---]")
        End If
    End Sub


    Private Sub lblWarning_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblWarning.Click
        ' A click on either the warning label or its panel hides the panel.
        pnlWarning.Visible = False
    End Sub

    Private Sub pnlWarning_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pnlWarning.Click
        pnlWarning.Visible = False
    End Sub


    Private Sub cmbList_DrawItem(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cmbList.DrawItem

        Dim cbx As ComboBox = sender
        Dim tstr As String
        Dim fillVar As Brush
        ' DrawItem can fire with no item, for example on an empty list, and in that case nothing
        ' is drawn.
        If e.Index = -1 Then Exit Sub
        ' Get the item to display.
        tstr = cbx.Items(e.Index).ToString()
        ' Draw the background.
        e.DrawBackground()

        ' Set the pens and brushes to red for items 2, 3, 5.
        If e.Index = 2 Or _
            e.Index = 3 Or _
            e.Index = 5 Then
            fillVar = Brushes.Red

            ' Set the pens and brushes to maroon for other items.
        Else
            fillVar = Brushes.Maroon
        End If

        ' Draw the item's text.
        e.Graphics.DrawString(tstr, cbx.Font, _
            fillVar, e.Bounds.X, e.Bounds.Y)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        ' answer records the choice on the in-form message panel, with 0 for cancel and 1 for
        ' proceed, for whatever code reads it after the panel closes.
        answer = 0
        pnlMsgbox.Visible = False
    End Sub

    Private Sub btnProceed_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnProceed.Click
        answer = 1
        pnlMsgbox.Visible = False
    End Sub

    Private Sub lblTitle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblTitle.Click

    End Sub

    ''' <summary>
    ''' Shared by addH, addL and grpH. A typed hex digit replaces the whole value with that single
    ''' digit ('b' gives 11), and Handled stops the default text entry.
    ''' </summary>
    Private Sub addH_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles addH.KeyPress, addL.KeyPress, grpH.KeyPress
        Dim nupdown As NumericUpDown = sender
        If (CStr(e.KeyChar) >= "0" And CStr(e.KeyChar) <= "9") Or _
             (UCase(e.KeyChar) >= "A" And UCase(e.KeyChar) <= "F") Then
            nupdown.Value = Integer.Parse(e.KeyChar, NumberStyles.AllowHexSpecifier)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Default values are set first, then the device type is requested, and then the window is
    ''' shown.
    ''' </summary>
    Private Sub btnDimmer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDimmerRGBWConf.Click
        'contolli sulle impostazioni dimmer
        frmMainMDI.DALIdimmerRGBW.DALIdimmerSetDefaultValues()

        frmMainMDI.DALIdimmerRGBW.DALIdimmerTypeRequest()
        frmMainMDI.showDALIDimmer()
    End Sub

    Private Sub btnDALIfadeRate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGroupFadeRateConf.Click
        'contolli sulle impostazioni dimmer
        frmMainMDI.DALIfadeRate.DALIdimmerSetDefaultValues()

        ' Same order as the RGBW button: defaults, then the fade-rate request, then the window.
        frmMainMDI.DALIfadeRate.DALIfadeRateValuesRequest()
        frmMainMDI.showDALIFadeRate()
    End Sub

    Private Sub ABLIGHT_cmbDevicesList_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABLIGHT_cmbDevicesList.SelectedIndexChanged
        ' Index 0 loads five operations, keeps grpH off and allows dimmer configuration. Any other
        ' index sets bOldABLIGHT, loads six operations and enables grpH.
        cmbList.Items.Clear()
        If ABLIGHT_cmbDevicesList.SelectedIndex = 0 Then
            bOldABLIGHT = False
            grpH.Enabled = False
            cmbList.Items.Add(globalForm.getLanguageText(919, 255))
            cmbList.Items.Add(globalForm.getLanguageText(920, 255))
            cmbList.Items.Add(globalForm.getLanguageText(921, 255))
            cmbList.Items.Add(globalForm.getLanguageText(922, 255))
            cmbList.Items.Add(globalForm.getLanguageText(941, 255))
            btnDimmerConf.Enabled = True
        Else
            bOldABLIGHT = True
            grpH.Enabled = True
            cmbList.Items.Add(globalForm.getLanguageText(342, 255))
            cmbList.Items.Add(globalForm.getLanguageText(343, 255))
            cmbList.Items.Add(globalForm.getLanguageText(344, 255))
            cmbList.Items.Add(globalForm.getLanguageText(345, 255))
            cmbList.Items.Add(globalForm.getLanguageText(346, 255))

            cmbList.Items.Add(globalForm.getLanguageText(487, 255))
            btnDimmerConf.Enabled = False
        End If
        ' Selecting the first entry raises cmbList_SelectedIndexChanged, which copies its text to
        ' btnInit and lblOp.
        cmbList.SelectedIndex = 0
    End Sub

    Private Sub btnDimmerConf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDimmerConf.Click
        ' The parameter mode is chosen and defaults are loaded before the address is set. The
        ' address follows the lstConf selection, or 0 when nothing is selected, before the request
        ' is sent.
        frmMainMDI.DALIDimmerConf.rdbDaliDevParams.Checked = True
        frmMainMDI.DALIDimmerConf.DALIdimmerDataSetDefaultValues()
        If lstConf.SelectedIndex <> -1 Then
            frmMainMDI.DALIDimmerConf.cmbDaliDevParamsAddrVal.SelectedIndex = lstConf.SelectedIndex
        Else
            frmMainMDI.DALIDimmerConf.cmbDaliDevParamsAddrVal.SelectedIndex = 0
        End If
        frmMainMDI.DALIDimmerConf.DALIdimmerDataRequest()
        frmMainMDI.showDALIDimmerConf()
    End Sub

    Private Sub cmbList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbList.SelectedIndexChanged
        btnInit.Text = cmbList.Text
        lblOp.Text = cmbList.Text
    End Sub

    ''' <summary>
    ''' Resets the search progress bar to 0 of 100.
    ''' </summary>
    Public Sub setDaliSearchProgressBar()

        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0


    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so controls are updated only through the indirect helpers, and the
    ''' finish is posted with BeginInvoke. While the timer runs and no stop is set, it counts one
    ''' second per pass: with maxSecondTimer 60, 15 seconds gives 25%.
    ''' </summary>
    Public Sub TimerLoop()

        While True

            If (secondsPassed < maxSecondTimer) And (Not globalForm.lights.btnStop) And (Not globalForm.lights.externalStop) Then
                secondsPassed += 1
                percDiProgrammazione = (100 * secondsPassed / maxSecondTimer)
                SupportFunctionsClass.IndirectRefreshProgressBar(ProgressBar1, percDiProgrammazione, True) 'This is just for visualization.
                SupportFunctionsClass.IndirectRefreshLabel(lblPrgsSatusPerc, percDiProgrammazione & "%", Color.Gold, True)
                Threading.Thread.Sleep(1000)
            Else
                ' On stop or timeout the bar is forced to 100%. If only btnStop is set, the loop
                ' keeps polling every 20 ms until something sets externalStop.
                If ProgressBar1.Value <> 100 Then
                    SupportFunctionsClass.IndirectRefreshProgressBar(ProgressBar1, 100, True) 'This is just for visualization.
                    SupportFunctionsClass.IndirectRefreshLabel(lblPrgsSatusPerc, "100 %", Color.Gold, True)
                End If
                ' When time runs out, the loop raises externalStop itself so that it can end.
                If secondsPassed >= maxSecondTimer Then
                    globalForm.lights.externalStop = True
                End If
                Threading.Thread.Sleep(20)

                If globalForm.lights.externalStop Then
                    Threading.Thread.Sleep(1000)
                    ' The finish sets controls and clicks Status: it runs on the window's thread.
                    globalForm.lights.BeginInvoke(New MethodInvoker(AddressOf globalForm.lights.daliSearchFinishRoutine))
                    Exit While
                End If
            End If


        End While

    End Sub
    ''' <summary>
    ''' Runs on the window thread. It restores the controls and clicks Status only when the search
    ''' was not stopped by the user. It then clears the stop flags and counters so the next search
    ''' starts from zero.
    ''' </summary>
    Private Sub daliSearchFinishRoutine()
        PanelWait.Visible = False
        AblightElementsEnable()
        If Not (globalForm.lights.btnStop) Then btnStatus.PerformClick()
        globalForm.lights.externalStop = False
        globalForm.lights.btnStop = False
        procedureStarted = False
        WaitScanFinishForStopRequestTime = 0
        secondsPassed = 0
    End Sub
    Private Sub btnPannelWait_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPannelWait.Click
        Dim GG As Integer
        Dim aa, ag As Byte
        Dim KK, stringToSend As String
        Dim mySenderThread As Thread
        Dim tSenderMsg(32) As Byte



        KK = Hex(addH.Value).ToString + Hex(addL.Value).ToString + " "
        ' Setting btnStop halts TimerLoop's counting, and the button is hidden so the stop cannot
        ' be sent twice.
        globalForm.lights.btnPannelWait.Visible = False
        globalForm.lights.btnStop = True

        ' The stop frame goes through the same hex-to-inverted-byte conversion as the address
        ' change.
        stringToSend = "98 08 " + KK + "01 30 "
        stringToSend = stringToSend + "DA FE "
        stringToSend = stringToSend + globalForm.lights.calcoloCRC(stringToSend)

        GG = 1
        While GG <= Len(stringToSend)
            aa = Asc(Mid(stringToSend, GG, 1)) - &H30
            If aa > 9 Then aa = aa - 7
            aa = aa * 16
            ag = Asc(Mid(stringToSend, GG + 1, 1)) - &H30
            If ag > 9 Then ag = ag - 7
            aa = aa + ag
            aa = aa Xor &HFF
            tSenderMsg(GG \ 3) = aa
            GG = GG + 3
        End While


        globalForm.BRALANOR232_Write(tSenderMsg, 0, (Len(stringToSend) + 1) / 3, False, True)
        ' The background watchdog thread ends the wait if no finish is reported.
        mySenderThread = New Thread(AddressOf _threadWaitScanFinishForStopRequest)
        mySenderThread.IsBackground = True
        mySenderThread.Start()
        WaitScanFinishForStopRequestTime = 0
    End Sub

    ''' <summary>
    ''' Ticks every 100 ms and stops once externalStop is set. After more than 500 ticks, about 50
    ''' s, it sets externalStop itself, but only if the search has counted at least one second.
    ''' </summary>
    Private Sub _threadWaitScanFinishForStopRequest()
        While True
            Thread.Sleep(100)
            WaitScanFinishForStopRequestTime += 1
            If (externalStop) Then Exit While
            If WaitScanFinishForStopRequestTime > 500 Then
                If secondsPassed > 0 Then externalStop = True
                If (externalStop) Then Exit While
            End If
        End While
    End Sub

    Private Sub AblightElementsDisable()
        ' The five buttons that depend on the selection have their current state saved, so
        ' AblightElementsEnable can restore it. The remaining controls are simply switched off.
        statusBtnClearCopy = btnClear.Enabled
        btnClear.Enabled = False
        statusBtnCommandCopy = btnCommand.Enabled
        btnCommand.Enabled = False
        statusBtnGrpCopy = btnGroup.Enabled
        btnGroup.Enabled = False
        statusBtnAddChangeCopy = btnAddChange.Enabled
        btnAddChange.Enabled = False
        statusBtnScenesCopy = btnScenes.Enabled
        btnScenes.Enabled = False
        btnDimmerConf.Enabled = False
        btnDimmerRGBWConf.Enabled = False
        btnGroupFadeRateConf.Enabled = False
        btnStatus.Enabled = False
        lstConf.Enabled = False
        ABLIGHT_cmbDevicesList.Enabled = False
        btnInit.Enabled = False
        cmbList.Enabled = False
        addH.Enabled = False
        lstConf.Enabled = False
        lstGroups.Enabled = False
        addL.Enabled = False
        btnCloseW.Enabled = False
    End Sub
    Private Sub AblightElementsEnable()
        ' This relies on AblightElementsDisable having run first, because the five saved states
        ' are restored from its copies. The dimmer configuration button follows the device type,
        ' and every other control is switched back on.
        btnClear.Enabled = statusBtnClearCopy
        btnCommand.Enabled = statusBtnCommandCopy
        btnGroup.Enabled = statusBtnGrpCopy
        btnAddChange.Enabled = statusBtnAddChangeCopy
        btnScenes.Enabled = statusBtnScenesCopy
        btnDimmerConf.Enabled = Not bOldABLIGHT
        btnDimmerRGBWConf.Enabled = True
        btnGroupFadeRateConf.Enabled = True
        btnStatus.Enabled = True
        lstConf.Enabled = True
        ABLIGHT_cmbDevicesList.Enabled = True
        btnInit.Enabled = True
        cmbList.Enabled = True
        addH.Enabled = True
        lstConf.Enabled = True
        lstGroups.Enabled = True
        addL.Enabled = True
        btnCloseW.Enabled = True

    End Sub
End Class
