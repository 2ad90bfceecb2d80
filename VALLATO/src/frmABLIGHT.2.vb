' Handles replies from an ABLIGHT lighting gateway and builds the request frames that read its
' DALI setup. A read starts in DALIdataRetrivalProcedureStart, which sends the program data
' request and starts a worker thread. The receive handlers parse hex text replies at fixed
' character positions. They then move ABLIGHT2_step_DALIDataRetrivalProcedure, the step value
' shared with that thread, along the chain: program data, then device configuration, then group
' blocks up to the one ending at address 63. AVEstart, AVEnumDev and AVEroutMode are set by the
' program data handlers and read by receiveABLIGHTconfData, so replies must arrive in that order.
Imports System.Threading
Imports System.Globalization
Imports System.Drawing.Imaging

Partial Public Class frmABLIGHT
    Inherits System.Windows.Forms.Form

    Private Shared running As Boolean = False

    Public Sub receiveABLIGHTaddChangeAnswer(pay As String)
        ' Takes the 11 characters from position 16 and splits them on spaces, so a reply such as
        ' "01 05 05 00" gives four tokens; index 3 is the result code tested below.
        addChangeAnswer = Split(Mid(pay, 16, 11), " ") '  [Fi] [Se] [La]? Fi = Old add / Se= new add 

        ' On the older device the result label stays as it is; only its colour and text change.
        If (bOldABLIGHT = False) Then
            MyGlobalVariables.globalForm.lights.lblAnswer.Visible = True
        End If

        ' Only the first entry of the device list reacts to this reply.
        If (ABLIGHT_cmbDevicesList.SelectedIndex = 0) Then
            MyGlobalVariables.globalForm.lights.lblAnswer.ForeColor = Color.Black
            ' The waiting flag is cleared before the code is checked, so a repeated reply falls
            ' through to the red branch.
            If (DALIdimmerAdrChangeResponseFlagWaiting = True) Then
                DALIdimmerAdrChangeResponseFlagWaiting = False
                If addChangeAnswer(3) = "00" Then
                    MyGlobalVariables.globalForm.lights.lblAnswer.BackColor = System.Drawing.Color.Lime
                    MyGlobalVariables.globalForm.lights.lblAnswer.Text = MyGlobalVariables.globalForm.getLanguageText(951, 255)
                    ' After a successful address change the whole DALI read is restarted so the
                    ' lists show the new addresses.
                    daliDataRetrivalFromABLIGHT2()
                Else
                    MyGlobalVariables.globalForm.lights.lblAnswer.BackColor = System.Drawing.Color.Orange
                    ' The result token is added to 952 as a decimal number to pick the message, so
                    ' "02" selects text 954.
                    MyGlobalVariables.globalForm.lights.lblAnswer.Text = MyGlobalVariables.globalForm.getLanguageText(952 + addChangeAnswer(3), 255)
                End If
            Else
                ' A reply that arrives while no address change is pending shows the red text 450.
                MyGlobalVariables.globalForm.lights.lblAnswer.BackColor = Color.Red
                MyGlobalVariables.globalForm.lights.lblAnswer.Text = MyGlobalVariables.globalForm.getLanguageText(450, 255)
            End If
        End If

    End Sub

    Public Sub receiveABLIGHTgroupData(prog As String)
        ' Each reply carries one block of eight DALI addresses; the single hex digit at position
        ' 20 is the block number.
        Dim indexblk As Integer
        bGroupDataRcvd = True

        'Gruppi Dali (block) solo obsoleto, Abdi completi, Abrx completi (x4) solo Abrx
        '[Ech], A ? blk, GrNb, GrMb, [DD], Da ?
        '      0 1  2   3   4   5   6
        'Adr    a1 a2 a3 a4 a5 a6 a7
        'Gruppi 00 01 02 03 04 05 06 07
        'gruppi Abdi Abrx da obsoleti in poi, gruppi Abrx solo DA

        indexblk = Byte.Parse(Mid(prog, 20, 1), NumberStyles.AllowHexSpecifier)
        ' The raw reply is kept by block number so it can be sent back later.
        msgBlk(indexblk) = prog  ' Save block for reply
        Dim mask As Byte, Dali_groups_index As Byte, gr_2, num_dev_found, lastdev As Byte
        Dim i, dev As Byte
        Dim dd As Byte, da As Byte
        ' The block's first address is block × 8, so block 3 covers addresses 24 to 31.
        Dali_groups_index = CByte(indexblk * 8)
        lastdev = Dali_groups_index + 7
        ' gr_2 is a bit mask of which of the block's eight devices carry valid group data; bit n
        ' stands for address Dali_groups_index + n.
        gr_2 = Byte.Parse(Mid(prog, 22, 2), NumberStyles.AllowHexSpecifier)
        ' Block 0 clears both group tables, so blocks must arrive from 0 upward or earlier blocks
        ' are wiped.
        If (Dali_groups_index = 0) Then
            'Azzera Tutto
            For dev = 0 To 15
                bGroups(dev) = "" 'CLear obsoleti
            Next
            For dev = 0 To 63
                vGroups(dev) = 0
            Next
        End If

        num_dev_found = 0
        For dev = Dali_groups_index To lastdev
            ' Each device takes six characters: the low group byte at 25 + 6n and the high group
            ' byte three characters later.
            da = Byte.Parse(Mid(prog, 25 + (num_dev_found * 6), 2), NumberStyles.AllowHexSpecifier)
            dd = Byte.Parse(Mid(prog, 28 + (num_dev_found * 6), 2), NumberStyles.AllowHexSpecifier)
            If (gr_2 And CByte(2 ^ num_dev_found)) Then
                ' vGroups holds a 16 bit membership mask per address, high byte for groups 8 to
                ' 15; da = &H05 and dd = &H01 give 261.
                vGroups(dev) = (Integer.Parse(dd) * 256) + Integer.Parse(da)
            Else
                ' A device whose gr_2 bit is clear gets mask 0 and is added to no group.
                vGroups(dev) = 0
            End If
            mask = 1
            For i = 0 To 7
                ' Bit i of da puts the two digit address into group i, bit i of dd into group i +
                ' 8; with gr_2 = &H01 and da = &H05 in block 2, address 16 joins groups 0 and 2.
                If (CBool(da And mask) And CBool(gr_2 And CByte(2 ^ num_dev_found))) Then
                    bGroups(i) = bGroups(i) & Strings.Right("00" & dev, 2) & " "
                End If

                If (CBool(dd And mask) And CBool(gr_2 And CByte(2 ^ num_dev_found))) Then
                    bGroups(i + 8) = bGroups(i + 8) & Strings.Right("00" & dev, 2) & " "
                End If
                mask = mask << 1
            Next
            num_dev_found = num_dev_found + 1
        Next
        ' Only the block ending at address 63 fills the group list and ends the procedure; any
        ' earlier block moves the step on so the next block is requested.
        If (lastdev = 63) Then
            For i = 0 To 15
                lstGroups.Items.Add("DALI Group " & Strings.Right("00" & CStr(i), 2) & "(0x□" & Hex(i) & ")")
                If (bGroups(i).Length > 0) Then
                    lstGroups.Items.Add(" > [" & Trim(bGroups(i)) & "]")
                Else
                    lstGroups.Items.Add(" > [---]")
                End If
            Next
            lastdev = 0

            ' Clearing the last wait flag, the timeout counter and the step to IDLE stops the
            ' retrieval thread's waiting.
            ABLIGHT2_DALIGroup_57_64DataResponseFlagWaiting = False
            ABLIGHT2_timeoutCounter = 0
            ABLIGHT2_step_DALIDataRetrivalProcedure = IDLE
            lblResult.Items.Add(MyGlobalVariables.globalForm.getLanguageText(942, 255) & " " & AVEnumDevFound)
            lblResult.Items.Add(MyGlobalVariables.globalForm.getLanguageText(943, 255) & " " & AVEnumDev)
            ' Buttons are re-enabled through the shared form instance; changeBtnStatus hands the
            ' call to the window thread if needed.
            MyGlobalVariables.globalForm.lights.changeBtnStatus(True)
        Else
            ' Assumes the step values for the group blocks are consecutive, so adding one selects
            ' the next block's request.
            ABLIGHT2_step_DALIDataRetrivalProcedure += 1
        End If
    End Sub

    Public Sub receiveABLIGHTprogData(prog As String)
        bProgDataRcvd = True
        ' Each field is two hex characters starting at 40, 43 and 46.
        AVEstart = CByte(Integer.Parse(Mid(prog, 40, 2), NumberStyles.AllowHexSpecifier))
        AVEnumDev = CByte(Integer.Parse(Mid(prog, 43, 2), NumberStyles.AllowHexSpecifier))
        AVEroutMode = CByte(Integer.Parse(Mid(prog, 46, 2), NumberStyles.AllowHexSpecifier))
    End Sub


    Public Sub receiveNewABLIGHTDaliOperationsStatus(prog As String)
        ' A status frame that arrives once a started procedure has run for at least a second
        ' raises externalStop for the code that watches it.
        If (secondsPassed > 0 And procedureStarted = True) Then
            externalStop = True
        End If
    End Sub

    Public Sub receiveNewABLIGHTDaliOperationsStart()
        ' Only the first entry of the device list starts the progress display.
        If (ABLIGHT_cmbDevicesList.SelectedIndex = 0) Then
            Me.btnPannelWait.Visible = True
            secondsPassed = 0
            percDiProgrammazione = 0
            ProgressBar1.Value = 0
            Me.lblPrgsSatusPerc.Text = "0%"
            lblOp.Text = btnInit.Text
            AblightElementsDisable()
            ' The wait button and label are shown only for the first entry of cmbList; this
            ' overrides the visibility set above.
            If (cmbList.SelectedIndex = 0) Then
                Me.btnPannelWait.Visible = True
                Me.lblOpWait.Visible = True
            Else
                Me.btnPannelWait.Visible = False
                Me.lblOpWait.Visible = False
            End If
            PanelWait.Visible = True
            ' TimerLoop runs on its own thread so the window stays responsive while the progress
            ' runs.
            timerThread = New Thread(AddressOf TimerLoop)
            timerThread.Start()
        End If
    End Sub

    Public Sub receiveNewABLIGHTprogData(prog As String)
        bProgDataRcvd = True
        '30 30 34 20   0  2   4   6   8  10  12  14  16  18  20  22  24  25
        '37 45 38 31 2 30 46 20 20 20 20 20 30 37 20 30 34 20 30 32 20 30 34
        'C  0  C  0  F  F        0 3 
        '[00 68 02 01 0C 0C 0E 01 3F 00 00 00 05 03 00 00 00 00 14 00 16 02]
        '[SubEbusAddH][SubEbusAddL]00 [ImaI][ImaM][ImaF] [HVh][HVl][LV][MV] 00 [addH][addL][EnDev][DevT][0][0][OutM] 00 00 00 [ALFA] --- [0][0] 00
        'SubEbus add
        addH.Value = CByte(Integer.Parse(Mid(prog, 34, 1), NumberStyles.AllowHexSpecifier))
        ' The two address digits come from single hex characters at 34 and 35, so each control
        ' gets a value from 0 to 15.
        addL.Value = CByte(Integer.Parse(Mid(prog, 35, 1), NumberStyles.AllowHexSpecifier))
        AVEnumDev = CByte(Integer.Parse(Mid(prog, 43, 2), NumberStyles.AllowHexSpecifier))
        ' A group number of 0 hides the group control and shows Label1 in its place.
        grpNumb = CByte(Integer.Parse(Mid(prog, 47, 1), NumberStyles.AllowHexSpecifier))
        If (grpNumb = 0) Then  'dis
            grpH.Visible = False
            Label1.Visible = True
        Else
            Label1.Visible = False
            grpH.Visible = True
            grpH.Value = grpNumb
        End If
        AVEstart = CByte(Integer.Parse(Mid(prog, 40, 2), NumberStyles.AllowHexSpecifier))
        ' Route mode is forced to 0 here, so receiveABLIGHTconfData lists every device as ABRx |
        ' ABDI.
        AVEroutMode = 0
        ' Moves the shared step on so the device configuration is requested next.
        ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_DISPOSITIVI
    End Sub

    Public Sub receiveABLIGHTconfData(conf As String)
        Dim a17_a24, a65_72 As Byte()
        ReDim a17_a24(7)
        ReDim a65_72(7)
        Dim i, j, numDev As Byte
        ' The found count restarts at zero and is rebuilt for all 64 addresses below.
        AVEnumDevFound = 0

        bConfDataRcvd = True
        'Config for  Ebus addr 125 = "60 68 01 07 a1 34 00 a7 34 00 55 c2"
        '[Ech 0][A 1][blk 2][Num_byte 3][00 68 4][   a1 5 a2 6 a3 7 a4 8 a5 9 a6 10 a7 11   ][00 12 ][    a17 13 a18 14 a19 15 a20 16 a21 17 a22 18 a23 19 a24 20   ][00 21][          A1..A8 22 23 24 25 26 27 28            ][...][           a9..a16 30 ... 37            ][...][   ....      a57.a58.a59.a60.a61.a62.a63.a64    ][00 65][  a65 66 a66 67 a67 68 a68 69 a69 70 a70 71 a71 72 ][ a72 73]
        '[Ech 0][A 1][blk 2][Num_byte 3][00 68 4][01 07  5 6 *53 33 * 00 09 00 25 00 57 00 2 ][00 12 ][55      13 7e 14 e8 15 d8 16 1f 17 80 18 2  19 7  20 a1][00 21][ 22 00 23 00 24 00 25 00 26 00 27 00 28 00 ][... ][ 30 00 31 00 32 00 33 00 34 00 35 00 36 00 37 00 ][...][xx ....38 xx 39 xx 40 xx 41 xx 42 xx 43 xx 44 xx 45  xx][00 65][50    66  50 67  50 68  50 69  50 70  50 71  50 72 05][06   73   08]
        For j = 0 To 7
            ' Eight bytes are read every three characters from positions 19 and 43; the second
            ' table holds one detection bit per DALI address.
            a17_a24(j) = Byte.Parse(Mid(conf, 19 + (j * 3), 2), NumberStyles.AllowHexSpecifier)
            a65_72(j) = Byte.Parse(Mid(conf, 43 + (j * 3), 2), NumberStyles.AllowHexSpecifier)
        Next
        lstConf.Items.Clear()
        lblResult.Items.Clear()
        For i = 0 To 63
            ' j is the bit and numDev the byte of the detection table, so address 10 tests bit 2
            ' of a65_72(1).
            j = CByte(i Mod 8)
            numDev = CByte(i \ 8)
            ' Addresses below AVEnumDev are configured and map to AVE address AVEstart + i, shown
            ' as two hex digits.
            If (i < AVEnumDev) Then
                AVEconfiguredDev(i) = "[ Addr: " & "DALI " & Format(i, "00") & " > AVE " & Strings.Right("00" & Hex(CByte(AVEstart + i)), 2)
            Else
                AVEconfiguredDev(i) = "[ Addr: " & "DALI " & Format(i, "00") & " > AVE --"
            End If

            ' Route mode 4 shows only ABRx and 7 shows only ABDI; any other value, including the 0
            ' set by receiveNewABLIGHTprogData, shows both.
            If (AVEroutMode = 4) Then  'Abrx only out
                AVEconfiguredDev(i) = AVEconfiguredDev(i) & " ] [ Mode: ABRx | ---- ]"
            ElseIf (AVEroutMode = 7) Then        'Abdi only out
                AVEconfiguredDev(i) = AVEconfiguredDev(i) & " ] [ Mode: ---- | ABDI ]"
            Else
                AVEconfiguredDev(i) = AVEconfiguredDev(i) & " ] [ Mode: ABRx | ABDI ]" 'In bypass data
            End If


            ' Each address falls into one of four texts by whether its detection bit is set and
            ' whether it is below AVEnumDev; only detected ones add to AVEnumDevFound.
            If CBool(a65_72(numDev) And (1 << j)) Then
                If i < AVEnumDev Then
                    AVEdetectedDev(i) = "[ " & "DALI " & Format(i, "00") & " DETECTED and configured ]"
                Else
                    AVEdetectedDev(i) = "[ " & "DALI " & Format(i, "00") & " DETECTED but not configured ]"
                End If
                AVEnumDevFound += 1
            Else
                If (i < AVEnumDev) Then
                    AVEdetectedDev(i) = "[ " & "DALI " & Format(i, "00") & " NOT DETECTED but configured ]"
                Else
                    AVEdetectedDev(i) = "[ " & "DALI " & Format(i, "00") & " NOT DETECTED nor configured ]"
                End If
            End If
            lstConf.Items.Add(AVEconfiguredDev(i) & " " & AVEdetectedDev(i))
        Next i
        lstConf.Refresh()
        ' The older device gets no message loop, so the list is repainted by hand.
        If bOldABLIGHT Then  'OP: No queue, no loop.
            My.Application.DoEvents()
        End If
        ' Hands the procedure on to the first group block request.
        MyGlobalVariables.globalForm.lights.ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_GRUPPI_1_8
    End Sub

    Private Sub changeBtnStatus(status As Boolean)
        ' A worker thread's timeout hands the change to the window's thread.
        If InvokeRequired Then
            BeginInvoke(New Action(Of Boolean)(AddressOf changeBtnStatus), status)
            Exit Sub
        End If
        Me.btnStatus.Enabled = status
        Me.btnInit.Enabled = status
        Me.btnClear.Enabled = status
        Me.btnDimmerRGBWConf.Enabled = status
        Me.btnGroupFadeRateConf.Enabled = status
        Me.btnDimmerConf.Enabled = status
        Me.ABLIGHT_cmbDevicesList.Enabled = status
        Me.btnClose.Enabled = status
        Me.btnExec.Enabled = status
        Me.addH.Enabled = status
        Me.addL.Enabled = status
        ' These four buttons are only ever disabled here; enabling leaves them as they were.
        If Not status Then
            Me.btnCommand.Enabled = status
            Me.btnGroup.Enabled = status
            Me.btnScenes.Enabled = status
            Me.btnAddChange.Enabled = status
        End If
        Me.cmbList.Enabled = status
        ' The wait picture shows whenever the controls are disabled.
        Me.pbxWait.Visible = Not status

        My.Application.DoEvents()
    End Sub

    Private Sub btnCloseW_Click(sender As Object, e As EventArgs) Handles btnCloseW.Click
        Me.Hide()
        frmMainMDI.close53ABLIGHTwindow(sender, e)
    End Sub

    Private Sub btnStatus_Click(sender As Object, e As EventArgs) Handles btnStatus.Click
        ' List entry 1 uses the first generation read; every other entry uses the ABLIGHT2
        ' procedure.
        If (ABLIGHT_cmbDevicesList.SelectedIndex = 1) Then
            daliDataRetrivalFromABLIGHT1()
        Else
            daliDataRetrivalFromABLIGHT2()
        End If
    End Sub

    Private Sub daliDataRetrivalFromABLIGHT2()
        ' Connection type 0 starts no read.
        If (MyGlobalVariables.globalForm.connectType = 0) Then
        Else
            DALIdataRetrivalProcedureStart()
        End If

    End Sub

    Public Sub DALIdataRetrivalProcedureStart()
        ABLIGHT2_deviceProgramDataFlagFirstEntry = False
        ABLIGHT2_DALIDeviceDataResponseFlagFirstEntry = False
        ABLIGHT2_DALIGroup_9_16DataResponseFlagWaiting = False
        ABLIGHT2_DALIGroup_17_24_ataResponseFlagWaiting = False
        ABLIGHT2_DALIGroup_25_32DataResponseFlagWaiting = False
        ABLIGHT2_DALIGroup_33_40DataResponseFlagWaiting = False
        ABLIGHT2_DALIGroup_41_48DataResponseFlagWaiting = False
        ABLIGHT2_DALIGroup_49_56DataResponseFlagWaiting = False
        ABLIGHT2_DALIGroup_57_64DataResponseFlagWaiting = False

        ' The program data request is rebuilt each run, so it uses the address now in addH and
        ' addL.
        Array.Clear(ABLIGHT2_deviceProgramDataRequestFromABLIGHT2Frame, 0, ABLIGHT2_deviceProgramDataRequestFromABLIGHT2Frame.Length)
        ABLIGHT2_deviceProgramDataRequestFromABLIGHT2Frame = createDeviceProgramDataRequestFromABLIGHT2Frame()
        changeBtnStatus(False)

        lstConf.Items.Clear()
        lblResult.Items.Clear()
        lstGroups.Items.Clear()

        ' The step is set before the frame is sent and before the thread starts, so a quick reply
        ' already finds the procedure waiting for program data.
        ABLIGHT2_step_DALIDataRetrivalProcedure = ATTESA_DATI_DI_PROGRAMMAZIONE_ABIGHT2
        Dim dataRetrivalThread As System.Threading.Thread
        dataRetrivalThread = New System.Threading.Thread(AddressOf _threadDALIdataRetrivalProcedure)
        ABLIGHT2SendMessage(ABLIGHT2_deviceProgramDataRequestFromABLIGHT2Frame)
        dataRetrivalThread.Start()
    End Sub

    Public Sub DALIDeviceSendDataRequestFromABLIGHT2()
        Array.Clear(ABLIGHT2_DALIdataRequestFromABLIGHT2Frame, 0, ABLIGHT2_DALIdataRequestFromABLIGHT2Frame.Length)
        ABLIGHT2_DALIdataRequestFromABLIGHT2Frame = MyGlobalVariables.globalForm.lights.createDALIdataRequestFromABLIGHT2Frame()
        MyGlobalVariables.globalForm.lights.ABLIGHT2SendMessage(ABLIGHT2_DALIdataRequestFromABLIGHT2Frame)
    End Sub

    Public Sub DALIGroupsSendDataRequestFromABLIGHT2(block As UInteger)
        Array.Clear(ABLIGHT2_DALIGroupsRequestFromABLIGHT2Frame, 0, ABLIGHT2_DALIGroupsRequestFromABLIGHT2Frame.Length)
        ABLIGHT2_DALIGroupsRequestFromABLIGHT2Frame = MyGlobalVariables.globalForm.lights.createDALIGroupsDataRequestFromABLIGHT2Frame(block)
        MyGlobalVariables.globalForm.lights.ABLIGHT2SendMessage(ABLIGHT2_DALIGroupsRequestFromABLIGHT2Frame)
    End Sub

    Public Function createDeviceProgramDataRequestFromABLIGHT2Frame() As Byte()
        Dim dataArray As Byte()
        Dim crc As Byte()
        Dim data(8) As Byte
        data(0) = &H68              'Header
        data(1) = &H8               'Length
        ' The texts of the two address controls are joined and read as one hex byte, so "7" and
        ' "D" give &H7D.
        data(2) = CByte(Integer.Parse(MyGlobalVariables.globalForm.lights.addH.Text & MyGlobalVariables.globalForm.lights.addL.Text, NumberStyles.AllowHexSpecifier))
        data(3) = &H1               'SourceAddrMSB
        data(4) = &H30              'SourceAddrLSB
        data(5) = &H89              'PayloadMSB
        data(6) = &H11              'PayloadLSB
        ' The last two bytes are still zero when the CRC is computed and then receive its two
        ' result bytes.
        crc = SupportFunctionsClass.crcCalc(data, 0)
        data(data.Length - 2) = crc(0)
        data(data.Length - 1) = crc(1)
        dataArray = data
        Return dataArray
    End Function

    Public Function createDALIdataRequestFromABLIGHT2Frame() As Byte()
        Dim dataArray As Byte()
        Dim crc As Byte()
        Dim data(7) As Byte
        data(0) = &HE8                  'Header
        ' This frame is one byte shorter than the other two: eight bytes, length field 7, and the
        ' CRC at indexes 6 and 7.
        data(1) = &H7                   'Length
        data(2) = CByte(Integer.Parse(MyGlobalVariables.globalForm.lights.addH.Text & MyGlobalVariables.globalForm.lights.addL.Text, NumberStyles.AllowHexSpecifier))
        data(3) = &H1                   'SourceAddrMSB
        data(4) = &H30                  'SourceAddrLSB
        data(5) = &H11                  'PayloadMSB
        crc = SupportFunctionsClass.crcCalc(data, 0)
        data(data.Length - 2) = crc(0)
        data(data.Length - 1) = crc(1)
        dataArray = data
        Return dataArray
    End Function

    Public Function createDALIGroupsDataRequestFromABLIGHT2Frame(block As UInteger) As Byte()
        Dim dataArray As Byte()
        Dim crc As Byte()
        Dim data(8) As Byte
        data(0) = &H98              'Header
        data(1) = &H8               'Length
        data(2) = CByte(Integer.Parse(MyGlobalVariables.globalForm.lights.addH.Text & MyGlobalVariables.globalForm.lights.addL.Text, NumberStyles.AllowHexSpecifier))
        data(3) = &H1               'SourceAddrMSB
        data(4) = &H30              'SourceAddrLSB
        data(5) = &H10              'PayloadMSB
        ' The block number sits in front of the CRC; the reply's block digit picks the addresses
        ' from block × 8 onward in receiveABLIGHTgroupData.
        data(6) = CByte(block)
        crc = SupportFunctionsClass.crcCalc(data, 0)
        data(data.Length - 2) = crc(0)
        data(data.Length - 1) = crc(1)
        dataArray = data
        Return dataArray
    End Function


End Class
