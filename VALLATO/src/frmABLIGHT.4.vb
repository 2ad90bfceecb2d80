' Drives a DALI lighting gateway over the main form's serial link: scans its configuration,
' toggles devices in and out of the 16 groups, polls a group's dimming status, opens the scene
' view and changes a device's short address. Most commands are built as strings of two-digit hex
' tokens ending in calcoloCRC, then converted to bit-inverted bytes and written through
' frmMainMDI.BRALANOR232_Write. Waits clear bDelay, arm tmrWait and spin DoEvents until bDelay is
' True. ABLIGHT_cmbDevicesList index 1 selects the alternate message set, the doubled address and
' these waits. The address change instead sends a binary frame and is watched by a background
' thread.
Imports System.Threading

Partial Public Class frmABLIGHT
    Inherits System.Windows.Forms.Form

#Region "ABLIGHT2 interaction"

#End Region

#Region "UPDATE FIRMWARE"
#End Region

    ''' <summary>
    ''' Starts a scan of the device at addH/addL. With device index 1 it sends three requests with
    ''' waits and then blocks on the warning panel. Otherwise it sends a single request and returns
    ''' without waiting.
    ''' </summary>
    Private Sub btnInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInit.Click
        Dim sMsg As String
        Dim m As String
        Dim addH_ As String
        Dim addL_ As String
        Dim mVal1 As Byte
        Dim mVal2 As Byte
        Dim bMsg(0 To 32) As Byte

#Region "UPDATE FIRMWARE"
        ' Set before the connection check, so it is True even when nothing is sent.
        procedureStarted = True
#End Region

        ' With connectType 0 the lists are left as they are and nothing goes out.
        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If

        ' Buttons disabled here are enabled again only at the end of the index 1 path below.
        If Me.ABLIGHT_cmbDevicesList.SelectedIndex = 1 Then
            changeBtnStatus(False)
        End If

        ' Hex gives no padding, so addH = 1 and addL = 0 produce "10 ", one token only while each
        ' value is a single hex digit.
        addH_ = Hex(addH.Value).ToString
        addL_ = Hex(addL.Value).ToString
        m = addH_ & addL_ & " "

        ' Index 1 repeats the address token ("10 10 "); any other index follows it with "01 " ("10
        ' 01 ").
        If Me.ABLIGHT_cmbDevicesList.SelectedIndex = 1 Then
            m = m & m
        Else
            m = m & "01 "
        End If

#Region "Delete Config List"
        lstConf.Items.Clear()
#End Region

#Region "Delete Result List"
        lblResult.Items.Clear()
#End Region

#Region "Delete Group List"
        lstGroups.Items.Clear()
#End Region

        ' Lets the cleared lists repaint before the blocking waits below.
        My.Application.DoEvents()

        If Me.ABLIGHT_cmbDevicesList.SelectedIndex = 1 Then
            sMsg = "F8 07 " & m & "30 "
            sMsg = sMsg & "02 " 'CONFIG + GROUP
            sMsg = sMsg & calcoloCRC(sMsg)
            ' Each token is "XX " so i runs 1, 4, 7, and i \ 3 gives 0, 1, 2. Digits map by Asc -
            ' 48 and letters by a further - 7, so only uppercase hex works. For "F8": F gives
            ' 70-48-7 = 15, times 16 = 240, plus 8 = 248.
            For i As Integer = 1 To Len(sMsg) Step 3
                mVal1 = Asc(Mid(sMsg, i, 1)) - 48 'Carattere 1
                If mVal1 > 9 Then
                    mVal1 = mVal1 - 7
                End If
                mVal1 = mVal1 * 16

                mVal2 = Asc(Mid(sMsg, i + 1, 1)) - 48
                If mVal2 > 9 Then
                    mVal2 = mVal2 - 7
                End If
                mVal1 = mVal1 + mVal2

                ' The byte is sent inverted, so 248 (F8) goes out as 7 (07).
                mVal1 = Not mVal1

                bMsg(i \ 3) = mVal1
            Next

            bDelay = False
            tmrWait.Interval = 1000
            tmrWait.Enabled = True

            ' (Len + 1) / 3 counts the tokens whether or not the string ends with a space. Nine
            ' characters give 10/3, which converts to 3. Eight characters give 3 exactly.
            frmMainMDI.BRALANOR232_Write(bMsg, 0, (Len(sMsg) + 1) / 3, False, True)
            ' bDelay is cleared above and tmrWait is armed with the wait time, so this loop keeps
            ' the UI responsive until bDelay turns True.
            Do Until bDelay
                My.Application.DoEvents()
            Loop
        End If

        If Me.ABLIGHT_cmbDevicesList.SelectedIndex = 1 Then
            sMsg = "78 0B " & m & "30 "
            ' Format "00" writes the list index in decimal, and the converter reads it as hex; the
            ' two agree for indexes 0 to 9.
            sMsg = sMsg & "AD " & Format(cmbList.SelectedIndex, "00") & " 00 00 00 "
        Else
            sMsg = "98 08 " & m & "30 "
            ' List index 4 sends FF in place of the index.
            If cmbList.SelectedIndex <> 4 Then
                sMsg = sMsg & "DA " & Format(cmbList.SelectedIndex, "00") & " "
            Else
                sMsg = sMsg & "DA FF "
            End If
        End If
        sMsg = sMsg & calcoloCRC(sMsg)

        For i As Integer = 1 To Len(sMsg) Step 3
            mVal1 = Asc(Mid(sMsg, i, 1)) - 48 'Carattere 1
            If mVal1 > 9 Then
                mVal1 = mVal1 - 7
            End If
            mVal1 = mVal1 * 16

            mVal2 = Asc(Mid(sMsg, i + 1, 1)) - 48
            If mVal2 > 9 Then
                mVal2 = mVal2 - 7
            End If
            mVal1 = mVal1 + mVal2

            mVal1 = Not mVal1

            bMsg(i \ 3) = mVal1
        Next

        If Me.ABLIGHT_cmbDevicesList.SelectedIndex = 1 Then
            bDelay = False
            ' The index 1 wait is 25000 ms, except list index 5, which waits 5000 ms.
            If cmbList.SelectedIndex <> 5 Then
                tmrWait.Interval = 25000
            Else
                tmrWait.Interval = 5000
            End If
            tmrWait.Enabled = True
        End If

        ' For other devices no timer is armed here and the method returns after this write.
        frmMainMDI.BRALANOR232_Write(bMsg, 0, (Len(sMsg) + 1) / 3, False, True)

        If Me.ABLIGHT_cmbDevicesList.SelectedIndex = 1 Then
            Do Until bDelay
                My.Application.DoEvents()
            Loop
            'Si richiedono le info sui devices individuati
            sMsg = "F8 07 " & m & "30 "
            ' After the wait, a further request is sent that differs from the first one only in
            ' this token (00 instead of 02).
            sMsg = sMsg & "00 "
            sMsg = sMsg & calcoloCRC(sMsg)
            For i As Integer = 1 To Len(sMsg) Step 3
                mVal1 = Asc(Mid(sMsg, i, 1)) - 48 'Carattere 1
                If mVal1 > 9 Then
                    mVal1 = mVal1 - 7
                End If
                mVal1 = mVal1 * 16

                mVal2 = Asc(Mid(sMsg, i + 1, 1)) - 48
                If mVal2 > 9 Then
                    mVal2 = mVal2 - 7
                End If
                mVal1 = mVal1 + mVal2

                mVal1 = Not mVal1

                bMsg(i \ 3) = mVal1
            Next

            bDelay = False
            tmrWait.Interval = 1000
            tmrWait.Enabled = True

            frmMainMDI.BRALANOR232_Write(bMsg, 0, (Len(sMsg) + 1) / 3, False, True)
            Do Until bDelay
                My.Application.DoEvents()
            Loop

            ' The warning text is refreshed before the panel is shown.
            pnlWarning.BringToFront()
            updateWarningLabel()
            pnlWarning.Visible = True

            ' Blocks the handler, pumping messages, until something hides pnlWarning. Only then
            ' are the buttons enabled again.
            Do
                My.Application.DoEvents()
            Loop While pnlWarning.Visible

            changeBtnStatus(True)
        End If

    End Sub

    ''' <summary>
    ''' Joins four language strings, 444 to 447, with single spaces.
    ''' </summary>
    Private Sub updateWarningLabel()
        lblWarning.Text = globalForm.getLanguageText(444, 255) & " " & globalForm.getLanguageText(445, 255) & " " & globalForm.getLanguageText(446, 255) & " " & globalForm.getLanguageText(447, 255)
    End Sub

    'GESTIONE CONFIGURAZIONE
    Private Sub tmrCycle_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCycle.Tick
        Dim mVal1 As Byte
        Dim mVal2 As Byte
        Dim bMsg(0 To 32) As Byte

        ' iRepeat alternates 0, 1, 0, so successive ticks send sMsgFind(0) and sMsgFind(1) in
        ' turn. It is reset to 0 on start, so the first tick sends element 1.
        iRepeat = (iRepeat + 1) Mod 2
        ' Same hex-to-inverted-byte conversion as in btnInit_Click, applied to the prepared
        ' request.
        For i As Integer = 1 To Len(sMsgFind(iRepeat)) Step 3
            mVal1 = Asc(Mid(sMsgFind(iRepeat), i, 1)) - 48 'Carattere 1
            If mVal1 > 9 Then
                mVal1 = mVal1 - 7
            End If
            mVal1 = mVal1 * 16

            mVal2 = Asc(Mid(sMsgFind(iRepeat), i + 1, 1)) - 48
            If mVal2 > 9 Then
                mVal2 = mVal2 - 7
            End If
            mVal1 = mVal1 + mVal2

            mVal1 = Not mVal1

            bMsg(i \ 3) = mVal1
        Next

        frmMainMDI.BRALANOR232_Write(bMsg, 0, (Len(sMsgFind(iRepeat)) + 1) / 3, False, True)
    End Sub

    ''' <summary>
    ''' Toggles the cyclic dimming status poll for the selected group. The button's back colour is
    ''' the only on/off state.
    ''' </summary>
    Private Sub btnGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup.Click
        Dim sIndHex As String

        If lstGroups.SelectedIndex = -1 Then
            Exit Sub
        End If

        'Start address: 4000 for the addressing of group 0 of 8x41B scenaries
        'First byte of address: 40, 42, 44,..., 4E
        sIndHex = " " & Hex(grpH.Value) & Hex(lstGroups.SelectedIndex \ 2)

        If frmMainMDI.connectType = 0 Then
            Exit Sub
        End If

        ' sIndHex is " " & Hex(grpH) & Hex(index \ 2). grpH = 4 with row 5 selected gives " 42",
        ' written twice as the address. The text at columns 36 to 46 of the first config row
        ' chooses between the two message pairs.
        If Mid(lstConf.Items(0).ToString, 36, 11) = "ABRx | ABDI" Or
           Mid(lstConf.Items(0).ToString, 36, 11) = "---- | ABDI" Then
            sMsgFind(0) = "40 07" & sIndHex & sIndHex & " 7E C1 "
            sMsgFind(1) = "40 07" & sIndHex & sIndHex & " 7E 41 "
        Else
            sMsgFind(0) = "48 07" & sIndHex & sIndHex & " 4E 03 "
            sMsgFind(1) = "48 07" & sIndHex & sIndHex & " 4E 01 "
        End If

        'caclulating the CRC and the sum
        sMsgFind(0) = sMsgFind(0) & calcoloCRC(sMsgFind(0))
        ' Both alternating requests are completed with their CRC before polling starts, so the
        ' timer only converts and sends.
        sMsgFind(1) = sMsgFind(1) & calcoloCRC(sMsgFind(1))

        'enabling of the cyclic request of the Dimming Status Request FROM 8x41B to ABLight.
        If btnGroup.BackColor = Color.FromArgb(8, 8, 8) Then
            ' RGB(8, 8, 8) means idle. Switching on turns the button beige, starts tmrCycle and
            ' disables the other commands so they cannot interleave with the poll.
            btnGroup.BackColor = Color.Beige
            iRepeat = 0 'At start -> First element of arrives
            tmrCycle.Enabled = True
            btnClear.Enabled = False
            btnCommand.Enabled = False
            btnCloseW.Enabled = False
            btnInit.Enabled = False
            btnStatus.Enabled = False
        Else
            ' The second click restores the idle colour, stops the poll and enables the commands
            ' again.
            btnGroup.BackColor = Color.FromArgb(8, 8, 8)
            tmrCycle.Enabled = False
            btnClear.Enabled = True
            btnCloseW.Enabled = True
            btnCommand.Enabled = True
            btnInit.Enabled = True
            btnStatus.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' When the group menu opens, it labels the selected device and ticks its groups from the
    ''' stored mask.
    ''' </summary>
    Private Sub cmsGroups_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsGroups.VisibleChanged
        If cmsGroups.Visible = True Then
            If lstConf.SelectedIndex = -1 Then
                Exit Sub
            End If

            ' The last two characters of this text hold the device number, which tsmGrp1_Click
            ' parses back.
            tstbADD.Text = "DALI " & globalForm.getLanguageText(433, 255) & " " & Strings.Right("00" & lstConf.SelectedIndex.ToString, 2)

            ' Bit k - 1 of vGroups corresponds to tsmGrpk; a mask of 5 ticks groups 01 and 03.
            tsmGrp01.Checked = (vGroups(lstConf.SelectedIndex) And 1) <> 0
            tsmGrp02.Checked = (vGroups(lstConf.SelectedIndex) And 2) <> 0
            tsmGrp03.Checked = (vGroups(lstConf.SelectedIndex) And 4) <> 0
            tsmGrp04.Checked = (vGroups(lstConf.SelectedIndex) And 8) <> 0
            tsmGrp05.Checked = (vGroups(lstConf.SelectedIndex) And 16) <> 0
            tsmGrp06.Checked = (vGroups(lstConf.SelectedIndex) And 32) <> 0
            tsmGrp07.Checked = (vGroups(lstConf.SelectedIndex) And 64) <> 0
            tsmGrp08.Checked = (vGroups(lstConf.SelectedIndex) And 128) <> 0
            tsmGrp09.Checked = (vGroups(lstConf.SelectedIndex) And 256) <> 0
            tsmGrp10.Checked = (vGroups(lstConf.SelectedIndex) And 512) <> 0
            tsmGrp11.Checked = (vGroups(lstConf.SelectedIndex) And 1024) <> 0
            tsmGrp12.Checked = (vGroups(lstConf.SelectedIndex) And 2048) <> 0
            tsmGrp13.Checked = (vGroups(lstConf.SelectedIndex) And 4096) <> 0
            tsmGrp14.Checked = (vGroups(lstConf.SelectedIndex) And 8192) <> 0
            tsmGrp15.Checked = (vGroups(lstConf.SelectedIndex) And 16384) <> 0
            tsmGrp16.Checked = (vGroups(lstConf.SelectedIndex) And 32768) <> 0
        End If
    End Sub

    ''' <summary>
    ''' Shared handler for the 16 group items. It flips the item's tick and its bit in vGroups,
    ''' sends one set or reset command and updates the group list text.
    ''' </summary>
    Private Sub tsmGrp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmGrp01.Click, tsmGrp02.Click, tsmGrp03.Click, tsmGrp04.Click, tsmGrp05.Click, tsmGrp06.Click, tsmGrp07.Click, tsmGrp08.Click, tsmGrp09.Click, tsmGrp10.Click, tsmGrp11.Click, tsmGrp12.Click, tsmGrp13.Click, tsmGrp14.Click, tsmGrp15.Click, tsmGrp16.Click
        Dim tmp As ToolStripMenuItem
        Dim sMode As String
        Dim sGroup As String
        Dim bMsg(0 To 32) As Byte
        Dim mVal1 As Byte
        Dim mVal2 As Byte
        Dim addH_ As String
        Dim addL_ As String
        Dim tmpAdd As Integer
        Dim addHL As String

        tmp = sender
        ' The item name's last two digits minus one, in two-digit hex: tsmGrp12 gives 11, which is
        ' "0B".
        sGroup = Strings.Right("00" & Hex(Integer.Parse(Strings.Right(tmp.Name, 2)) - 1), 2)

        addH_ = Hex(addH.Value).ToString
        addL_ = Hex(addL.Value).ToString
        addHL = addH_ & addL_ & " "

        If Me.ABLIGHT_cmbDevicesList.SelectedIndex = 1 Then
            addHL = addHL & addHL
        Else
            addHL = addHL & "01 "
        End If

        ' Device number taken from the menu label set when the menu opened.
        tmpAdd = Integer.Parse(Strings.Right(tstbADD.Text, 2))

        ' A ticked item is cleared with mode "70" and an unticked one is set with mode "60". The
        ' same bit position is reset or set in vGroups.
        If tmp.Checked Then
            'Reset Bit
            tmp.Checked = False
            sMode = "70"
            vGroups(tmpAdd) = Integer.Parse(vGroups(tmpAdd) And Not (1 << Integer.Parse(sGroup, Globalization.NumberStyles.AllowHexSpecifier)))
        Else
            'Set Bit
            tmp.Checked = True
            sMode = "60"
            vGroups(tmpAdd) = Integer.Parse(vGroups(tmpAdd) Or (1 << Integer.Parse(sGroup, Globalization.NumberStyles.AllowHexSpecifier)))
        End If

        'b.1) Seleziono il singolo device per poterlo poi inserire in un gruppo:
        '"DALI" + "Short Addres Device" +                                           "COMANDO 1" + "SA Dev" + "Group" + "OPZ" 98 0A 
        'b.2) Setto/resetto l'i-esimo bit facendolo corrispondere all'i-esimo gruppo:
        '"DALI" + "Short Addres Device" +                                           "COMANDO 2" + "Group"    + "OPZ"
        Dim sMsg As String
        ' The device goes out in hex, so device 12 becomes "0C", while the list text uses decimal.
        sMsg = "98 0A " & addHL & "30 "
        sMsg = sMsg & "20 " & sGroup & " " & Strings.Right("00" & Hex(Integer.Parse(Strings.Right(tstbADD.Text, 2))), 2) & " " & sMode & " "
        sMsg = sMsg & calcoloCRC(sMsg)

        For i As Integer = 1 To Len(sMsg) Step 3
            mVal1 = Asc(Mid(sMsg, i, 1)) - 48 'Carattere 1
            If mVal1 > 9 Then
                mVal1 = mVal1 - 7
            End If
            mVal1 = mVal1 * 16

            mVal2 = Asc(Mid(sMsg, i + 1, 1)) - 48
            If mVal2 > 9 Then
                mVal2 = mVal2 - 7
            End If
            mVal1 = mVal1 + mVal2

            mVal1 = Not mVal1

            bMsg(i \ 3) = mVal1
        Next

        ' Waits about a second before the group list is changed locally.
        bDelay = False
        tmrWait.Interval = 1000
        tmrWait.Enabled = True

        frmMainMDI.BRALANOR232_Write(bMsg, 0, (Len(sMsg) + 1) / 3, False, True)
        Do Until bDelay
            My.Application.DoEvents()
        Loop

        'update groupslist group command, displaying the new device(s)
        updateGroupList(Int16.Parse(sGroup, Globalization.NumberStyles.AllowHexSpecifier) - 1, sMode, Int16.Parse(tmpAdd) + 1)
    End Sub

    ''' <summary>
    ''' Edits one lstGroups row to add or remove a device. The caller passes the group as the
    ''' zero-based number minus one, so row (group + 1) * 2 + 1 is 1 for group 0 and 23 for group
    ''' 11. dev is the device number plus one.
    ''' </summary>
    Private Sub updateGroupList(ByVal group As Int16, ByVal mode As String, ByVal dev As Int16)
        'dev is the 1 based device address or position compared to the corresponding group
        Dim s_dev As String
        Dim s_group As String
        Dim bFind As Boolean
        Dim i As Integer

        ' Two-digit decimal form of the device number, matching the tokens already in the row.
        s_dev = Strings.Right("00" & (dev - 1).ToString, 2)
        bFind = False

        'display the new device and place it into the group, according to the change command (60 or 70)
        'adds 1 to group for the identification of Groups with odd index (from 1 on).
        'specific of 8x41B application functioning
        '(group + 1) * 2 + 1 -> index in lstGroups of group + 1
        s_group = lstGroups.Items((group + 1) * 2 + 1).ToString
        ' Rows look like " > [05 19 25]". Dropping the four leading characters and the closing
        ' bracket leaves the space-separated tokens, or "---".
        s_group = Mid(s_group, 5)
        s_group = Strings.Left(s_group, s_group.Length - 1)
        Select Case mode
            Case "60"
                ' An empty group becomes a one-device list.
                If s_group = "---" Then
                    'no devices associated to the specified group
                    s_group = " > [" & s_dev & "]"
                    bFind = True
                Else
                    ' Tokens sit at 1, 4, 7. The new device is inserted before the first token
                    ' with a larger number, which keeps the row in ascending order.
                    For i = 1 To s_group.Length - 1 Step 3
                        'find seat for new device in the group
                        If Integer.Parse(Mid(s_group, i, 2)) > dev - 1 Then
                            'insert ordered new device i.e. 05 19 25 34 => insert '20' => 05 19 20 25 34
                            s_group = Trim(Strings.Left(s_group, i - 1) & s_dev & " " & Mid(s_group, i))

                            s_group = " > [" & s_group & "]"
                            bFind = True
                            Exit For
                        End If
                    Next
                End If

                ' No larger token was found, so the device goes at the end: "05 19" with 25 gives
                ' "05 19 25".
                If bFind = False Then
                    s_group = " > [" & s_group & " " & s_dev & "]"
                End If
            Case "70"
                Select Case s_group
                    ' An empty group leaves the row unchanged.
                    Case "---"
                        'no devices to be removed
                        Exit Sub
                    Case Else
                        'remove the device from the group query
                        For i = 1 To s_group.Length - 1 Step 3
                            If Integer.Parse(Mid(s_group, i, 2)) = dev - 1 Then
                                'delete device from query
                                'if is first of the querylist, starting positions
                                If i > 1 Then
                                    ' Removing 19 from "05 19 25" joins "05 " and "25" into "05
                                    ' 25". Removing the last token leaves a trailing space that
                                    ' Trim drops.
                                    s_group = Trim(Strings.Left(s_group, i - 1) & Mid(s_group, i + 3))
                                Else
                                    s_group = Mid(s_group, i + 3)
                                End If

                                ' Removing the only device brings back the "---" marker.
                                If s_group = "" Then
                                    s_group = " > [---]"
                                Else
                                    s_group = " > [" & s_group & "]"
                                End If

                                Exit For
                            End If
                        Next
                End Select
        End Select

        lstGroups.Items((group + 1) * 2 + 1) = s_group
    End Sub

    ''' <summary>
    ''' Opens the scene view for the gateway address. It needs a selected configuration row, and the
    ''' button stays disabled afterwards.
    ''' </summary>
    Private Sub btnScenes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScenes.Click
        Dim m As String
        Dim addH_ As String
        Dim addL_ As String

        'insert a check on not existing selected element
        If lstConf.Items.Count <= 0 Then
            Exit Sub
        End If

        If lstConf.SelectedIndex = -1 Then
            Exit Sub
        End If

        btnScenes.Enabled = False

        addH_ = Hex(addH.Value).ToString
        addL_ = Hex(addL.Value).ToString
        ' The address prefix is built the same way as in btnInit_Click.
        m = addH_ & addL_ & " "

        If Me.ABLIGHT_cmbDevicesList.SelectedIndex = 1 Then
            m = m & m
        Else
            m = m & "01 "
        End If

        ' Shows the scene view first, then passes it the address prefix.
        frmMainMDI.showDALIscenes()
        frmMainMDI.updateDALIscenes(m)
    End Sub

    ''' <summary>
    ''' Opens the address change panel showing the selected device's current address as two decimal
    ''' digits.
    ''' </summary>
    Private Sub btnAddChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddChange.Click

        If lstConf.Items.Count <= 0 Then
            Exit Sub
        End If

        If lstConf.SelectedIndex = -1 Then
            Exit Sub
        End If

        btnAddChange.Enabled = False

        lblCurrAdd.Text = Strings.Right("00" & lstConf.SelectedIndex.ToString, 2)
        pnlAddChange.Visible = True
        btnAddChange.Enabled = False
        btnExec.Visible = True
    End Sub

    ''' <summary>
    ''' Closing the panel enables the button again and hides the previous answer.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        pnlAddChange.Visible = False
        btnAddChange.Enabled = True
        lblAnswer.Visible = False
    End Sub

    ''' <summary>
    ''' Device index 1 uses the ABLIGHT1 path; every other index uses the binary frame path.
    ''' </summary>
    Private Sub btnExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExec.Click
        If Me.ABLIGHT_cmbDevicesList.SelectedIndex = 1 Then
            changeDaliDevAddressForABLIGHT1(sender, e)
        Else
            changeDaliDevAddressForABLIGHT2()
        End If
    End Sub

    ''' <summary>
    ''' Does nothing while connectType is 0.
    ''' </summary>
    Private Sub changeDaliDevAddressForABLIGHT2()
        If globalForm.connectType = 0 Then
            Exit Sub
        End If

        changeDaliDevAddressProcedureStart()
    End Sub

    ''' <summary>
    ''' Builds and sends the address change frame, then starts a watcher thread. The waiting flag
    ''' and the zeroed counter are set before the send so that an early answer is not lost.
    ''' </summary>
    Public Sub changeDaliDevAddressProcedureStart()
        Dim ABLIGHT2_queryDALIparameterThread As System.Threading.Thread

        Array.Clear(ABLIGHT2_DALIDeviceChangeAddressRequestFromABLIGHT2Frame, 0, ABLIGHT2_DALIDeviceChangeAddressRequestFromABLIGHT2Frame.Length)

        ABLIGHT2_DALIDeviceChangeAddressRequestFromABLIGHT2Frame = DALIDeviceChangeAddressRequestFromABLIGHT2Frame()
        ABLIGHT2_timeoutCounterAdrChange = 0

        Call changeBtnStatus(False) 'disable buttons

        ' The watcher thread ends its wait once this flag is cleared.
        DALIdimmerAdrChangeResponseFlagWaiting = True  'set this flag if we do not exit with failure immediately

        btnExec.Visible = False

        globalForm.lights.lblAnswer.BackColor = Color.White
        globalForm.lights.lblAnswer.Text = "Wait"
        If bOldABLIGHT = False Then
            globalForm.lights.lblAnswer.Visible = True
        End If

        ' The thread is created before the frame is sent but only started afterwards, so counting
        ' begins after the send.
        ABLIGHT2_queryDALIparameterThread = New System.Threading.Thread(AddressOf _threadDALIdataChangeDeviceAddressProcedure)

        ABLIGHT2SendMessage(ABLIGHT2_DALIDeviceChangeAddressRequestFromABLIGHT2Frame)

        ABLIGHT2_queryDALIparameterThread.Start()
    End Sub

    ''' <summary>
    ''' Polls every 100 ms until DALIdimmerAdrChangeResponseFlagWaiting is cleared or the counter
    ''' passes timerOverflowAdrChange. A limit of 30 gives up after 31 ticks, about 3.1 s. The wait
    ''' cursor is reapplied on each pass.
    ''' </summary>
    Private Sub _threadDALIdataChangeDeviceAddressProcedure()
        Do While True
            SupportFunctionsClass.IndirectChangeCursor(Me, Cursors.WaitCursor)

            Thread.Sleep(100)

            ABLIGHT2_timeoutCounterAdrChange = ABLIGHT2_timeoutCounterAdrChange + 1

            If ABLIGHT2_timeoutCounterAdrChange > timerOverflowAdrChange Then
                Console.WriteLine("FrmDALIdimmer: TimeOut DALI DEVICE ADDRESS CHANGE")
                Me.DALIdimmerAdrChangeResponseFlagWaiting = False

                SupportFunctionsClass.IndirectChangeCursor(Me, Cursors.Default)
                ' The label is changed through BeginInvoke because this code runs on the worker
                ' thread. It turns red with the time-out text.
                ABLIGHT2_timeoutCounterAdrChange = 0

                'write in the myform parameters for display.
                BeginInvoke(Sub()
                globalForm.lights.lblAnswer.BackColor = Color.Red
                globalForm.lights.lblAnswer.Text = globalForm.getLanguageText(952, 255) '"Time Out"
                            End Sub)

                Call changeBtnStatus(True)
                Exit Sub
            End If

            ' A cleared flag ends the wait with the answer label left as it is.
            If DALIdimmerAdrChangeResponseFlagWaiting = False Then
                'write in the myform parameters for display.
                SupportFunctionsClass.IndirectChangeCursor(Me, Cursors.Default)
                ABLIGHT2_timeoutCounterAdrChange = 0

                Call changeBtnStatus(True)

                Exit Sub
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Builds the 10-byte address change frame. Unlike the string commands, its bytes are not
    ''' inverted.
    ''' </summary>
    Public Function DALIDeviceChangeAddressRequestFromABLIGHT2Frame() As Byte()
        Dim DALIDeviceFrame(0 To 9) As Byte
        Dim crcRet() As Byte

        'DALIdevice command structure change for DALI DEVICE ADDRESS
        '98 09 1000 01 30 C000 0A 0B CRC1 CRC2

        'Bus structure
        'H command type 98 command.
        'L Payload type 09 length.
        'MEX-RES-DALIdev
        'H msg class RESERVED = 10 
        'MEX-DestinationAddress 0B00h
        'L source address 00
        'OPT - 0B 09h ABDDLESS COMMAND
        'L dali command 1000 10 AAAADDDD

        DALIDeviceFrame(0) = &H98
        DALIDeviceFrame(1) = &H9
        ' addH and addL texts are joined and read as hex: "1" and "0" give 16.
        DALIDeviceFrame(2) = Integer.Parse(globalForm.lights.addH.Text & globalForm.lights.addL.Text, System.Globalization.NumberStyles.AllowHexSpecifier)
        DALIDeviceFrame(3) = &H1
        DALIDeviceFrame(4) = &H30
        DALIDeviceFrame(5) = &HC0
        ' The current address is read in decimal, so "07" gives 7.
        DALIDeviceFrame(6) = Convert.ToByte(lblCurrAdd.Text)
        ' The new address comes from two decimal digits: 2 and 5 give 25.
        DALIDeviceFrame(7) = Convert.ToByte(numDALIaddH.Value * 10 + numDALIaddL.Value)

        ' The CRC is computed while the last two bytes are still zero, and its two result bytes
        ' then fill those positions.
        crcRet = SupportFunctionsClass.crcCalc(DALIDeviceFrame, 0)

        DALIDeviceFrame(DALIDeviceFrame.Length - 2) = crcRet(0)
        DALIDeviceFrame(DALIDeviceFrame.Length - 1) = crcRet(1)

        Return DALIDeviceFrame
    End Function

End Class
