' Lists the IoT devices reported over the active link, pushes firmware to a chosen set of them,
' and runs a UDP multicast search. A list request goes out on the TCP client stream (connect type
' 2) or the web socket (type 3). Frames passed to AVEbusParseDplusCommand go to dominaPlus, whose
' events fill lstData, and lstData is bound to the grid. The upgrade runs on a worker thread that
' sends OTA_START, then the file in chunks, then OTA_STOP for each device, and resets the devices
' that succeeded. It polls Boolean flags that AVEbusParseotaSubcommand sets when the matching
' replies arrive. actualDeviceSelected is shared: the reply parser matches MACs against it, and
' the worker reassigns it for each device in turn.
Imports System.IO
Imports System.Timers
Imports System.Net.Sockets
Imports GarnoBex
Imports System.Net
Imports System.Threading
Imports System.Security.Cryptography
Imports LibFileFirmwareMerger
Imports System.Text

Public Class frmIotDevManager
    ''' <summary>
    ''' Read only by frmIotDevManagerLoad, so it must be set before that call to hide the list and
    ''' search buttons.
    ''' </summary>
    Public setBtnNotVisible As Boolean = False
    Private WithEvents dominaPlus As New BRIBELIADominaPlus 'questa classe deve istanziare 1 volta sola!
    ''' <summary>
    ''' Ten-second timer that ends a list request when no answer comes. The click handler makes it
    ''' one-shot by setting AutoReset to False, and each partial answer restarts it.
    ''' </summary>
    Dim getIotListTimer As New Timers.Timer(10000)
    Dim avebus As New AVEbus
    ''' <summary>
    ''' Placeholder until a row is chosen; its fwVer "0" parses as hex 0. The OTA reply parser
    ''' compares incoming MACs with this device's MAC, and the upgrade thread points it at each
    ''' device in turn.
    ''' </summary>
    Dim actualDeviceSelected As New Device(0, "", "", "", "", "", "", "", "", True, "0")
    ''' <summary>
    ''' Full path of the chosen firmware file. Nothing and "" both mean no file, because VB treats a
    ''' Nothing string as equal to "".
    ''' </summary>
    Dim otaFileName As String = ""
    ''' <summary>
    ''' True while a list request is open; partial answers that arrive while it is False are
    ''' ignored.
    ''' </summary>
    Dim iotListRequest As Boolean = False
    ''' <summary>
    ''' The three OTA flags are set by AVEbusParseotaSubcommand when a reply for the current device
    ''' arrives, and are polled and cleared by the upgrade thread.
    ''' </summary>
    Dim otaStartOkReceived As Boolean = False
    Dim otaChunkOkReceived As Boolean = False
    Dim otaStopOKReceived As Boolean = False
    ''' <summary>
    ''' Outcome of the last OTA_STOP or OTA_CHECK reply: 2 for OK, 1 for SB_ERROR. It is put back to
    ''' 0 only after the upgrade thread consumes a success.
    ''' </summary>
    Dim otaSuccess As Integer = 0
    ''' <summary>
    ''' Set by the Stop button and checked in every wait loop of the upgrade thread, which clears it
    ''' when it acts on it.
    ''' </summary>
    Dim fwUpgradeAbortRequest As Boolean = False
    ''' <summary>
    ''' Running 1-based index given to each device as list answers arrive; reset when a new request
    ''' starts.
    ''' </summary>
    Dim devListCounter As Integer = 0
    ''' <summary>
    ''' MAC filter for the UDP search, where empty means any responder is accepted; rnDiscoveryIp
    ''' receives the last IP the search accepted.
    ''' </summary>
    Dim rnDiscoveryMac As String = ""
    Dim rnDiscoveryIp As String = ""
    ''' <summary>
    ''' Guard that allows one search thread at a time; set by rnDiscovery and cleared when the
    ''' search thread finishes.
    ''' </summary>
    Dim rnDiscoveryStarted As Boolean = False
    Dim utility As New SupportFunctionsClass
    Dim appostring As String
    ''' <summary>
    ''' Fetched again from the client before each write instead of being kept from call to call.
    ''' </summary>
    Dim iotNetStream As NetworkStream
    ''' <summary>
    ''' Bound as the grid's DataSource in InitDevicesList, so adding or clearing items changes the
    ''' rows. The handlers below use a grid row index directly as an index into this list.
    ''' </summary>
    Dim lstData As New System.ComponentModel.BindingList(Of Device)
    ''' <summary>
    ''' Devices for the current upgrade, sorted by index; filled only by fillSelectedDeviceList and
    ''' walked in order by the upgrade thread.
    ''' </summary>
    Dim lstDeviceSelected As New List(Of Device)

    ''' <summary>
    ''' Has no Handles clause, so it runs only when called. Each call rebuilds the grid columns
    ''' through InitDevicesList, which also empties lstData, so any listed devices are lost.
    ''' </summary>
    Public Sub frmIotDevManagerLoad()
        Me.Location = frmMainMDI.iotNetPos


        Me.Height = 351
        Me.Width = 780
        InitDevicesList()
        btnFwUpgrade.Visible = False
        If setBtnNotVisible Then
            btnGetIotList.Visible = False
            btnRNSearch.Visible = False
        Else
            btnGetIotList.Visible = True
            btnRNSearch.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Hides the window instead of closing it, so fields such as lstData, otaFileName and the
    ''' selection survive until the window is shown again.
    ''' </summary>
    Private Sub btnIotDevManager_Click(sender As Object, e As EventArgs) Handles btnIotPgClose.Click
        lblFwStatus.Text = ""
        pnlIotDevProg.Visible = False
        btnFwUpgrade.Visible = False
        lblRicercaInCorso.Visible = False
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Handles both single and double clicks. A row whose device is not alive is deselected at
    ''' once, so it cannot be part of a multi-row upgrade. Header clicks (RowIndex -1) and clicks on
    ''' an empty list do nothing.
    ''' </summary>
    Private Sub dgvtIotDevList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvtIotDevList.CellClick, dgvtIotDevList.CellDoubleClick
        If (lstData.Count > 0 And e.RowIndex >= 0) Then
            If (lstData.Item(e.RowIndex).alive = False) Then
                dgvtIotDevList.Rows(e.RowIndex).Selected = False
            End If
        Else
            If e.RowIndex = 0 Then
                'NOTHING
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on double-click together with the handler above. Only an alive device opens the
    ''' programming panel, as actualDeviceSelected; lstDeviceSelected is not filled here.
    ''' </summary>
    Private Sub dgwtIotDevList_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvtIotDevList.CellDoubleClick
        If (e.RowIndex >= 0) Then
            If (lstData.Item(e.RowIndex).alive = True) Then
                actualDeviceSelected = lstData(e.RowIndex)
                resetIotDevPageApparence()
                txbDevIotName.Text = actualDeviceSelected.name
                pnlIotDevProg.Visible = True
            Else
                'do nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' An interval of 10 is what btnIotFwUpgrade_Click leaves on frmMainMDI.tmrTCP when an upgrade
    ''' starts. Leaving the panel puts it back to 500 and requests a fresh device list, so the two
    ''' values must change together.
    ''' </summary>
    Private Sub pnlIotDevProgExit_Click(sender As Object, e As EventArgs) Handles btnIotDevProgExit.Click
        If (frmMainMDI.tmrTCP.Interval = 10) Then
            frmMainMDI.tmrTCP.Interval = 500
            btnGetIotList.PerformClick()
        End If
        'rispristino le label nell'exit
        pnlIotDevProg.Visible = False
        btnIotFwUpgrade.Visible = False
        lblFwInfo.Visible = False
        txbDevIotName.Text = ""
        ' Setting Nothing here counts as no file, because the upgrade thread's check against ""
        ' treats Nothing as equal to "".
        otaFileName = Nothing
        txbFwFileName.Text = ""
    End Sub

    ''' <summary>
    ''' Handles both the list's upgrade button and the panel's upgrade button. It copies the grid's
    ''' selected rows into lstDeviceSelected and opens the panel, and does nothing when no row is
    ''' selected.
    ''' </summary>
    Private Sub btnFwUpgrade_Click(sender As Object, e As EventArgs) Handles btnFwUpgrade.Click, btnIotFwUpgrade.Click
        If dgvtIotDevList.SelectedRows.Count > 0 Then
            fillSelectedDeviceList(dgvtIotDevList)
            txbDevIotName.Text = "Firmware Upgrade"
            resetIotDevPageApparence()
            pnlIotDevProg.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the Device behind each selected grid row, then sorts by index so devices are upgraded
    ''' in list order. For example, selecting the rows with index 5 and 2 gives the order 2, 5.
    ''' </summary>
    Private Sub fillSelectedDeviceList(iotDevList As DataGridView)
        lstDeviceSelected.Clear()
        For z As Integer = 0 To dgvtIotDevList.SelectedRows.Count - 1
            lstDeviceSelected.Add(lstData(dgvtIotDevList.SelectedRows(z).Index))
        Next

        lstDeviceSelected = (From a In lstDeviceSelected Order By a.index).ToList
    End Sub

    ''' <summary>
    ''' Builds a go-program frame for the uid of actualDeviceSelected and sends it on the active
    ''' link. Send errors are swallowed, and nothing is sent for connect types other than 2 and 3.
    ''' </summary>
    Private Sub btnIotDevGoProgram_Click(sender As Object, e As EventArgs)

        Dim goProgramMessage As New UidGoProgram
        Dim frame As Byte()
        frame = goProgramMessage.buildGoProgramFrame(actualDeviceSelected.uid)

        ' Every byte is inverted with Not before sending; for example, &H0F becomes &HF0.
        For k = 0 To frame.Length - 1 Step 1
            frame(k) = Not frame(k)
        Next

        If (frmMainMDI.connectType = 2) Then
            Try
                frmMainMDI.BRALANOR232_Write(frame, 0, frame.Length, False, True)
            Catch ex As Exception
            End Try
        End If

        If (frmMainMDI.connectType = 3) Then
            Try
                frmMainMDI.serial.webSocketSendData(frame)
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Starts a list request. It empties the list, resets the counter and arms the one-shot timer,
    ''' then sends. Type 2 writes to the TCP client's stream, type 3 sends on the web socket, and
    ''' any other type only shows a message.
    ''' </summary>
    Private Sub btnGetIotList_Click(sender As Object, e As EventArgs) Handles btnGetIotList.Click
        If (frmMainMDI.connectType = 2) Or (frmMainMDI.connectType = 3) Then
            AddHandler getIotListTimer.Elapsed, AddressOf getIotListTimeOut
            lstData.Clear()
            devListCounter = 0
            getIotListTimer.AutoReset = False
            getIotListTimer.Enabled = True
            btnFwUpgrade.Visible = False
            Me.Cursor = Cursors.Default
            lblRicercaInCorso.Visible = True
            Try
                Dim getDeviceListMsg() As Byte = dominaPlus.CreateMessage_IOT_GetDeviceList
                If (frmMainMDI.connectType = 2) Then
                    iotNetStream = frmMainMDI.serial.client.GetStream()
                    iotNetStream.Write(getDeviceListMsg, 0, getDeviceListMsg.Length)
                    iotListRequest = True
                ElseIf (frmMainMDI.connectType = 3) Then
                    frmMainMDI.serial.webSocketSendData(getDeviceListMsg)
                    iotListRequest = True
                End If
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                getIotListTimer.Enabled = False
                iotListRequest = False
                lblRicercaInCorso.Visible = True
            End Try
        Else
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(573, 255), " ", My.Resources.iTools, False, False)
        End If

    End Sub

    ''' <summary>
    ''' The flag is set before the abort frame goes out, so the upgrade thread stops at its next
    ''' poll even if the device never answers the abort.
    ''' </summary>
    Private Sub btnFwUpgradeAbort_Click(sender As Object, e As EventArgs) Handles btnFwUpgradeAbort.Click
        fwUpgradeAbortRequest = True
        sendOtaAbort()
    End Sub

    Private Sub sendOtaAbort()
        Dim toBeSent As Byte()
        Dim usr As String = "OTA"
        ' The abort payload is the upper-cased MAC of actualDeviceSelected, then character 29,
        ' then OTA_ABORT, wrapped by EncapsulateMessage under user "OTA". During an upgrade this
        ' is the device being programmed.
        Dim text As String = actualDeviceSelected.macAddr.ToString.ToUpper() & Chr(29) & "OTA_ABORT"
        toBeSent = dominaPlus.EncapsulateMessage(usr, text)
        lblFwStatus.Text = "Send OTA ABORT"
        If (frmMainMDI.connectType = 2) Then
            iotNetStream = globalForm.serial.client.GetStream()
            iotNetStream.Write(toBeSent, 0, toBeSent.Length)
        Else
            If (frmMainMDI.connectType = 3) Then
                frmMainMDI.serial.webSocketSendData(toBeSent)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads characters up to index 4, or up to index 6 when index 4 is not the separator, so a
    ''' shorter buffer throws. Characters 1 to 3 select the handler: "iot" frames go to dominaPlus,
    ''' whose events are handled below, and "ota" frames are parsed here.
    ''' </summary>
    Public Sub AVEbusParseDplusCommand(buffer As String)
        Dim str() As Char = buffer.ToCharArray
        Dim comparestr(4) As String
        Dim offset As Integer = 0
        comparestr(0) = str(1)
        comparestr(1) = str(2)
        comparestr(2) = str(3)
        ' The offset marks where the payload starts: 5 when character 29 is at index 4, 7 when it
        ' is at index 6 instead, and 5 in any other case.
        If Asc(str(4)) = 29 Then
            comparestr(3) = str(4)
            comparestr(4) = 0
            offset = 5
        Else
            comparestr(3) = 0
            If Asc(str(6)) = 29 Then
                offset = 7
            Else
                offset = 5
            End If
        End If
        If buffer(1) = "i" And buffer(2) = "o" And buffer(3) = "t" Then
            dominaPlus.ParseDplusCommand(System.Text.Encoding.UTF8.GetBytes(buffer))


        ElseIf buffer(1) = "o" And buffer(2) = "t" And buffer(3) = "a" Then
            ' The payload drops the first offset characters and the last 4. For example, a
            ' 40-character buffer with offset 5 passes characters 5 to 35, which is 31 characters.
            AVEbusParseotaSubcommand(buffer.Substring(offset, buffer.Length - offset - 4))
        End If


    End Sub

    ''' <summary>
    ''' Each answer restarts the 10 s timer, so a request times out only after 10 s with no answer
    ''' at all. RECEIVING adds one row. FINISHED closes the request, hides the searching label and
    ''' shows the upgrade button.
    ''' </summary>
    Private Sub myMessageReceived_iot_GetDeviceListPartialAnswer(sender As Object, e As BRIBELIADominaPlus.EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer) Handles dominaPlus.MessageReceived_iot_GetDeviceListPartialAnswer
        If iotListRequest = True Then
            getIotListTimer.Stop()
            getIotListTimer.Start()
            Select Case e.status
                Case BRIBELIADominaPlus.DeviceListStatus.RECEIVING
                    ' Unknown mesh types stay "Unk" and unknown uabc codes stay "UNKNOW". Such
                    ' devices are still listed, but checkOtaFileName rejects any uabc outside its
                    ' own cases.
                    Dim strMesh As String = "Unk"
                    Dim strDev As String = "UNKNOW"
                    devListCounter += 1
                    Select Case e.meshType
                        Case BRIBELIADominaPlus.MeshDevice.Access_Point
                            strMesh = "AP"
                        Case BRIBELIADominaPlus.MeshDevice.Root_Node
                            strMesh = "RN"
                        Case BRIBELIADominaPlus.MeshDevice.Node
                            strMesh = "N"
                    End Select

                    Select Case e.uabc
                        Case "002E"
                            strDev = "Relay"
                        Case "002F"
                            strDev = "Switch"
                        Case "0030"
                            strDev = "Shutter"
                        Case "0033"
                            strDev = "Eco 1"
                        Case "0034"
                            strDev = "Eco 3"
                        Case "0035"
                            strDev = "Multi 3"
                        Case "0036"
                            strDev = "Multi 2"
                        Case "0039"
                            strDev = "Relay DIN"
                        Case "003A"
                            strDev = "Thermo"
                        Case "003C"
                            strDev = "Dimmer"
                        Case "003D"
                            strDev = "Thermo"
                        Case Else
                    End Select

                    ' Adding to the bound list appends a grid row; for example, the third device
                    ' received gets index 3.
                    lstData.Add(New Device(devListCounter, strMesh, strDev, e.name, e.address, e.macAddr, e.devType, e.uabc, e.uid, e.alive, e.fwVer))
                Case BRIBELIADominaPlus.DeviceListStatus.FINISHED
                    iotListRequest = False
                    getIotListTimer.Enabled = False
                    Me.Cursor = Cursors.Default
                    btnFwUpgrade.Visible = True
                    lblRicercaInCorso.Visible = False
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Shares its name with the list handler; the event argument type tells the two apart. With
    ''' result True it shows one warning per address, and the text grows each time: for addresses A
    ''' and B, the first box shows A and the second shows A and B.
    ''' </summary>
    Private Sub myMessageReceived_iot_GetDeviceListPartialAnswer(sender As Object, e As BRIBELIADominaPlus.EventArgs_MessageReceived_iot_NotifyConnNotAvailable) Handles dominaPlus.MessageReceived_iot_NotifyConnNotAvailable
        If e.result = True Then
            Dim msg As String = frmMainMDI.getLanguageText(604, 255)
            For Each Id As String In e.ip_addresses
                msg += Id
                msg += "   "
                MessageBox.Show(msg, frmMainMDI.getLanguageText(605, 255), MessageBoxButtons.OK, MessageBoxIcon.Warning)
                frmMainMDI.serial.chkReteIOT.Checked = False
                frmMainMDI.serial.chkRete.Checked = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' Parses MAC, command and result separated by character 29. Input of 17 characters or fewer,
    ''' or one that does not split into exactly three fields, is ignored. The MAC must equal the
    ''' upper-cased MAC of actualDeviceSelected exactly, so replies for other devices, or with a
    ''' lower-case MAC, set no flag.
    ''' </summary>
    Public Sub AVEbusParseotaSubcommand(buffer As String)
        If buffer.Length > 17 Then
            Dim commandPieces As String() = buffer.Split(Chr(29))

            If commandPieces.Length = 3 Then
                Dim deviceMac As String
                Dim otaCommand As String
                Dim otaresult As String
                deviceMac = commandPieces(0)
                otaCommand = commandPieces(1)
                otaresult = commandPieces(2)

                Dim devMacStr As String = actualDeviceSelected.macAddr.ToUpper()
                If String.Equals(deviceMac, devMacStr) Then
                    If (otaCommand = "OTA_START") And (otaresult = "OK") Then
                        otaStartOkReceived = True
                    ElseIf (otaCommand = "OTA_CHUNK") And (otaresult = "OK") Then
                        otaChunkOkReceived = True
                    ElseIf (otaCommand = "OTA_CHECK") Or (otaCommand = "OTA_STOP") Then
                        otaStopOKReceived = True
                        If (otaresult = "OK") Then
                            otaSuccess = 2
                        ElseIf (otaresult = "SB_ERROR") Then
                            otaSuccess = 1
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes a list request that got no answer for 10 s, after which late answers are ignored. The
    ''' searching label and the hidden upgrade button stay as they are. The cursor goes through
    ''' IndirectChangeCursor because System.Timers.Timer raises Elapsed on a pool thread unless a
    ''' SynchronizingObject is set.
    ''' </summary>
    Private Sub getIotListTimeOut(source As Object, e As ElapsedEventArgs)
        iotListRequest = False
        getIotListTimer.Enabled = False
        SupportFunctionsClass.IndirectChangeCursor(Me, Cursors.Default)
    End Sub

    Private Sub btnIotChooseFwFile_Click(sender As Object, e As EventArgs) Handles btnIotChooseFwFile.Click
        ' apre una finestra con i file
        Dim opf As New OpenFileDialog
        ' Cancelling the dialog changes nothing. Picking a file shows its name, and shows the
        ' panel's upgrade button only when checkOtaFileName accepts the file for every selected
        ' row.
        If opf.ShowDialog = Windows.Forms.DialogResult.OK Then
            otaFileName = opf.FileName
            txbFwFileName.Text = "File selected: " & Path.GetFileName(opf.FileName)
            txbFwFileName.ForeColor = Color.White
            If checkOtaFileName(Path.GetFileName(opf.FileName)) Then
                btnIotFwUpgrade.Visible = True
            Else
                btnIotFwUpgrade.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The firmware type is the last "_" field including its extension, so "FW_v2_PRE.bin" gives
    ''' "PRE.bin". Each selected row must match the file for its uabc; the first mismatch or unknown
    ''' uabc shows the incompatibility text and returns False. actualDeviceSelected ends on the last
    ''' row checked, and with no row selected the result is True.
    ''' </summary>
    Private Function checkOtaFileName(name As String) As Boolean
        Dim newName As String() = Split(name, "_")
        Dim mergName As String
        Dim devFw As String
        If newName.Length > 0 Then
            devFw = newName(newName.Length - 1)
        Else
            devFw = ""
        End If
        lblFwInfo.Text = ""
        For k As Integer = 0 To dgvtIotDevList.SelectedRows.Count - 1
            actualDeviceSelected = lstData(dgvtIotDevList.SelectedRows(k).Index)
            Select Case actualDeviceSelected.uabc
                Case "002E" 'relay 

                    If devFw <> "PRE.bin" Then
                        'messagebox this device is relay and not pre
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    End If
                Case "002F" 'switch

                    If (devFw <> "DEV.bin" And devFw <> "DEMO.bin") Then
                        'messagebox this device is switch and not DEV
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    ElseIf devFw = "DEMO.bin" Then
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "Attention FW for demo board!!"
                    End If
                Case "0030" 'tap

                    If devFw <> "TAP.bin" Then
                        'messagebox this device is tap and not TAPNAME
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    End If
                Case "0033" 'eco1
                    ' ECO and MLT types also need the piece before the suffix. For example,
                    ' "FW_ECO_1.bin" rebuilds as "ECO_1.bin". A name without "_" has no such piece.
                    mergName = If(newName.Length > 1, newName(newName.Length - 2) & "_", "") & devFw
                    If mergName <> "ECO_1.bin" Then
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    End If
                Case "0034" 'eco3
                    mergName = If(newName.Length > 1, newName(newName.Length - 2) & "_", "") & devFw
                    If mergName <> "ECO_3.bin" Then
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    End If
                Case "0035" 'multi3
                    mergName = If(newName.Length > 1, newName(newName.Length - 2) & "_", "") & devFw
                    If mergName <> "MLT_3.bin" Then
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    End If
                Case "0036" 'multi2
                    mergName = If(newName.Length > 1, newName(newName.Length - 2) & "_", "") & devFw
                    If mergName <> "MLT_2.bin" Then
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    End If
                Case "0039" 'relay-din

                    If devFw <> "REL.bin" Then
                        'messagebox this device is relay din and not REL
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    End If
                Case "003A" 'thermo
                    If devFw <> "THR.bin" Then
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    End If
                Case "003C" 'dimmer normal 
                    If devFw <> "DIM.bin" Then
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    End If
                Case "003D" 'thermo asym
                    If devFw <> "THA.bin" Then
                        lblFwInfo.Visible = True
                        lblFwInfo.Text = "FW not compatible with some devices selected"
                        Return False
                    End If
                Case Else 'not a valid device
                    lblFwInfo.Visible = True
                    lblFwInfo.Text = "FW not compatible with some devices selected"
                    Return False
            End Select
        Next
        ' Only the demo warning can have been written when every device matches.
        lblFwInfo.Visible = lblFwInfo.Text <> ""
        Return True
    End Function

    ''' <summary>
    ''' btnFwUpgrade_Click also handles this button. This handler hides the exit, upgrade and file
    ''' buttons, shows Stop, and drops frmMainMDI.tmrTCP to 10, the value pnlIotDevProgExit_Click
    ''' looks for to restore 500. The worker then runs on its own thread.
    ''' </summary>
    Private Sub btnIotFwUpgrade_Click(sender As Object, e As EventArgs) Handles btnIotFwUpgrade.Click
        Dim ty = frmMainMDI.connectType
        If (frmMainMDI.connectType = 2) Or (frmMainMDI.connectType = 3) Then
            btnIotDevProgExit.Visible = False
            btnIotFwUpgrade.Visible = False
            btnIotChooseFwFile.Visible = False
            btnFwUpgradeAbort.Visible = True
            frmMainMDI.tmrTCP.Interval = 10
            Dim th As New Thread(AddressOf myThreadIotFwUpgrade)
            th.Start()
        Else
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(573, 255), " ", My.Resources.iTools, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Runs on its own thread, so control changes go through the SupportFunctionsClass Indirect
    ''' helpers or Invoke. For each device in lstDeviceSelected it sends OTA_START with the file
    ''' size, then the file in 700-byte chunks each waiting for its OK, then OTA_STOP with the
    ''' file's SHA-256, and reads the result. Any abort, timeout or error leaves the device loop
    ''' with Exit For, but the reset loops after it still run.
    ''' </summary>
    Private Sub myThreadIotFwUpgrade()
        Try
            If otaFileName <> "" Then
                Dim fownewdata As Byte()
                Dim fwRemainingSize As Integer

                ' The whole file is read once and reused for every device and for the hash; a read
                ' error lands in the Catch below.
                fownewdata = File.ReadAllBytes(otaFileName)
                fwRemainingSize = fownewdata.Length
                ' One flag per device, set True only after an OTA_STOP reply of OK; the reset
                ' loops act only on devices with this flag.
                Dim retrierSuccess(lstDeviceSelected.Count - 1) As Boolean
                Dim retrier As Integer = 0
                Dim otaFrame() = New Byte() {0}

                For i = 0 To lstDeviceSelected.Count - 1

                    retrier = 0
                    otaFrame = New Byte() {0}

                    retrierSuccess(i) = False
                    SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "", Color.White, True)
                    ' The reply flags are cleared before OTA_START goes out, so only replies that
                    ' arrive for this attempt count.
                    otaStartOkReceived = False
                    otaChunkOkReceived = False
                    otaStopOKReceived = False
                    SupportFunctionsClass.IndirectRefreshLabel(lblsendCounter, "SENT CHUNK : 0", Color.DarkOrange, True)
                    SupportFunctionsClass.IndirectRefreshLabel(lblrecCounter, "RECEIVED CHUNK : 0", Color.Lime, True)
                    SupportFunctionsClass.IndirectRefreshLabel(lblFwProgress, "0 %", Color.White, True)
                    SupportFunctionsClass.IndirectRefreshProgressBar(prgIotFwUpgrade, 0, True)
                    SupportFunctionsClass.IndirectRefreshButton(btnFwUpgradeAbort, "Stop", Color.DarkOrange, True)
                    actualDeviceSelected = lstDeviceSelected(i)
                    SupportFunctionsClass.IndirectRefreshLabel(txbDevIotName, actualDeviceSelected.name + ": firmware Upgrade (" + (i + 1).ToString + " of " + (lstDeviceSelected.Count).ToString + ")", Color.DarkOrange, True)
                    ' The start payload is the upper-cased MAC, then character 29, then OTA_START
                    ' with the size; for example, a 1500-byte file sends "OTA_START|1500".
                    otaFrame = dominaPlus.EncapsulateMessage("OTA", actualDeviceSelected.macAddr.ToString.ToUpper() & Chr(29) & "OTA_START" & "|" & fwRemainingSize.ToString())
                    SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Send OTA START", Color.White, True)

                    If (globalForm.connectType = 2) Then
                        iotNetStream = globalForm.serial.client.GetStream()
                        iotNetStream.Write(otaFrame, 0, otaFrame.Length)
                    ElseIf (globalForm.connectType = 3) Then
                        globalForm.serial.webSocketSendData(otaFrame)
                    End If

                    SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Waiting OTA START OK", Color.White, True)
                    retrier = 0
                    ' Polls every 10 ms up to 1000 times, about 10 s, for the start reply or an
                    ' abort.
                    While True
                        retrier += 1
                        System.Threading.Thread.Sleep(10)
                        If (retrier > 1000 Or otaStartOkReceived Or fwUpgradeAbortRequest) Then
                            Exit While
                        End If
                    End While
                    SupportFunctionsClass.IndirectChangeCursor(Me, Cursors.Default)
                    ' An abort takes precedence over a reply that arrived in the same interval.
                    ' The flag is cleared here so the next upgrade is not stopped at once.
                    If (fwUpgradeAbortRequest) Then
                        fwUpgradeAbortRequest = False
                        resetIotDevPageApparence()
                        myThreadIotFwUpgradeRestoreButtonOnExit()
                        SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Programming interrupted by user", Color.Red, True)
                        Exit For
                    ElseIf (otaStartOkReceived) Then
                        otaStartOkReceived = False
                        SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "OTA START received", Color.White, True)
                        ' The chunk size counts raw file bytes before Base64, so each chunk
                        ' carries at most 700 bytes of the file.
                        Dim chunckSize As Integer = 700
                        Dim bytesSent As Integer = 0
                        Dim newSHA256 As SHA256 = SHA256.Create
                        ' The hash covers the entire file and is sent later as hex in OTA_STOP.
                        Dim hashValue As Byte() = newSHA256.ComputeHash(fownewdata)
                        Console.WriteLine(hashValue)
                        Dim usr As String = "OTA"
                        Dim otaFrameByte As Byte() = New Byte() {0}
                        Dim chunckSentCounter As Integer = 0
                        Dim chunkRecCounter As Integer = 0
                        ' The bar's range is the file size in bytes, so its value is simply the
                        ' number of bytes sent.
                        Invoke(Sub()
                        prgIotFwUpgrade.Minimum = 0
                        prgIotFwUpgrade.Maximum = fwRemainingSize
                               End Sub)
                        SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Transfer in progress...", Color.White, True)
                        Dim chunkRemainingSize As Integer = fwRemainingSize
                        While (chunkRemainingSize > 0)

                            ' For a 1500-byte file this gives chunks of 700, 700 and 100. The
                            ' label then shows 47 %, 93 % and 100 %, because / divides as Double
                            ' and the Integer assignment rounds 46.67 up to 47 and 93.33 down to
                            ' 93.
                            Dim sendLen As Integer = Math.Min(chunckSize, chunkRemainingSize)
                            ' Cleared before each send, so only this chunk's OK ends the wait
                            ' below.
                            otaChunkOkReceived = False
                            ' The chunk payload is the MAC, character 29, OTA_CHUNK, the raw
                            ' length, and the Base64 of that slice of the file starting at
                            ' bytesSent.
                            Dim otaChunkMessage As String = actualDeviceSelected.macAddr.ToString.ToUpper() & Chr(29) & "OTA_CHUNK|" & sendLen.ToString & "|" & Convert.ToBase64String(fownewdata, bytesSent, sendLen)
                            otaFrameByte = New Byte() {0}
                            otaFrameByte = dominaPlus.EncapsulateMessage(usr, otaChunkMessage)

                            If (globalForm.connectType = 2) Then
                                iotNetStream = globalForm.serial.client.GetStream()
                                iotNetStream.Write(otaFrameByte, 0, otaFrameByte.Length)
                            ElseIf (globalForm.connectType = 3) Then
                                globalForm.serial.webSocketSendData(otaFrameByte)
                            End If

                            chunckSentCounter = chunckSentCounter + 1
                            SupportFunctionsClass.IndirectRefreshLabel(lblsendCounter, "SENT CHUNK : " & chunckSentCounter, Color.DarkOrange, True)
                            chunkRemainingSize = chunkRemainingSize - sendLen
                            bytesSent = bytesSent + sendLen
                            SupportFunctionsClass.IndirectRefreshProgressBar(prgIotFwUpgrade, bytesSent, True)
                            Dim val As Integer = (bytesSent * 100) / prgIotFwUpgrade.Maximum
                            SupportFunctionsClass.IndirectRefreshLabel(lblFwProgress, val.ToString() & " %", Color.White, True)
                            retrier = 0
                            ' Polls every 5 ms up to 2000 times, again about 10 s for each chunk.
                            While True
                                retrier += 1
                                System.Threading.Thread.Sleep(5)

                                If (retrier > 2000 Or otaChunkOkReceived Or fwUpgradeAbortRequest) Then
                                    Exit While
                                End If

                            End While

                            If (fwUpgradeAbortRequest) Then
                                fwUpgradeAbortRequest = False
                                resetIotDevPageApparence()
                                myThreadIotFwUpgradeRestoreButtonOnExit()
                                SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Programming interrupted by user", Color.Red, True)
                                ' Exit For leaves both this While and the device For loop.
                                Exit For
                            ElseIf (otaChunkOkReceived) Then
                                chunkRecCounter = chunkRecCounter + 1
                                SupportFunctionsClass.IndirectRefreshLabel(lblrecCounter, "RECEIVED CHUNK : " & chunkRecCounter, Color.Lime, True)
                            Else
                                otaChunkOkReceived = False
                                otaStartOkReceived = False
                                myThreadIotFwUpgradeRestoreButtonOnExit()
                                SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Error: OTA CHUNK  Time Out", Color.Red, True)
                                Exit For
                            End If
                        End While

                        SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Send OTA STOP", Color.White, True)
                        ' True only when the last chunk's OK arrived. With a zero-length file the
                        ' chunk loop never runs, so no OTA_STOP is sent and the device is not
                        ' marked as upgraded.
                        If (otaChunkOkReceived) Then
                            otaChunkOkReceived = False
                            resetIotDevPageApparence()
                            appostring = globalForm.getLanguageText(591, 255) 'button exit
                            SupportFunctionsClass.IndirectRefreshButton(btnFwUpgradeAbort, appostring, Color.DarkOrange, False)

                            ' BitConverter gives upper-case hex pairs joined by dashes, such as
                            ' "AB-01"; removing the dashes gives "AB01", so the 32-byte hash
                            ' becomes 64 hex characters.
                            Dim sha256str As String = System.BitConverter.ToString(hashValue).Replace("-", String.Empty)
                            Dim otaStopMessage As String = actualDeviceSelected.macAddr.ToString.ToUpper() & Chr(29) & "OTA_STOP|" & sha256str
                            otaFrameByte = New Byte() {0}
                            otaFrameByte = dominaPlus.EncapsulateMessage(usr, otaStopMessage)

                            If (globalForm.connectType = 2) Then
                                iotNetStream = globalForm.serial.client.GetStream()
                                iotNetStream.Write(otaFrameByte, 0, otaFrameByte.Length)
                            ElseIf (globalForm.connectType = 3) Then
                                globalForm.serial.webSocketSendData(otaFrameByte)
                            End If
                            Invoke(Sub() prgIotFwUpgrade.Value = prgIotFwUpgrade.Maximum)
                            retrier = 0

                            SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Waiting OTA STOP OK", Color.White, True)
                            ' Same 10 s poll as the wait for OTA_START.
                            While True
                                retrier += 1
                                System.Threading.Thread.Sleep(10)

                                If (retrier > 1000 Or otaStopOKReceived Or fwUpgradeAbortRequest) Then
                                    Exit While
                                End If

                            End While

                            If (fwUpgradeAbortRequest) Then
                                fwUpgradeAbortRequest = False
                                resetIotDevPageApparence()
                                myThreadIotFwUpgradeRestoreButtonOnExit()
                                SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Programming interrupted by user", Color.Red, True)
                                Exit For
                            ElseIf (otaStopOKReceived) Then
                                otaStopOKReceived = False
                                SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "OTA STOP received", Color.White, True)
                                ' A value of 2 marks the device for reset and puts otaSuccess back
                                ' to 0. A value of 1 (SB_ERROR), or any other value, stops the
                                ' remaining devices.
                                If (otaSuccess = 2) Then
                                    otaSuccess = 0
                                    retrierSuccess(i) = True
                                    SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Programming done successfully", Color.Lime, True)

                                ElseIf (otaSuccess = 1) Then
                                    SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Programming error. Digital sign non valid", Color.Red, True)
                                    Exit For
                                Else
                                    SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Programming error", Color.Red, True)
                                    Exit For
                                End If
                            Else
                                otaStartOkReceived = False
                                otaChunkOkReceived = False
                                otaStopOKReceived = False
                                SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Error: OTA stop OK Time Out", Color.Red, True)
                                SupportFunctionsClass.IndirectRefreshButton(btnIotFwUpgrade, "Firmware Upgrade", Color.Lime, True)
                                SupportFunctionsClass.IndirectRefreshButton(btnIotChooseFwFile, "File Select", Color.White, True)
                                Exit For
                            End If
                        End If
                    Else
                        otaStartOkReceived = False
                        SupportFunctionsClass.IndirectRefreshLabel(lblFwStatus, "Error: OTA Start OK Time Out", Color.Red, True)
                        myThreadIotFwUpgradeRestoreButtonOnExit()

                        Exit For
                    End If
                Next
                'relese N
                For u = 0 To lstDeviceSelected.Count - 1
                    ' Each successfully upgraded device of mesh type N gets a reset frame followed
                    ' by a 500 ms pause, and all of these come before any RN or AP.
                    actualDeviceSelected = lstDeviceSelected(u)
                    If (retrierSuccess(u) = True) And (actualDeviceSelected.meshStr = "N") Then

                        otaFrame = New Byte() {0}
                        otaFrame = dominaPlus.CreateMessage_IOT_DeviceReset(actualDeviceSelected.macAddr.ToUpper())

                        If (globalForm.connectType = 2) Then
                            iotNetStream = globalForm.serial.client.GetStream()
                            iotNetStream.Write(otaFrame, 0, otaFrame.Length)
                        ElseIf (globalForm.connectType = 3) Then
                            globalForm.serial.webSocketSendData(otaFrame)
                        End If
                        System.Threading.Thread.Sleep(500)
                    End If
                Next

                'relese RN
                For u = 0 To lstDeviceSelected.Count - 1
                    ' Only the first successful RN in lstDeviceSelected order is reset, after
                    ' which a 500 ms pause follows.
                    actualDeviceSelected = lstDeviceSelected(u)
                    If (retrierSuccess(u) = True) And (actualDeviceSelected.meshStr = "RN") Then

                        otaFrame = New Byte() {0}
                        otaFrame = dominaPlus.CreateMessage_IOT_DeviceReset(actualDeviceSelected.macAddr.ToUpper())

                        If (globalForm.connectType = 2) Then
                            iotNetStream = globalForm.serial.client.GetStream()
                            iotNetStream.Write(otaFrame, 0, otaFrame.Length)
                        ElseIf (globalForm.connectType = 3) Then
                            globalForm.serial.webSocketSendData(otaFrame)
                        End If
                        System.Threading.Thread.Sleep(500)
                        Exit For
                    End If
                Next

                'relese AP
                For u = 0 To lstDeviceSelected.Count - 1
                    ' Likewise only the first successful AP is reset, last of all and with no
                    ' pause after it.
                    actualDeviceSelected = lstDeviceSelected(u)
                    If (retrierSuccess(u) = True) And (actualDeviceSelected.meshStr = "AP") Then

                        otaFrame = New Byte() {0}
                        otaFrame = dominaPlus.CreateMessage_IOT_DeviceReset(actualDeviceSelected.macAddr.ToUpper())

                        If (globalForm.connectType = 2) Then
                            iotNetStream = globalForm.serial.client.GetStream()
                            iotNetStream.Write(otaFrame, 0, otaFrame.Length)
                        ElseIf (globalForm.connectType = 3) Then
                            globalForm.serial.webSocketSendData(otaFrame)
                        End If
                        Exit For
                    End If
                Next
                ' Also reached after any Exit For above, so the exit and file buttons come back
                ' after a failure, and the Stop button gets its exit caption.
                SupportFunctionsClass.IndirectRefreshButton(btnIotDevProgExit, "", Color.AliceBlue, True)
                SupportFunctionsClass.IndirectRefreshButton(btnIotChooseFwFile, "File Select", Color.White, True)
                appostring = globalForm.getLanguageText(591, 255)
                SupportFunctionsClass.IndirectRefreshButton(btnFwUpgradeAbort, appostring, Color.DarkOrange, False)
            End If
        Catch ex As Exception
            ' Any exception, such as a failed file read or stream write, ends the upgrade here and
            ' restores the buttons; the status label keeps what it last showed.
            SupportFunctionsClass.IndirectChangeCursor(Me, Cursors.Default)
            myThreadIotFwUpgradeRestoreButtonOnExit()
        End Try
    End Sub

    ''' <summary>
    ''' Restores the panel's buttons from the worker thread through the Indirect helpers. It is used
    ''' by the abort paths, the start and chunk timeouts, and the Catch of the upgrade thread.
    ''' </summary>
    Private Sub myThreadIotFwUpgradeRestoreButtonOnExit()
        SupportFunctionsClass.IndirectRefreshButton(btnIotDevProgExit, "", Color.AliceBlue, True)
        SupportFunctionsClass.IndirectRefreshButton(btnIotFwUpgrade, "Firmware Upgrade", Color.Lime, True)
        SupportFunctionsClass.IndirectRefreshButton(btnIotChooseFwFile, "File Select", Color.White, True)
        SupportFunctionsClass.IndirectRefreshButton(btnFwUpgradeAbort, "Stop", Color.DarkOrange, False)
    End Sub

    ''' <summary>
    ''' One grid row. The grid binds by property name, so these Property names must match the
    ''' DataPropertyName values in InitDevicesList. The public underscore fields can also be set
    ''' directly, bypassing the properties.
    ''' </summary>
    Public Class Device
        Public Sub New(index As Integer, mesh_str As String, dev As String, name As String, address As String, macAddr As String, devType As String, uabc As String, uid As String, alive As Boolean, fwVer As String)
            _index = index
            _mesh_str = mesh_str
            _dev = dev
            _name = name
            _address = address
            _macAddr = macAddr
            _devType = devType
            _uabc = uabc
            _uid = uid
            _alive = alive
            ' fwVer arrives as hex text and is kept as its decimal form, so "1A" becomes 26 and
            ' shows as "26". Text that is not valid hex makes the constructor throw
            ' FormatException.
            _fwVer = Convert.ToInt32(fwVer, 16)
        End Sub
        Public _index As Integer
        Public Property index As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                _index = value
            End Set
        End Property
        Public _mesh_str As String
        Public Property meshStr As String
            Get
                Return _mesh_str
            End Get
            Set(value As String)
                _mesh_str = value
            End Set
        End Property


        Public _dev As String
        Public Property dev As String
            Get
                Return _dev
            End Get
            Set(value As String)
                _dev = value
            End Set
        End Property
        Public _name As String
        Public Property name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
            End Set
        End Property
        Public _address As String
        Public Property address As String
            Get
                Return _address
            End Get
            Set(value As String)
                _address = value
            End Set
        End Property
        Public _macAddr As String
        Public Property macAddr As String
            Get
                Return _macAddr
            End Get
            Set(value As String)
                _macAddr = value
            End Set
        End Property
        Public _devType As String
        Public Property devType As String
            Get
                Return _devType
            End Get
            Set(value As String)
                _devType = value
            End Set
        End Property
        Public _uabc As String
        Public Property uabc As String
            Get
                Return _uabc
            End Get
            Set(value As String)
                _uabc = value
            End Set
        End Property
        Public _uid As String
        Public Property uid As String
            Get
                Return _uid
            End Get
            Set(value As String)
                _uid = value
            End Set
        End Property
        Public _alive As Boolean
        Public Property alive As String
            Get
                Return _alive
            End Get
            Set(value As String)
                _alive = value
            End Set
        End Property
        Public _fwVer As String
        Public Property fwVer As String
            Get
                Return _fwVer
            End Get
            Set(value As String)
                _fwVer = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Builds the grid's columns and binds lstData to it. Each DataPropertyName names a Device
    ''' property. The Name, Addr and UID columns are editable, so edits go into the bound Device
    ''' through its setters.
    ''' </summary>
    Private Sub InitDevicesList()

        'Set UP Column Styles for DataGrid View
        Dim DataGridViewCellStyleHead As New Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyleHead.BackColor = SystemColors.ControlDark
        DataGridViewCellStyleHead.ForeColor = Color.Black
        DataGridViewCellStyleHead.Font = New Font("arial", 9, FontStyle.Bold)
        DataGridViewCellStyleHead.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgvtIotDevList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyleHead

        'Set UP Cell Styles for DataGrid View
        Dim dataGridViewCellStyleInput As New DataGridViewCellStyle()
        dataGridViewCellStyleInput.BackColor = SystemColors.ControlLightLight
        dataGridViewCellStyleInput.ForeColor = Color.Black
        dataGridViewCellStyleInput.SelectionBackColor = Color.SandyBrown
        dataGridViewCellStyleInput.Font = New Font("arial", 9, FontStyle.Bold)

        dgvtIotDevList.DefaultCellStyle = dataGridViewCellStyleInput

        ' Columns are cleared first, so repeated calls from frmIotDevManagerLoad do not add them
        ' twice.
        dgvtIotDevList.Columns.Clear()
        Dim ColIndex As New DataGridViewTextBoxColumn()
        ColIndex.DataPropertyName = "index"
        ColIndex.HeaderText = "Index"
        ColIndex.Name = "colIndex"
        ColIndex.ValueType = GetType(String)
        ColIndex.Width = 50
        ColIndex.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ColIndex.ReadOnly = True
        ColIndex.MinimumWidth = 50
        ColIndex.Resizable = DataGridViewTriState.False
        dgvtIotDevList.Columns.Add(ColIndex)

        Dim ColAddress As New DataGridViewTextBoxColumn()
        ColAddress.DataPropertyName = "meshStr"
        ColAddress.HeaderText = "Mesh"
        ColAddress.Name = "colMesh"
        ColAddress.ValueType = GetType(String)
        ColAddress.Width = 50
        ColAddress.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ColAddress.ReadOnly = True
        ColAddress.MinimumWidth = 50
        ColAddress.Resizable = DataGridViewTriState.False
        dgvtIotDevList.Columns.Add(ColAddress)

        Dim ColDevice As New DataGridViewTextBoxColumn()
        ColDevice.DataPropertyName = "dev"
        ColDevice.HeaderText = "Dev."
        ColDevice.Name = "colDevice"
        ColDevice.ValueType = GetType(String)
        ColDevice.Width = 70
        ColDevice.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ColDevice.ReadOnly = True
        ColDevice.MinimumWidth = 50
        ColDevice.Resizable = DataGridViewTriState.False
        dgvtIotDevList.Columns.Add(ColDevice)

        Dim ColName As New DataGridViewTextBoxColumn()
        ColName.DataPropertyName = "name"
        ColName.HeaderText = "Name"
        ColName.Name = "colName"
        ColName.ValueType = GetType(String)
        ColName.Width = 80
        ColName.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ColName.ReadOnly = False
        ColName.MinimumWidth = 100
        ColName.Resizable = DataGridViewTriState.False
        ColName.DefaultCellStyle.BackColor = Color.Beige
        dgvtIotDevList.Columns.Add(ColName)

        Dim ColOrientation As New DataGridViewTextBoxColumn()
        ColOrientation.DataPropertyName = "address"
        ColOrientation.HeaderText = "Addr"
        ColOrientation.Name = "colAddr"
        ColOrientation.ValueType = GetType(String)
        ColOrientation.Width = 50
        ColOrientation.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ColOrientation.ReadOnly = False
        ColOrientation.MinimumWidth = 50
        ColOrientation.Resizable = DataGridViewTriState.False
        ColOrientation.DefaultCellStyle.BackColor = Color.Beige
        dgvtIotDevList.Columns.Add(ColOrientation)

        Dim ColMac As New DataGridViewTextBoxColumn()
        ColMac.DataPropertyName = "macAddr"
        ColMac.HeaderText = "MAC Address"
        ColMac.Name = "colMac"
        ColMac.ValueType = GetType(String)
        ColMac.Width = 100
        ColMac.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ColMac.ReadOnly = True
        ColMac.MinimumWidth = 110
        ColMac.Resizable = DataGridViewTriState.False
        dgvtIotDevList.Columns.Add(ColMac)

        Dim ColType As New DataGridViewTextBoxColumn()
        ColType.DataPropertyName = "devType"
        ColType.HeaderText = "Type"
        ColType.Name = "colType"
        ColType.ValueType = GetType(String)
        ColType.Width = 50
        ColType.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ColType.ReadOnly = True
        ColType.MinimumWidth = 50
        ColType.Resizable = DataGridViewTriState.False
        dgvtIotDevList.Columns.Add(ColType)

        Dim ColUabc As New DataGridViewTextBoxColumn()
        ColUabc.DataPropertyName = "uabc"
        ColUabc.HeaderText = "UABC"
        ColUabc.Name = "colUabc"
        ColUabc.ValueType = GetType(String)
        ColUabc.Width = 50
        ColUabc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ColUabc.ReadOnly = True
        ColUabc.MinimumWidth = 50
        ColUabc.Resizable = DataGridViewTriState.False
        dgvtIotDevList.Columns.Add(ColUabc)

        Dim ColUid As New DataGridViewTextBoxColumn()
        ColUid.DataPropertyName = "uid"
        ColUid.HeaderText = "UID"
        ColUid.Name = "colUid"
        ColUid.ValueType = GetType(String)
        ColUid.Width = 50
        ColUid.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ColUid.ReadOnly = False
        ColUid.MinimumWidth = 50
        ColUid.Resizable = DataGridViewTriState.False
        ColUid.DefaultCellStyle.BackColor = Color.Beige
        dgvtIotDevList.Columns.Add(ColUid)

        Dim ColFwVer As New DataGridViewTextBoxColumn()
        ColFwVer.DataPropertyName = "fwVer"
        ColFwVer.HeaderText = "FwVer"
        ColFwVer.Name = "colFwver"
        ColFwVer.ValueType = GetType(String)
        ColFwVer.Width = 60
        ColFwVer.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ColFwVer.ReadOnly = True
        ColFwVer.MinimumWidth = 60
        ColFwVer.Resizable = DataGridViewTriState.False
        ColFwVer.DefaultCellStyle.BackColor = Color.Beige
        dgvtIotDevList.Columns.Add(ColFwVer)

        ' The list is emptied before binding, so each load starts with no devices shown.
        lstData.Clear()
        dgvtIotDevList.DataSource = lstData

    End Sub

    Public Sub resetIotDevPageApparence()
        ' The upgrade thread has this done on the window's thread before it goes on.
        If InvokeRequired Then
            Invoke(New MethodInvoker(AddressOf resetIotDevPageApparence))
            Exit Sub
        End If
        ' Clears only the start and chunk flags; the stop flag and otaSuccess keep their values.
        ' It hides the status labels, the progress bar and the compatibility text.
        otaChunkOkReceived = False
        otaStartOkReceived = False
        lblsendCounter.Visible = False
        lblrecCounter.Visible = False
        lblFwStatus.Visible = False
        lblFwProgress.Visible = False
        prgIotFwUpgrade.Visible = False
        lblFwInfo.Visible = False
    End Sub

    ''' <summary>
    ''' Clears the MAC filter and the last IP, so this button always searches with "ALL".
    ''' </summary>
    Private Sub btnRNSearch_Click(sender As Object, e As EventArgs) Handles btnRNSearch.Click
        rnDiscoveryIp = ""
        rnDiscoveryMac = ""
        rnDiscovery()
    End Sub

    ''' <summary>
    ''' A click while a search is already running is ignored. The wait cursor set here is put back
    ''' by setNormalCursor when the search ends.
    ''' </summary>
    Private Sub rnDiscovery()
        If (rnDiscoveryStarted = False) Then
            rnDiscoveryStarted = True
            Me.Cursor = Cursors.WaitCursor
            Dim th As New Thread(AddressOf myRnDiscovery)
            th.Start()
        End If
    End Sub

    ''' <summary>
    ''' Sends "ALL", or "MAC=" plus the filter, to the multicast address and port from My.Settings,
    ''' then frees the guard for the next search.
    ''' </summary>
    Private Sub myRnDiscovery()
        'discovery da interfaccia iot grafica
        If rnDiscoveryMac = "" Then
            sendUDPMulticastMessageAndWaitResponse(My.Settings.UdpSearchAddress, My.Settings.UdpSearchPort, "ALL")
        Else
            sendUDPMulticastMessageAndWaitResponse(My.Settings.UdpSearchAddress, My.Settings.UdpSearchPort, "MAC=" & rnDiscoveryMac)
        End If
        rnDiscoveryStarted = False

    End Sub

    ''' <summary>
    ''' Sends the text once from the local UDP port in the settings, then collects replies until 2 s
    ''' pass with none, so each reply extends the search. All accepted replies are joined into one
    ''' message box, and the last accepted IP is kept in rnDiscoveryIp.
    ''' </summary>
    Private Sub sendUDPMulticastMessageAndWaitResponse(multicastaddress As String, remotePort As Integer, textToSend As String)
        ' Multicast 
        Dim timeOutExpired As Boolean = False
        Dim byteData As Byte() = Nothing
        Dim localIp As String = ""
        Dim localIPhostEntry As IPHostEntry = Dns.GetHostEntry(Dns.GetHostName)
        ' The loop keeps the last IPv4 address listed for this host, and the socket is bound to
        ' that address.
        For Each ip As IPAddress In localIPhostEntry.AddressList
            If (ip.AddressFamily = Sockets.AddressFamily.InterNetwork) Then
                localIp = ip.ToString()
                Console.WriteLine("Local IP:" & localIp)
            End If
        Next
        Console.WriteLine("------")

        Dim udpLocalPort As Integer = My.Settings.UdpSearchLocalPort
        Dim localEndPoint = New IPEndPoint(IPAddress.Parse(localIp), udpLocalPort)
        Dim udpRemotePort As Integer = remotePort
        Dim groupEP = New IPEndPoint(IPAddress.Parse(multicastaddress), udpRemotePort)

        ' Binds the local port of the setting. If that port is already in use, the constructor throws.
        Dim s = New UdpClient(localEndPoint)
        s.Client.ReceiveTimeout = 2000
        byteData = Nothing

        Dim enc = New System.Text.UTF8Encoding()

        Console.WriteLine("SENDING " & textToSend)
        byteData = enc.GetBytes(textToSend)
        s.Send(byteData, byteData.Length, groupEP)
        timeOutExpired = False
        Dim returnMessage As String = ""

        While (timeOutExpired = False)
            Try
                Dim remoteEndPoint = New IPEndPoint(IPAddress.Any, 0)
                ' Mono starts the receive's timeout again at each garbage collection, so the 2 s are waited here.
                If Not s.Client.Poll(2000000, SelectMode.SelectRead) Then Throw New SocketException(SocketError.TimedOut)
                byteData = s.Receive(remoteEndPoint)
                Dim replyMessage = enc.GetString(byteData)
                Console.WriteLine("Received: " & replyMessage & " from " & remoteEndPoint.Address.ToString())
                Dim pippo() As String = replyMessage.Split("|")
                ' A one-field reply counts only when no MAC filter is set, and adds "IP: x" with
                ' no line break. A three-field reply is read as something, MAC, name, and with a
                ' filter it is kept only for that exact MAC. Replies of any other shape are
                ' dropped.
                If ((pippo.Length = 1) And (rnDiscoveryMac = "")) Then
                    returnMessage += ("IP: " & remoteEndPoint.Address.ToString())
                ElseIf (pippo.Length = 3) Then
                    Dim add As Boolean = True
                    If rnDiscoveryMac <> "" Then
                        add = (rnDiscoveryMac = pippo(1))
                    End If
                    If (add) Then
                        returnMessage += ("IP: " & remoteEndPoint.Address.ToString() & " - MAC: " & pippo(1) & " - Name: " & pippo(2) & vbCrLf)
                        rnDiscoveryIp = remoteEndPoint.Address.ToString()
                    End If
                End If
            Catch ex As SocketException
                ' Socket errors other than a timeout leave timeOutExpired False, so the loop polls
                ' again.
                If ex.SocketErrorCode = SocketError.TimedOut Then
                    timeOutExpired = True
                    Console.WriteLine("UDP RX Timeout Exceed")
                End If
            End Try
        End While
        ' Restores the cursor without waiting, before the message box blocks this thread.
        IndirectSetNomalCursor()
        If (returnMessage = "") Then
            returnMessage = globalForm.getLanguageText(607, 255)
        End If
        ' The message is shown on the window's thread; the search thread waits for its OK.
        globalForm.Invoke(Sub() MessageBox.Show(returnMessage, "HomeBus IoT Discovery", MessageBoxButtons.OK, MessageBoxIcon.Information))

        ' The socket is closed only after the user dismisses the box.
        s.Close()
        Console.WriteLine("Exiting rn search thread")
    End Sub

    Private Sub IndirectSetNomalCursor()
        ' BeginInvoke posts setNormalCursor to the window's thread and returns at once, so the
        ' search thread does not wait for it.
        Call Me.BeginInvoke(New TypeSetNormalCursorDelegate(AddressOf setNormalCursor))
    End Sub

    Private Delegate Sub TypeSetNormalCursorDelegate()

    ''' <summary>
    ''' Runs on the window's thread; it re-enables the search button and restores the default
    ''' cursor.
    ''' </summary>
    Public Sub setNormalCursor()
        btnRNSearch.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub
End Class
