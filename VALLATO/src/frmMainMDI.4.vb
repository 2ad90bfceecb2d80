' Keeps the main window's controls in step with the link state on each timer tick, and adds
' formatted frames to the message list. tmrRefresh_Tick moves the offline-programming prompt
' forward through askForDummyProgram. It tears down the COM settings when the port has closed or
' an earlier tick set bSerialCrash, then enables or disables buttons on the child forms according
' to connectType. It also mirrors BRALANOR232's open, carrier-detect and DSR lines onto the serial
' form's LEDs and labels, and calls readMsg and readErrMsg when their in and out indices differ.
' bSerialCrash links the ticks: the Catch blocks set it and the next serial tick acts on it.
Partial Public Class frmMainMDI

    Inherits System.Windows.Forms.Form

#Region "Timers"

    Private Sub tmrRefresh_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRefresh.Tick

        'in modalita ciclica il pulsante di programmazione e' sempre disponibile
        If askForDummyProgram = 0 Then

            modules.btnProgOff.Enabled = True

        ElseIf askForDummyProgram = 1 Then

            ' State 1 fills the progOffline form from the device shown on details. The item label
            ' and the first description take the device name, the description panels are shown,
            ' and the other channel boxes are set by channel count; the block ends by setting
            ' askDummyProg to 2.
            progOffline.lblItem.Text = details.lblDispositivo.Text
            progOffline.lblDesc.Visible = True
            progOffline.pnlDesc.Visible = True
            progOffline.pnlDescS.Visible = True

            progOffline.txtDesc1.Text = "Art. " & details.lblDispositivo.Text

            Dim canali As Integer

            ' For the four device codes listed, the channel count comes from lblChannels; for
            ' every other code it comes from lblCanali. Hex returns uppercase digits with no
            ' prefix, so the label must hold the code in that form to match. Integer.Parse throws
            ' on an empty or non-numeric label, and this block is outside the Try blocks further
            ' down.
            If (details.lblUABC.Text <> Hex(UABC_442ABTC6) And details.lblUABC.Text <> Hex(UABC_44_ABT6S) And _
                details.lblUABC.Text <> Hex(UABC_442ABTC6V1) And details.lblUABC.Text <> Hex(UABC_44_ABT6SV1)) Then
                canali = Integer.Parse(details.lblCanali.Text)
            Else
                canali = Integer.Parse(details.lblChannels.Text)
            End If

            ' Channel 1 is always usable; each further channel is enabled only once the count
            ' reaches it, and all of their texts are cleared. With canali = 4, channels 2 to 4 are
            ' enabled and 5 and 6 are disabled; a count of 1 or less leaves only channel 1.
            progOffline.lblCH2.Enabled = canali >= 2
            progOffline.txtDesc2.Enabled = canali >= 2
            progOffline.txtDesc2.Text = ""

            progOffline.lblCH3.Enabled = canali >= 3
            progOffline.txtDesc3.Enabled = canali >= 3
            progOffline.txtDesc3.Text = ""

            progOffline.lblCH4.Enabled = canali >= 4
            progOffline.txtDesc4.Enabled = canali >= 4
            progOffline.txtDesc4.Text = ""

            progOffline.lblCH5.Enabled = canali >= 5
            progOffline.txtDesc5.Enabled = canali >= 5
            progOffline.txtDesc5.Text = ""

            progOffline.lblCH6.Enabled = canali >= 6
            progOffline.txtDesc6.Enabled = canali >= 6
            progOffline.txtDesc6.Text = ""

            ' Focus and select-all let the user overwrite the prefilled "Art. " text straight
            ' away.
            progOffline.txtDesc1.Focus()
            progOffline.txtDesc1.SelectAll()

            askDummyProg = 2
        ElseIf askForDummyProgram = 3 Then
            ' State 3 hands over to dummyProgram; any other value does nothing in this block.
            dummyProgram()
        End If

        If connectType = 1 Then
            ' A port that is closed while bPortOpened is still set has its settings torn down, and
            ' clearing the flag stops this from repeating on later ticks.
            If Not BRALANOR232.IsOpen Then
                If bPortOpened Then
                    If Not (openedPortStream.Equals(Nothing)) Then
                        destroyCOMsettings()
                        bPortOpened = False
                    End If
                End If
            End If
            'se la porta seriale e' conessa ma e' scollegato il cavo rimarrebbe aperta la porta
            'grazie all'implementazione che segue: battendo il cavo via porta SERIALE si e porta APERTA
            If bSerialCrash Then
                ' The Catch blocks of an earlier tick set bSerialCrash, so a failure seen there is
                ' cleaned up here on the next serial tick.
                destroyCOMsettings()
            End If

        End If

        ' While the description or programming group is visible, the language menus and device
        ' search are disabled, so they can't be used during that edit.
        If modules.grpDescr.Visible Or modules.grpProgrammazione.Visible Then
            ItaMnu.Enabled = False
            EngMnu.Enabled = False
            TerzaLinguaMnu.Enabled = False
            QuartaLinguaMnu.Enabled = False
            QuintaLinguaMnu.Enabled = False
            tsrCercaDispositivi.Enabled = False
        Else
            ItaMnu.Enabled = True
            EngMnu.Enabled = True
            TerzaLinguaMnu.Enabled = True
            QuartaLinguaMnu.Enabled = True
            QuintaLinguaMnu.Enabled = True
            tsrCercaDispositivi.Enabled = True
        End If


        ' Assigning Now converts the current date and time to text, so the status bar works as a
        ' clock updated at the timer's interval.
        StripLabel4.Text = Now

        ' With no connection or a serial one, the status label changes only when bRefreshLabel3 is
        ' set; the network cases below update it on every tick.
        If connectType = 0 Then '--> nessuna connessione
            messages.sequenceStatus(False)
            commands.sequenceStatus(False)
            If bRefreshLabel3 Then
                StripLabel3.ForeColor = System.Drawing.Color.Red
                StripLabel3.Image = My.Resources.storeMsgNO
                StripLabel3.Text = MyGlobalVariables.globalForm.getLanguageText(191, 255)
            End If
        ElseIf connectType = 1 Then '--> connessione via seriale
            'modifica del 3 settembre 2010
            Try
                ' Carrier detect picks the serial status: when held, the label shows the port
                ' chosen on the serial form; when not held, it shows the disconnected text. Any
                ' exception while reading the port only sets bSerialCrash.
                If BRALANOR232.CDHolding Then
                    If bRefreshLabel3 Then
                        StripLabel3.ForeColor = System.Drawing.Color.DodgerBlue
                        StripLabel3.Text = MyGlobalVariables.globalForm.getLanguageText(192, 255) + " " + serial.cmbPort.SelectedItem
                        StripLabel3.Image = My.Resources.serialOK
                    End If
                ElseIf Not BRALANOR232.CDHolding Then
                    If bRefreshLabel3 Then
                        StripLabel3.ForeColor = System.Drawing.Color.Red
                        StripLabel3.Image = My.Resources.storeMsgNO
                        StripLabel3.Text = MyGlobalVariables.globalForm.getLanguageText(191, 255)
                    End If
                Else
                    bSerialCrash = True
                End If
            Catch e1 As System.UnauthorizedAccessException
                bSerialCrash = True
            Catch e2 As System.SystemException
                bSerialCrash = True
            Catch e3 As Exception
                bSerialCrash = True
            End Try

        Else 'connessione via internet
            If connectType = 2 Then
                StripLabel3.ForeColor = System.Drawing.Color.DodgerBlue
                StripLabel3.Text = MyGlobalVariables.globalForm.getLanguageText(355, 255) & " " & serial.txtIPAddress.Text
                StripLabel3.Image = My.Resources.serialOK
            ElseIf connectType = 3 Then
                StripLabel3.ForeColor = System.Drawing.Color.DodgerBlue
                StripLabel3.Text = MyGlobalVariables.globalForm.getLanguageText(500, 255) & " " & serial.txtIPAddressIOT.Text
                StripLabel3.Image = My.Resources.serialOK
            End If
        End If

        ' Save is available only when the list holds at least one entry.
        If messages.lstMsgV.Items.Count = 0 Then
            messages.btnSaveList.Enabled = False
        Else
            messages.btnSaveList.Enabled = True
        End If

        Try

            'query per contenitore visibile o nascosto
            If connectType <> 0 Then

                ' Any connection enables the send, program and read buttons; the play buttons on
                ' messages also need a non-empty list.
                commands.btnPlay.Enabled = True
                commands.btnPlayCont.Enabled = True

                If messages.lstMsgV.Items.Count = 0 Then
                    messages.btnPlayMsg.Enabled = False
                    messages.btnPlayCont.Enabled = False
                Else
                    messages.btnPlayMsg.Enabled = True
                    messages.btnPlayCont.Enabled = True
                End If

                modules.btnProgram.Enabled = True
                modules.lblBtnProgram.Visible = False
                modules.btnRead.Enabled = True

                routine.btnRoutineCommand.Enabled = True
                routine.btnRoutineInfoDataReq.Enabled = True
                thermoIotOptionsPage.btnThermoIotOptionsPageInfoDataReq.Enabled = True
                thermoIotOptionsPage.btnThermoIotOptionsPageCommand.Enabled = True

                ' Date/time mode 0 enables the set-date/time group and disables the UTC choice;
                ' any other mode does the reverse.
                If thermoIotOptionsPage.cmbThermoIotOptionsPageDateTimeSettingMode.SelectedValue = 0 Then
                    thermoIotOptionsPage.grpThermoIotOptionsPageSetDateTime.Enabled = True
                    thermoIotOptionsPage.cmbThermoIotOptionsPageUTC.Enabled = False
                Else
                    thermoIotOptionsPage.grpThermoIotOptionsPageSetDateTime.Enabled = False
                    thermoIotOptionsPage.cmbThermoIotOptionsPageUTC.Enabled = True
                End If
                '27 marzo 2019
                If Not iotEconomizer.iotEconomizerAdrProgramAckWaitingFlag And Not iotEconomizer.iotEconomizerNominalPowerAckWaitingFlag _
                                And Not iotEconomizer.iotEconomizerAdrInfoDataResponsWaitingFlag And Not iotEconomizer.iotEconomizerNominalPowerDataResponsWaitingFlag Then
                    ' The economizer buttons are re-enabled only when none of its four acknowledge
                    ' or response waits is pending. There is no Else, so while a request is
                    ' waiting the buttons keep whatever state they already had.
                    iotEconomizer.btn53ECO11WInfoDataReq.Enabled = True
                    iotEconomizer.btn53ECO11WCommand.Enabled = True

                End If
            Else

                ' With no connection, every send-type button is disabled and the hint label under
                ' Program is shown.
                messages.btnPlayMsg.Enabled = False
                messages.btnPlayCont.Enabled = False

                commands.btnPlay.Enabled = False
                commands.btnPlayCont.Enabled = False

                modules.btnProgram.Enabled = False
                modules.lblBtnProgram.Visible = True
                modules.btnRead.Enabled = False

                routine.btnRoutineCommand.Enabled = False
                routine.btnRoutineInfoDataReq.Enabled = False

                iotEconomizer.btn53ECO11WInfoDataReq.Enabled = False
                iotEconomizer.btn53ECO11WCommand.Enabled = False

                thermoIotOptionsPage.btnThermoIotOptionsPageInfoDataReq.Enabled = False
                thermoIotOptionsPage.btnThermoIotOptionsPageCommand.Enabled = False
                thermoIotOptionsPage.grpThermoIotOptionsPageSetDateTime.Enabled = False

            End If

            ' This runs for every connectType, so the serial indicators follow BRALANOR232 even on a
            ' network link.
            If BRALANOR232.IsOpen Then
                serial.lblSeriale.Text = MyGlobalVariables.globalForm.getLanguageText(52, 255)
                If Not serial.pboxSeriale.BackgroundImage.Equals(My.Resources.LedVerdeOff) Then
                    serial.pboxSeriale.BackgroundImage = My.Resources.LedVerdeOn.ToBitmap
                End If
                ' This value of btnRead overrides the one set for the connection type above. Once
                ' bCollision is set, Read stays disabled here until the flag is cleared, and
                ' bNoUpdateButtonMsg stops it from being re-enabled.
                If bCollision Then
                    modules.btnRead.Enabled = False
                Else
                    If Not bNoUpdateButtonMsg Then
                        modules.btnRead.Enabled = True
                    End If
                End If
                If BRALANOR232.CDHolding Then
                    serial.pboxBRALANOROn.BackgroundImage = My.Resources.LedVerdeOn.ToBitmap
                    serial.lblBRALANOROn.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_THERMO_AVEBUS_IOT_LIKE, 255)
                    ' When the traffic label shows the idle text, the traffic LED and its label
                    ' are switched to their ready state.
                    If serial.lblBRALANOROk.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_44xABTMSO, 255) Then
                        serial.pboxBRALANORTraffic.BackgroundImage = My.Resources.LedGialloOff.ToBitmap
                        serial.lblBRALANOROk.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_53ECOR16A_W, 255)
                    End If

                    ' With carrier held, a dropped DSR line is shown as a collision and sets
                    ' bCollision, which disables Read on the following ticks.
                    If Not BRALANOR232.DsrHolding Then
                        bCollision = True
                        serial.pboxBRALANORColl.BackgroundImage = My.Resources.LedRossoOn.ToBitmap
                        serial.lblBRALANORColl.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_DIMMER_IOT, 255)
                    ElseIf BRALANOR232.DsrHolding Then
                        serial.pboxBRALANORColl.BackgroundImage = My.Resources.LedRossoOff.ToBitmap
                        serial.lblBRALANORColl.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_44xABTM03C, 255)
                    End If
                ElseIf Not BRALANOR232.CDHolding Then
                    ' Port open but no carrier: the traffic and collision LEDs go off and the
                    ' carrier LED turns red.
                    serial.pboxBRALANORTraffic.BackgroundImage = My.Resources.LedOff.ToBitmap
                    serial.lblBRALANOROk.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_44xABTMSO, 255)
                    serial.pboxBRALANOROn.BackgroundImage = My.Resources.LedRossoOn.ToBitmap
                    serial.lblBRALANOROn.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_53ABR1S, 255)
                    serial.pboxBRALANORColl.BackgroundImage = My.Resources.LedOff.ToBitmap
                    serial.lblBRALANORColl.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_44xABTMSO, 255)
                End If
            ElseIf Not BRALANOR232.IsOpen Then

                ' Port closed: every line LED goes off. The serial error state is shown only when
                ' portErr is set and the selected port is past the first list entry.
                serial.pboxBRALANORTraffic.BackgroundImage = My.Resources.LedOff.ToBitmap
                serial.pboxBRALANORColl.BackgroundImage = My.Resources.LedOff.ToBitmap
                serial.pboxBRALANOROn.BackgroundImage = My.Resources.LedOff.ToBitmap
                serial.lblBRALANORColl.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_44xABTMSO, 255)
                serial.lblBRALANOROk.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_44xABTMSO, 255)
                serial.lblBRALANOROn.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_44xABTMSO, 255)
                If serial.cmbPort.SelectedIndex > 0 Then
                    If portErr Then
                        serial.lblSeriale.Text = MyGlobalVariables.globalForm.getLanguageText(UABC_442TCW3MODULI, 255)
                        If Not serial.pboxSeriale.BackgroundImage.Equals(My.Resources.LedGialloOn) Then
                            serial.pboxSeriale.BackgroundImage = My.Resources.LedGialloOn.ToBitmap
                        End If
                    End If
                End If
            End If

            ' Different in and out indices mean entries are waiting; equal indices skip the read.
            If Not idxPtrIN = idxPtrOUT Then
                readMsg()
            End If

            If Not idxPtrErrIN = idxPtrErrOUT Then
                readErrMsg()
            End If

        Catch eUAE As System.UnauthorizedAccessException
            ' Any exception in this block, from the port or from a control, sets bSerialCrash, so
            ' the next tick with connectType 1 calls destroyCOMsettings.
            bSerialCrash = True
        Catch eSE As System.SystemException
            bSerialCrash = True
        Catch ex As Exception
            bSerialCrash = True
        End Try
    End Sub

    ''' <summary>
    ''' While the port is open, each tick of tmrLED turns the traffic LED off and restores its
    ''' label, which clears a traffic indication set elsewhere.
    ''' </summary>
    Private Sub tmrLED_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLED.Tick

        If BRALANOR232.IsOpen Then
            serial.pboxBRALANORTraffic.BackgroundImage = My.Resources.LedGialloOff.ToBitmap
            serial.lblBRALANOROk.Text = getLanguageText(UABC_53ECOR16A_W, 255)
        End If

    End Sub

#End Region

#Region "Routines"

    ''' <summary>
    ''' Splits a parameter total across channels, and also halves it for AVEcode 6 or UABC_44_ABDI.
    ''' "/" works in Double and the result is rounded to even on conversion to Integer. For example,
    ''' par 12 and chn 3 give 2 for those codes and 4 for others, while par 10 and chn 4 gives 2.5,
    ''' which becomes 2. chn must not be zero: the result would be infinite or NaN, and the
    ''' conversion throws OverflowException.
    ''' </summary>
    Public Function retrieveParams(ByVal chn As Integer, ByVal AVEcode As Integer, ByVal par As Integer) As Integer
        If AVEcode = 6 Or AVEcode = UABC_44_ABDI Then
            retrieveParams = par / 2 / chn
        Else
            retrieveParams = par / chn
        End If

    End Function

    Public Sub addMessageToList(ByVal desc As String, ByVal msg As String, ByVal bError As Boolean)
        ' The frame type is the first two hex digits with the low three bits masked off, padded
        ' back to two characters. For example, "1F" gives 0x18, which becomes "18", and "05" gives
        ' 0, which becomes "00". A message shorter than two valid hex digits makes Parse throw
        ' before anything is added.
        Dim typ As String = Strings.Right("00" & Hex(Int32.Parse(Strings.Left(msg, 2), Globalization.NumberStyles.AllowHexSpecifier) And 248), 2)

        ' Both inserts go to index 0, so the description added last appears above its frame, and
        ' the newest pair is at the top.
        messages.lstMsgV.Items.Insert(0, msg)

        If bError Then
            ' Error frames are highlighted first, then parameter frames; any other frame is
            ' coloured by its type below.
            messages.lstMsgV.Items(0).BackColor = System.Drawing.Color.Yellow
            messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Black
        ElseIf typ = PARAMETERS_FRAME Then
            messages.lstMsgV.Items(0).BackColor = System.Drawing.Color.DarkOrange
            messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Black
        Else
            messages.lstMsgV.Items(0).BackColor = System.Drawing.Color.Black

            ' The colour comes from the 14th character (counting from 1). A message shorter than
            ' that gives an empty string, which falls through to gray.
            Select Case Mid(msg, 14, 1)
                Case "0"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Aqua
                Case "3"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.GreenYellow
                Case "4"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Yellow
                Case "5"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.DeepSkyBlue
                Case "6"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Orange
                Case "7"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Lime
                Case "8"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.LightBlue
                Case "A"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Chocolate
                Case "B"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.RoyalBlue
                Case "C"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Violet
                Case "D"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Pink
                Case "E"
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Red
                Case Else
                    messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Gray
            End Select
        End If

        messages.lstMsgV.Items.Insert(0, desc)
        messages.lstMsgV.Items(0).ForeColor = System.Drawing.Color.Beige

    End Sub

#End Region

End Class
