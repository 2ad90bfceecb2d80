' Drives one sensor's settings page over a serial link. It builds fixed-layout byte frames from
' this page's labels and combo boxes, sends them bit-inverted through globalForm, and then waits
' on a worker thread for the matching reply. Replies arrive through
' ABP001RPLReceivedCheckAndParse, which clears the public waiting flags that the polling workers
' watch. A worker that still sees its flag set after timerOverflow ticks of 100 ms reports a
' timeout instead. The first page reads and writes five address and five offset selections, and
' the second page runs a calibration wizard whose steps follow calibrationState, with one worker
' per run posting page updates back to the form's thread. The builders parse the label texts that
' fillAB001RPLPageDeviceInfo writes, so those labels must hold hex text before any frame is built.
Imports VALLATO.frmMainMDI

Public Class frmAB001RPL
    ''' <summary>
    ''' Each frame buffer holds the last frame of its kind; every send path replaces the field with
    ''' the new array returned by its builder and hands that array to ABP001RPLSendMessage.
    ''' </summary>
    Private ABP001RPLInfoDataRequestFrame(13) As Byte
    Private ABP001RPLProgramFrame(32) As Byte
    Private ABP001RPLCalibFrameStart(14) As Byte
    Private ABP001RPLCalibFrameMin(15) As Byte
    Private ABP001RPLCalibFrameMax(15) As Byte
    Private ABP001RPLCalibFrameStop(17) As Byte

    ''' <summary>
    ''' Limit for every waiting loop, counted in 100 ms ticks. A loop gives up once the counter
    ''' exceeds 80, which is on the 81st tick, about 8.1 seconds after the frame was sent.
    ''' </summary>
    Private timerOverflow As Integer = 80
    ''' <summary>
    ''' Tick count shared by whichever waiting loop is running. Each loop sets it back to zero when
    ''' it ends, and the calibration worker also uses it to tell the first pass after an ack from
    ''' the passes that follow.
    ''' </summary>
    Private timeoutCounter As Integer

    'texts'
    Private tb1 As New DataTable
    ''' <summary>
    ''' tb1 to tb5 back the five address combo boxes. AB001RPLFormInit rebuilds each of them with a
    ''' text column for display and an integer column for the value.
    ''' </summary>
    Private tb2 As New DataTable
    Private tb3 As New DataTable
    Private tb4 As New DataTable
    Private tb5 As New DataTable

    ''' <summary>
    ''' tb1Offset to tb5Offset back the five offset combo boxes, with 201 rows each once
    ''' AB001RPLFormInit has filled them.
    ''' </summary>
    Private tb1Offset As New DataTable
    Private tb2Offset As New DataTable
    Private tb3Offset As New DataTable
    Private tb4Offset As New DataTable
    Private tb5Offset As New DataTable

    'flags'
    Public ABP001RPLInfoDataResponsWaitingFlag As Boolean = False
    ''' <summary>
    ''' Waiting flags are raised by the sending code and cleared either by
    ''' ABP001RPLReceivedCheckAndParse when the matching reply arrives or by a worker on timeout.
    ''' Workers poll them every 100 ms, and a reply that arrives while its flag is False is ignored.
    ''' </summary>
    Public ABP001RPLDataAckWaitingFlag As Boolean = False

    ''' <summary>
    ''' One ack flag per calibration frame. The calibration worker reads only the flag that belongs
    ''' to the current calibrationState.
    ''' </summary>
    Public ABP001RPLAckStartCalibFlag As Boolean = False
    Public ABP001RPLAckMinCalibFlag As Boolean = False
    Public ABP001RPLAckMaxCalibFlag As Boolean = False
    Public ABP001RPLAckStopCalibFlag As Boolean = False

    ''' <summary>
    ''' Current wizard step, stored as an Integer and compared against the
    ''' ABP001RPLCalibrationStates values. The click handler moves it on before sending, so the
    ''' worker's branch follows the frame most recently sent.
    ''' </summary>
    Dim calibrationState As Integer = ABP001RPLCalibrationStates.IDLE
    Dim prevCalibrationState As Integer = ABP001RPLCalibrationStates.IDLE

    ''' <summary>
    ''' The calibration worker posts these delegates with BeginInvoke, so every page update it
    ''' triggers runs on the form's thread rather than on the worker.
    ''' </summary>
    Private CalibKO_Delegate As New CalibKO_PageCommands(AddressOf _CalibKO_PageCommands)
    Private CalibMin_Delegate As New CalibMinPageCommands(AddressOf _CalibMinPageCommands)
    Private CalibMax_Delegate As New CalibMaxPageCommands(AddressOf _CalibMaxPageCommands)
    Private CalibStop_Delegate As New CalibStopPageCommands(AddressOf _CalibStopPageCommands)
    Private CalibFinish_Delegate As New CalibFinishPageCommands(AddressOf _CalibFinishPageCommands)


    ''' <summary>
    ''' Result codes for ABP001RPLProgDrawResult. The PRG values answer the program frame, the REQ
    ''' values answer the info data request, and WAIT draws nothing.
    ''' </summary>
    Public Enum ABP001RPLResult As Byte
        PRG_OK = 0
        PRG_TIMEOUT = 1
        WAIT = 2
        REQ_OK = 3
        REQ_TIMEOUT = 4
    End Enum

    ''' <summary>
    ''' Wizard steps in click order. Each name records the frame just sent; for example, START_DONE
    ''' means the start frame is out and the worker is waiting for its ack.
    ''' </summary>
    Public Enum ABP001RPLCalibrationStates As Byte
        IDLE = 0
        START_DONE = 1
        SET_MIN_DONE = 2
        SET_MAX_DONE = 3
        [STOP] = 4
    End Enum

    Private Sub btnABP001RPPageExit_Click(sender As System.Object, e As System.EventArgs) Handles btnABP001RPPageExit.Click
        closeAB001RPLPage()
    End Sub

    Public Sub closeAB001RPLPage()
        ' Hide keeps the form object alive, so its tables, flags and calibrationState are still
        ' there when the page is shown again.
        Me.Hide()
    End Sub
    ''' <summary>
    ''' The luxmeter opens the measures of this sensor, at its address.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        ' The two address halves are copied into the debug form before it is shown, so it opens on
        ' the same device address this page uses.
        globalForm.Ab001rplDebug.addH1.Value = frmMainMDI.modules.AddHCh1.Value
        globalForm.Ab001rplDebug.addL1.Value = frmMainMDI.modules.AddLCh1.Value
        globalForm.Ab001rplDebug.Show()
    End Sub

    ''' <summary>
    ''' Copies the device identity from the main form's details and modules panels into this page's
    ''' labels. Every frame builder parses these labels as hex, so they are the only source of
    ''' address, UID and UABC for all frames.
    ''' </summary>
    Public Sub fillAB001RPLPageDeviceInfo()
        lblABP001RPLUabcTitle.Text = "UABC:"
        lblABP001RPLAveAddressTitle.Text = globalForm.getLanguageText(1034, 255)

        lblABP001RPLUabcValue.Text = frmMainMDI.details.lblUABC.Text
        ' Each half is converted to hex and the two strings are joined. For example, AddH 1 and
        ' AddL 10 give "1" and "A", so the label reads "1A", and the builders parse it back as 26
        ' for byte 2 of each frame.
        lblABP001RPLAveAddressValue.Text = Hex(frmMainMDI.modules.AddHCh1.Value.ToString()) + Hex(frmMainMDI.modules.AddLCh1.Value.ToString())

        ' A UID shown as "----" becomes "0000", so the builders can still parse it as hex and send
        ' zero in both UID bytes.
        If frmMainMDI.details.txbUid.Text = "----" Then
            lblABP001RPLUidValue.Text = "0000"
        Else
            lblABP001RPLUidValue.Text = frmMainMDI.details.txbUid.Text
        End If

        ' Only a UABC text of exactly "002A" hides the offset combos. The program frame reads
        ' their SelectedIndex values in either case.
        If lblABP001RPLUabcValue.Text = "002A" Then
            cmbABP001RPOffset1.Visible = False
            cmbABP001RPOffset2.Visible = False
            cmbABP001RPOffset3.Visible = False
            cmbABP001RPOffset4.Visible = False
            cmbABP001RPOffset5.Visible = False
        Else
            cmbABP001RPOffset1.Visible = True
            cmbABP001RPOffset2.Visible = True
            cmbABP001RPOffset3.Visible = True
            cmbABP001RPOffset4.Visible = True
            cmbABP001RPOffset5.Visible = True
        End If

        ' Every refresh of the device info closes the wizard, shows the loads again and returns the
        ' wizard to IDLE.
        pnlCalibrationAB001RPL.Visible = False
        pnlActuatorsABP001RPL.Visible = True
        btnABP001RPWInfoDataReq.Visible = True
        btnABP001RPCommand.Visible = True
        btnABP001RPPageExit.Visible = True
        calibrationState = ABP001RPLCalibrationStates.IDLE
        btnAB001RPLFirstPage.Enabled = True
        btnSensorCalibrationCommand.Enabled = True
        btnAB001RPLFirstPage.Visible = True
        btnSensorCalibrationCommand.Visible = True
        calibValue.Visible = False


    End Sub


    ''' <summary>
    ''' Resets the selections only; it does not rebuild the tables, so it relies on AB001RPLFormInit
    ''' having bound them.
    ''' </summary>
    Public Sub fillComboboxesDefaultValuesForSelectedDevice()

        initComboboxes()

    End Sub

    ''' <summary>
    ''' Index 0 is the first row of each table: the language-text row with value 0 for the address
    ''' combos and "-100%" for the offset combos. Setting index 0 needs each combo to hold at least
    ''' one item, which AB001RPLFormInit provides.
    ''' </summary>
    Public Sub initComboboxes()
        cmbABP001RPAdr1.SelectedIndex = 0 'First Element 
        cmbABP001RPAdr2.SelectedIndex = 0 'First Element 
        cmbABP001RPAdr3.SelectedIndex = 0 'First Element 
        cmbABP001RPAdr4.SelectedIndex = 0 'First Element 
        cmbABP001RPAdr5.SelectedIndex = 0 'First Element 

        cmbABP001RPOffset1.SelectedIndex = 0 'First Element 
        cmbABP001RPOffset2.SelectedIndex = 0 'First Element 
        cmbABP001RPOffset3.SelectedIndex = 0 'First Element 
        cmbABP001RPOffset4.SelectedIndex = 0 'First Element 
        cmbABP001RPOffset5.SelectedIndex = 0 'First Element 
    End Sub

    ''' <summary>
    ''' Rebuilds all ten combo tables from scratch. Each combo is first detached from its table, the
    ''' table is emptied of rows and columns, refilled, and then bound again. Because of this, the
    ''' method can run any number of times without adding duplicate columns or rows.
    ''' </summary>
    Public Sub AB001RPLFormInit()
        Dim c1 As Integer
        Dim c2 As Integer
        Dim c3 As Integer
        Dim c4 As Integer
        Dim c5 As Integer

        Dim c1Offset As Integer
        Dim c2Offset As Integer
        Dim c3Offset As Integer
        Dim c4Offset As Integer
        Dim c5Offset As Integer

        ' The combo is detached before its table's columns are removed and is bound again only
        ' after the table has been refilled and its display and value members set.
        cmbABP001RPAdr1.DataSource = Nothing
        tb1.Rows.Clear()
        tb1.Columns.Clear()

        cmbABP001RPAdr2.DataSource = Nothing
        tb2.Rows.Clear()
        tb2.Columns.Clear()

        cmbABP001RPAdr3.DataSource = Nothing
        tb3.Rows.Clear()
        tb3.Columns.Clear()

        cmbABP001RPAdr4.DataSource = Nothing
        tb4.Rows.Clear()
        tb4.Columns.Clear()

        cmbABP001RPAdr5.DataSource = Nothing
        tb5.Rows.Clear()
        tb5.Columns.Clear()

        cmbABP001RPOffset1.DataSource = Nothing
        tb1Offset.Rows.Clear()
        tb1Offset.Columns.Clear()

        cmbABP001RPOffset2.DataSource = Nothing
        tb2Offset.Rows.Clear()
        tb2Offset.Columns.Clear()

        cmbABP001RPOffset3.DataSource = Nothing
        tb3Offset.Rows.Clear()
        tb3Offset.Columns.Clear()

        cmbABP001RPOffset4.DataSource = Nothing
        tb4Offset.Rows.Clear()
        tb4Offset.Columns.Clear()

        cmbABP001RPOffset5.DataSource = Nothing
        tb5Offset.Rows.Clear()
        tb5Offset.Columns.Clear()

        'ADDRESS DYNAMIC COMBOBOX'
        tb1.Columns.Add("Text1", GetType(String))
        ' Row 0 holds language text 1042 with value 0, and rows 1 to 254 show their value in hex,
        ' so a row's index equals its value; for example, index 26 shows "1A" and holds 26. The
        ' program frame sends SelectedIndex, which therefore equals the chosen address, and 255 is
        ' never offered.
        tb1.Columns.Add("Value1", GetType(Integer))

        tb1.Rows.Add(globalForm.getLanguageText(1042, 255), 0)
        For c1 = 1 To 254
            tb1.Rows.Add(Hex(c1).ToString(), c1)
        Next
        cmbABP001RPAdr1.DisplayMember = "Text1"
        cmbABP001RPAdr1.ValueMember = "Value1"

        'BEGIN ADDRESS DYNAMIC COMBOBOX'
        tb2.Columns.Add("Text2", GetType(String))
        ' Tables 2 to 5 repeat the same 255-row layout, each under its own column names, which
        ' match the DisplayMember and ValueMember set just after each table.
        tb2.Columns.Add("Value2", GetType(Integer))

        tb2.Rows.Add(globalForm.getLanguageText(1042, 255), 0)
        For c2 = 1 To 254
            tb2.Rows.Add(Hex(c2).ToString(), c2)
        Next
        cmbABP001RPAdr2.DisplayMember = "Text2"
        cmbABP001RPAdr2.ValueMember = "Value2"

        tb3.Columns.Add("Text3", GetType(String))
        tb3.Columns.Add("Value3", GetType(Integer))

        tb3.Rows.Add(globalForm.getLanguageText(1042, 255), 0)
        For c3 = 1 To 254
            tb3.Rows.Add(Hex(c3).ToString(), c3)
        Next
        cmbABP001RPAdr3.DisplayMember = "Text3"
        cmbABP001RPAdr3.ValueMember = "Value3"

        tb4.Columns.Add("Text4", GetType(String))
        tb4.Columns.Add("Value4", GetType(Integer))

        tb4.Rows.Add(globalForm.getLanguageText(1042, 255), 0)
        For c4 = 1 To 254
            tb4.Rows.Add(Hex(c4).ToString(), c4)
        Next
        cmbABP001RPAdr4.DisplayMember = "Text4"
        cmbABP001RPAdr4.ValueMember = "Value4"

        tb5.Columns.Add("Text5", GetType(String))
        tb5.Columns.Add("Value5", GetType(Integer))

        tb5.Rows.Add(globalForm.getLanguageText(1042, 255), 0)
        For c5 = 1 To 254
            tb5.Rows.Add(Hex(c5).ToString(), c5)
        Next
        cmbABP001RPAdr5.DisplayMember = "Text5"
        cmbABP001RPAdr5.ValueMember = "Value5"
        'END ADDRESSES DYNAMIC COMBOBOXES'

        'ASSIGN THE POPULATED TABLES ON RESPECTIVE COMBO'
        cmbABP001RPAdr1.DataSource = tb1
        cmbABP001RPAdr2.DataSource = tb2
        cmbABP001RPAdr3.DataSource = tb3
        cmbABP001RPAdr4.DataSource = tb4
        cmbABP001RPAdr5.DataSource = tb5

        'BEGIN OFFSET DYNAMIC COMBOBOX'
        tb1Offset.Columns.Add("Text1Offset", GetType(String))
        ' Offset rows 0 to 200 show (index - 100) percent and hold the index as their value: index
        ' 0 shows "-100%", index 100 shows "0%" and index 200 shows "100%". The frame carries the
        ' index, so an offset shown as -25% is sent as 75.
        tb1Offset.Columns.Add("Value1Offset", GetType(Integer))

        For c1Offset = 0 To 200
            tb1Offset.Rows.Add((c1Offset - 100).ToString() + "%", c1Offset)
        Next
        cmbABP001RPOffset1.DisplayMember = "Text1Offset"
        cmbABP001RPOffset1.ValueMember = "Value1Offset"

        '********************'
        tb2Offset.Columns.Add("Text2Offset", GetType(String))
        tb2Offset.Columns.Add("Value2Offset", GetType(Integer))

        For c2Offset = 0 To 200
            tb2Offset.Rows.Add((c2Offset - 100).ToString() + "%", c2Offset)
        Next
        cmbABP001RPOffset2.DisplayMember = "Text2Offset"
        cmbABP001RPOffset2.ValueMember = "Value2Offset"

        '********************'
        tb3Offset.Columns.Add("Text3Offset", GetType(String))
        tb3Offset.Columns.Add("Value3Offset", GetType(Integer))

        For c3Offset = 0 To 200
            tb3Offset.Rows.Add((c3Offset - 100).ToString() + "%", c3Offset)
        Next
        cmbABP001RPOffset3.DisplayMember = "Text3Offset"
        cmbABP001RPOffset3.ValueMember = "Value3Offset"

        '********************'
        tb4Offset.Columns.Add("Text4Offset", GetType(String))
        tb4Offset.Columns.Add("Value4Offset", GetType(Integer))

        For c4Offset = 0 To 200
            tb4Offset.Rows.Add((c4Offset - 100).ToString() + "%", c4Offset)
        Next
        cmbABP001RPOffset4.DisplayMember = "Text4Offset"
        cmbABP001RPOffset4.ValueMember = "Value4Offset"

        '********************'
        tb5Offset.Columns.Add("Text5Offset", GetType(String))
        tb5Offset.Columns.Add("Value5Offset", GetType(Integer))

        For c5Offset = 0 To 200
            tb5Offset.Rows.Add((c5Offset - 100).ToString() + "%", c5Offset)
        Next
        cmbABP001RPOffset5.DisplayMember = "Text5Offset"
        cmbABP001RPOffset5.ValueMember = "Value5Offset"
        'END OFFSET DYNAMIC COMBOBOX'

        cmbABP001RPOffset1.DataSource = tb1Offset
        ' All five offset tables are bound only after their display and value members are set, the
        ' same order used for the address combos.
        cmbABP001RPOffset2.DataSource = tb2Offset
        cmbABP001RPOffset3.DataSource = tb3Offset
        cmbABP001RPOffset4.DataSource = tb4Offset
        cmbABP001RPOffset5.DataSource = tb5Offset

    End Sub

    Private Sub btnABP001RPLWInfoDataReq_Click(sender As System.Object, e As System.EventArgs) Handles btnABP001RPWInfoDataReq.Click
        ABP001RLPCommandInfoDataReq()
    End Sub

    ''' <summary>
    ''' Asks the device for its stored settings. The combos are reset to index 0 first, so after a
    ''' timeout they show the defaults, while a reply fills them in ABP001RPLReceivedCheckAndParse.
    ''' </summary>
    Public Sub ABP001RLPCommandInfoDataReq()
        System.Array.Clear(ABP001RPLInfoDataRequestFrame, 0, ABP001RPLInfoDataRequestFrame.Length)

        initComboboxes()

        ABP001RPLInfoDataRequestFrame = createABP001RPLInfoDataRequestFrame()
        ' The page controls stay disabled until the reply or the timeout re-enables them through
        ' ABP001RPLEnabledPageElements.
        ABP001RPLDisablePageElements()
        ABP001RPLSendMessage(ABP001RPLInfoDataRequestFrame)
        ' The flag is raised after the send and before the worker starts; the worker polls it
        ' every 100 ms and ends once the parser clears it.
        ABP001RPLInfoDataResponsWaitingFlag = True

        ' A new thread is created for each request and runs the polling loop. Threads created this
        ' way are foreground threads, so a pending one can keep the process running until it times
        ' out.
        Dim t1 As New Threading.Thread(AddressOf _threadABP001RPLDataResponseWaiting)
        t1.Start()
    End Sub

    ''' <summary>
    ''' Sends the ten current combo selections to the device and waits up to timerOverflow ticks for
    ''' its ack, with the page disabled in the meantime.
    ''' </summary>
    Private Sub btnABP001RPCommand_Click(sender As System.Object, e As System.EventArgs) Handles btnABP001RPCommand.Click
        System.Array.Clear(ABP001RPLProgramFrame, 0, ABP001RPLProgramFrame.Length)

        ABP001RPLProgramFrame = createABP001RPLProgramFrame()
        ABP001RPLDisablePageElements()
        ABP001RPLSendMessage(ABP001RPLProgramFrame)
        ABP001RPLDataAckWaitingFlag = True

        Dim newThreadABP001RPLAckWaiting As New Threading.Thread(AddressOf _threadABP001RPLAckWaiting)
        newThreadABP001RPLAckWaiting.Start()
    End Sub

    ''' <summary>
    ''' Each click sends the frame for the step named by calibrationState and moves the state on
    ''' first. The button is then disabled until the worker posts the next page commands after the
    ''' ack. Only the IDLE branch starts a worker, and that one worker serves all later steps of the
    ''' same run.
    ''' </summary>
    Private Sub btnSensorCalibrationCommand_Click(sender As System.Object, e As System.EventArgs) Handles btnSensorCalibrationCommand.Click
        lblABP001RPProgResult.Visible = False
        lblErrorValue.Visible = False

        If calibrationState = ABP001RPLCalibrationStates.IDLE Then
            ' The state moves before the send, so the new worker starts directly in the START_DONE
            ' branch.
            calibrationState = ABP001RPLCalibrationStates.START_DONE
            System.Array.Clear(ABP001RPLCalibFrameStart, 0, ABP001RPLCalibFrameStart.Length)

            btnAB001RPLFirstPage.Enabled = True
            btnSensorCalibrationCommand.Enabled = False

            ABP001RPLCalibFrameStart = createABP001RPLStartCalib()
            ABP001RPLSendMessage(ABP001RPLCalibFrameStart)
            ABP001RPLAckStartCalibFlag = True

            Dim newThread_ABP001RPL_Calibration As New Threading.Thread(AddressOf _threadABP001RPL_Calibration)
            newThread_ABP001RPL_Calibration.Start()
        ElseIf calibrationState = ABP001RPLCalibrationStates.START_DONE Then
            Dim proceedEnabled As Boolean

            ' PadLeft turns an empty box into "0000", which parses to 0. An empty or all-zero
            ' value therefore shows language text 1043 and leaves the state unchanged. For
            ' example, "250" becomes "0250", parses to 250, and lets the step proceed.
            proceedEnabled = (Integer.Parse(calibValue.Text.PadLeft(4, "0")) <> 0)

            If proceedEnabled = False Then
                lblErrorValue.Visible = True
                lblErrorValue.Text = globalForm.getLanguageText(1043, 255)
            Else
                ' No worker is started here; the worker started from IDLE sees the new state on
                ' its next pass and waits for the min ack.
                calibrationState = ABP001RPLCalibrationStates.SET_MIN_DONE

                System.Array.Clear(ABP001RPLCalibFrameMin, 0, ABP001RPLCalibFrameMin.Length)

                btnAB001RPLFirstPage.Enabled = True
                btnSensorCalibrationCommand.Enabled = False

                ABP001RPLCalibFrameMin = createABP001RPLminCalib()
                ABP001RPLSendMessage(ABP001RPLCalibFrameMin)
                ABP001RPLAckMinCalibFlag = True
            End If
        ElseIf calibrationState = ABP001RPLCalibrationStates.SET_MIN_DONE Then
            Dim proceedEnabled As Boolean

            ' Same zero check as the min step, applied to the max value typed after calibValue was
            ' reset to "0000".
            proceedEnabled = (Integer.Parse(calibValue.Text.PadLeft(4, "0")) <> 0)

            If proceedEnabled = False Then
                lblErrorValue.Visible = True
                lblErrorValue.Text = globalForm.getLanguageText(1043, 255)
            Else
                calibrationState = ABP001RPLCalibrationStates.SET_MAX_DONE

                System.Array.Clear(ABP001RPLCalibFrameMax, 0, ABP001RPLCalibFrameMax.Length)

                btnAB001RPLFirstPage.Enabled = True
                btnSensorCalibrationCommand.Enabled = False

                ABP001RPLCalibFrameMax = createABP001RPLmaxCalib()
                ABP001RPLSendMessage(ABP001RPLCalibFrameMax)
                ABP001RPLAckMaxCalibFlag = True
            End If
        ElseIf calibrationState = ABP001RPLCalibrationStates.SET_MAX_DONE Then
            ' The stop step needs no value. The worker waits for the stop ack, then posts the
            ' finish commands and ends.
            calibrationState = ABP001RPLCalibrationStates.STOP
            System.Array.Clear(ABP001RPLCalibFrameStop, 0, ABP001RPLCalibFrameStop.Length)

            btnAB001RPLFirstPage.Enabled = True
            btnSensorCalibrationCommand.Enabled = False

            ABP001RPLCalibFrameStop = createABP001RPLStopCalib()
            ABP001RPLSendMessage(ABP001RPLCalibFrameStop)
            ABP001RPLAckStopCalibFlag = True

        ElseIf calibrationState = ABP001RPLCalibrationStates.STOP Then
            ' In STOP a click sends nothing and only returns the wizard to IDLE, so the following
            ' click starts a new run with a new worker.
            calibrationState = ABP001RPLCalibrationStates.IDLE
        End If
    End Sub

    ''' <summary>
    ''' Builds the 13-byte info request frame: bytes 0 to 10 carry the header and the target's
    ''' identity, and bytes 11 and 12 carry the CRC. The LL byte holds 12, the highest index in the
    ''' array. The labels are parsed again on every call, so a label that is not hex text makes
    ''' Integer.Parse throw before anything is sent.
    ''' </summary>
    Public Function createABP001RPLInfoDataRequestFrame() As Byte()
        Dim ABP001RPLfrStr(12) As Byte

        ABP001RPLfrStr(0) = &H78                                                                    'AV_BYTE_0
        ABP001RPLfrStr(1) = 12                                                                      'LL byte
        ' The address label is parsed as hex, so "1A" gives 26. The value must fit in one byte for
        ' this assignment.
        ABP001RPLfrStr(2) = Integer.Parse(lblABP001RPLAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier)      'ADD Byte
        ABP001RPLfrStr(3) = &H1                                                                     'CMD Byte
        ' The device type goes into the high nibble; for example, type "3" gives &H30. The shifted
        ' value must still fit in a byte, so the type text must be a single hex digit.
        ABP001RPLfrStr(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4 'Device Type
        ABP001RPLfrStr(5) = &H53
        ABP001RPLfrStr(6) = &H52                'Command Flag
        ' The UID is split high byte first: "1234" gives &H12 in byte 7 and &H34 in byte 8, so the
        ' UID can have at most four hex digits.
        ABP001RPLfrStr(7) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(8) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ' The UABC is split the same way: "002A" gives 0 in byte 9 and &H2A in byte 10.
        ABP001RPLfrStr(9) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(10) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF

        Dim crc As Byte()
        ' The CRC is computed while the last two bytes are still zero from the array's creation,
        ' and its two bytes are then stored there in the order crcCalc returns them.
        crc = SupportFunctionsClass.crcCalc(ABP001RPLfrStr, 0)

        ABP001RPLfrStr(ABP001RPLfrStr.Length - 2) = crc(0)
        ABP001RPLfrStr(ABP001RPLfrStr.Length - 1) = crc(1)

        Return ABP001RPLfrStr

    End Function

    ''' <summary>
    ''' Builds the 32-byte program frame. It has the same header as the info request but a different
    ''' flag in byte 6, the five address indices in bytes 11 to 15, the five offset indices in bytes
    ''' 16 to 20, zeros in bytes 21 to 29, and the CRC in bytes 30 and 31. LL holds 31, the highest
    ''' index.
    ''' </summary>
    Public Function createABP001RPLProgramFrame() As Byte()
        Dim ABP001RPLfrStr(31) As Byte

        ABP001RPLfrStr(0) = &H78                                                                    'AV_BYTE_0
        ABP001RPLfrStr(1) = 31                                                                      'LL byte
        ABP001RPLfrStr(2) = Integer.Parse(lblABP001RPLAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier)      'ADD Byte
        ABP001RPLfrStr(3) = &H1                                                                     'CMD Byte
        ABP001RPLfrStr(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4 'Device Type
        ABP001RPLfrStr(5) = &H53
        ABP001RPLfrStr(6) = &H43                'Command Flag
        ABP001RPLfrStr(7) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(8) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ABP001RPLfrStr(9) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(10) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF

        ' SelectedIndex goes into the frame directly. With the tables built by AB001RPLFormInit,
        ' it equals the address value shown in the combo.
        ABP001RPLfrStr(11) = cmbABP001RPAdr1.SelectedIndex
        ABP001RPLfrStr(12) = cmbABP001RPAdr2.SelectedIndex
        ABP001RPLfrStr(13) = cmbABP001RPAdr3.SelectedIndex
        ABP001RPLfrStr(14) = cmbABP001RPAdr4.SelectedIndex
        ABP001RPLfrStr(15) = cmbABP001RPAdr5.SelectedIndex

        ' Offsets are sent as indices 0 to 200, so an offset shown as 0% is sent as 100.
        ABP001RPLfrStr(16) = cmbABP001RPOffset1.SelectedIndex
        ABP001RPLfrStr(17) = cmbABP001RPOffset2.SelectedIndex
        ABP001RPLfrStr(18) = cmbABP001RPOffset3.SelectedIndex
        ABP001RPLfrStr(19) = cmbABP001RPOffset4.SelectedIndex
        ABP001RPLfrStr(20) = cmbABP001RPOffset5.SelectedIndex

        ' Bytes 21 to 29 are written as zero explicitly; the array is already zero from its
        ' creation.
        ABP001RPLfrStr(21) = 0
        ABP001RPLfrStr(22) = 0
        ABP001RPLfrStr(23) = 0
        ABP001RPLfrStr(24) = 0
        ABP001RPLfrStr(25) = 0
        ABP001RPLfrStr(26) = 0
        ABP001RPLfrStr(27) = 0
        ABP001RPLfrStr(28) = 0
        ABP001RPLfrStr(29) = 0

        Dim crc As Byte()
        crc = SupportFunctionsClass.crcCalc(ABP001RPLfrStr, 0)

        ABP001RPLfrStr(ABP001RPLfrStr.Length - 2) = crc(0)
        ABP001RPLfrStr(ABP001RPLfrStr.Length - 1) = crc(1)

        Return ABP001RPLfrStr

    End Function

    ''' <summary>
    ''' Builds the 14-byte start-calibration frame with LL 13. Bytes 5 to 7 are fixed, and the last
    ''' two of them differ from step to step. This moves the UID to bytes 8 and 9 and the UABC to
    ''' bytes 10 and 11, one place later than in the info and program frames, and the CRC goes in
    ''' bytes 12 and 13.
    ''' </summary>
    Public Function createABP001RPLStartCalib() As Byte()
        Dim ABP001RPLfrStr(13) As Byte

        ABP001RPLfrStr(0) = &H78                                        'AV_BYTE_0
        ABP001RPLfrStr(1) = 13                                          'LL byte
        ABP001RPLfrStr(2) = Integer.Parse(lblABP001RPLAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier)           'ADD Byte
        ABP001RPLfrStr(3) = &H1                                         'CMD Byte
        ABP001RPLfrStr(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4 'Device Type

        ABP001RPLfrStr(5) = &H43                'CS
        ABP001RPLfrStr(6) = &H53                'TAG 
        ABP001RPLfrStr(7) = &H54
        ABP001RPLfrStr(8) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(9) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ABP001RPLfrStr(10) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(11) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF

        Dim crc As Byte()
        crc = SupportFunctionsClass.crcCalc(ABP001RPLfrStr, 0)

        ABP001RPLfrStr(ABP001RPLfrStr.Length - 2) = crc(0)
        ABP001RPLfrStr(ABP001RPLfrStr.Length - 1) = crc(1)
        Return ABP001RPLfrStr

    End Function

    ''' <summary>
    ''' Builds the 16-byte min frame with LL 15. It uses the start frame's layout, adds the entered
    ''' calibration value in bytes 12 and 13, and puts the CRC in bytes 14 and 15.
    ''' </summary>
    Public Function createABP001RPLminCalib() As Byte()
        Dim ABP001RPLfrStr(15) As Byte

        ABP001RPLfrStr(0) = &H78                                        'AV_BYTE_0
        ABP001RPLfrStr(1) = 15                                   'LL byte
        ABP001RPLfrStr(2) = Integer.Parse(lblABP001RPLAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier)           'ADD Byte
        ABP001RPLfrStr(3) = &H1                                         'CMD Byte
        ABP001RPLfrStr(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4 'Device Type

        ABP001RPLfrStr(5) = &H43                'CS
        ABP001RPLfrStr(6) = &H4D                'TAG 
        ABP001RPLfrStr(7) = &H4E
        ABP001RPLfrStr(8) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(9) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ABP001RPLfrStr(10) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(11) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF

        Dim calibVal As Integer
        ' Example: "300" pads to "0300" and parses to 300, which is &H12C, so byte 12 is &H01 and
        ' byte 13 is &H2C. Only the low 16 bits are sent, so a value above 65535 wraps.
        calibVal = Integer.Parse(calibValue.Text.PadLeft(4, "0"))

        ABP001RPLfrStr(12) = (calibVal >> 8) And &HFF
        ABP001RPLfrStr(13) = calibVal And &HFF

        Dim crc As Byte()
        crc = SupportFunctionsClass.crcCalc(ABP001RPLfrStr, 0)

        ABP001RPLfrStr(ABP001RPLfrStr.Length - 2) = crc(0)
        ABP001RPLfrStr(ABP001RPLfrStr.Length - 1) = crc(1)
        Return ABP001RPLfrStr

    End Function

    ''' <summary>
    ''' Builds the max frame. It has the same 16-byte layout as the min frame, with its own tag in
    ''' bytes 6 and 7.
    ''' </summary>
    Public Function createABP001RPLmaxCalib() As Byte()
        Dim ABP001RPLfrStr(15) As Byte

        ABP001RPLfrStr(0) = &H78                                        'AV_BYTE_0
        ABP001RPLfrStr(1) = 15                                   'LL byte
        ABP001RPLfrStr(2) = Integer.Parse(lblABP001RPLAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier)           'ADD Byte
        ABP001RPLfrStr(3) = &H1                                         'CMD Byte
        ABP001RPLfrStr(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4 'Device Type

        ABP001RPLfrStr(5) = &H43                'CS
        ABP001RPLfrStr(6) = &H41                'TAG 
        ABP001RPLfrStr(7) = &H58
        ABP001RPLfrStr(8) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(9) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ABP001RPLfrStr(10) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(11) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF

        Dim calibVal As Integer
        ' Encoded exactly as in createABP001RPLminCalib, high byte first, using the text in
        ' calibValue at the moment of the click.
        calibVal = Integer.Parse(calibValue.Text.PadLeft(4, "0"))

        ABP001RPLfrStr(12) = (calibVal >> 8) And &HFF
        ABP001RPLfrStr(13) = calibVal And &HFF

        Dim crc As Byte()

        crc = SupportFunctionsClass.crcCalc(ABP001RPLfrStr, 0)

        ABP001RPLfrStr(ABP001RPLfrStr.Length - 2) = crc(0)
        ABP001RPLfrStr(ABP001RPLfrStr.Length - 1) = crc(1)
        Return ABP001RPLfrStr

    End Function

    ''' <summary>
    ''' Builds the stop frame, with the same 14-byte layout as the start frame and its own tag
    ''' bytes. Both the wizard's last step and btnAB001RPLFirstPage send it when leaving a run.
    ''' </summary>
    Public Function createABP001RPLStopCalib() As Byte()
        Dim ABP001RPLfrStr(13) As Byte

        ABP001RPLfrStr(0) = &H78                                        'AV_BYTE_0
        ABP001RPLfrStr(1) = 13                                   'LL byte
        ABP001RPLfrStr(2) = Integer.Parse(lblABP001RPLAveAddressValue.Text, Globalization.NumberStyles.AllowHexSpecifier)           'ADD Byte
        ABP001RPLfrStr(3) = &H1                                         'CMD Byte
        ABP001RPLfrStr(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier) << 4 'Device Type

        ABP001RPLfrStr(5) = &H43                'CS
        ABP001RPLfrStr(6) = &H4F                'TAG 
        ABP001RPLfrStr(7) = &H50
        ABP001RPLfrStr(8) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(9) = Integer.Parse(lblABP001RPLUidValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF
        ABP001RPLfrStr(10) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) >> 8
        ABP001RPLfrStr(11) = Integer.Parse(lblABP001RPLUabcValue.Text, Globalization.NumberStyles.AllowHexSpecifier) And &HFF

        Dim crc As Byte()
        crc = SupportFunctionsClass.crcCalc(ABP001RPLfrStr, 0)

        ABP001RPLfrStr(ABP001RPLfrStr.Length - 2) = crc(0)
        ABP001RPLfrStr(ABP001RPLfrStr.Length - 1) = crc(1)
        Return ABP001RPLfrStr

    End Function

    ''' <summary>
    ''' Every outgoing frame passes through here. Each byte is inverted bit by bit into a new array,
    ''' so &amp;H78 becomes &amp;H87 and &amp;H00 becomes &amp;HFF. Only that copy is written, so
    ''' the caller's frame keeps its plain bytes.
    ''' </summary>
    Private Sub ABP001RPLSendMessage(ByVal buffer() As Byte)
        Dim ixViewResult As Integer

        Dim invertedData(buffer.Length - 1) As Byte
        For ixViewResult = 0 To buffer.Length - 1 Step 1
            invertedData(ixViewResult) = Not (buffer(ixViewResult))
        Next

        globalForm.BRALANOR232_Write(invertedData, 0, invertedData.Length, False, True)
    End Sub

    ''' <summary>
    ''' Polls every 100 ms for the info reply. It ends quietly once the parser clears the flag.
    ''' After more than timerOverflow ticks it clears the flag itself, so a late reply is ignored,
    ''' then draws REQ_TIMEOUT and re-enables the page through helpers that move to the form's
    ''' thread.
    ''' </summary>
    Private Sub _threadABP001RPLDataResponseWaiting()
        timeoutCounter = 0

        While True

            System.Threading.Thread.Sleep(100)
            timeoutCounter += 1

            If timeoutCounter > timerOverflow Then

                Console.WriteLine("Frm: TIME OUT PRESENCE AND BRIGHTNESS SENSOR DATA RESPONSE")

                ABP001RPLInfoDataResponsWaitingFlag = False
                ABP001RPLProgDrawResult(ABP001RPLResult.REQ_TIMEOUT)
                ABP001RPLEnabledPageElements()
                timeoutCounter = 0
                Exit Sub
            End If
            If ABP001RPLInfoDataResponsWaitingFlag = False Then
                timeoutCounter = 0
                Exit Sub
            End If
        End While
    End Sub

    ''' <summary>
    ''' Runs the same polling loop for the program ack. It ends when ABP001RPLDataAckWaitingFlag is
    ''' cleared; otherwise, after more than timerOverflow ticks, it draws PRG_TIMEOUT and re-enables
    ''' the page.
    ''' </summary>
    Private Sub _threadABP001RPLAckWaiting()
        timeoutCounter = 0

        While True

            System.Threading.Thread.Sleep(100)
            timeoutCounter += 1

            If timeoutCounter > timerOverflow Then
                Console.WriteLine("Frm: TIME OUT PRESENCE AND BRIGHTNESS SENSOR PROGRAM ACK")

                ABP001RPLInfoDataResponsWaitingFlag = False
                ABP001RPLProgDrawResult(ABP001RPLResult.PRG_TIMEOUT)
                ABP001RPLEnabledPageElements()
                timeoutCounter = 0
                Exit Sub
            End If

            If ABP001RPLDataAckWaitingFlag = False Then
                timeoutCounter = 0
                Exit Sub
            End If


        End While

    End Sub

    ''' <summary>
    ''' There is a single worker per calibration, started only from IDLE. In each state it counts
    ''' 100 ms ticks while the ack flag is set and posts the KO page commands after timerOverflow
    ''' ticks. Once the flag is cleared, it posts that step's page commands. The worker ends on a
    ''' timeout, after posting the finish commands in STOP, or when the wizard is returned to IDLE.
    ''' </summary>
    Private Sub _threadABP001RPL_Calibration()
        ' Each pass sleeps 100 ms in whichever branch matches, so the counter measures ticks in
        ' the same way as the other waiting loops.
        While True
            'Wait until new data have to come'

            If calibrationState = ABP001RPLCalibrationStates.START_DONE Then
                'This is called after beginning of the calibration wizard'

                If ABP001RPLAckStartCalibFlag = True Then
                    ' Here the counter is incremented before the sleep, but the limit is the same:
                    ' the 81st tick without an ack ends the run.
                    timeoutCounter += 1
                    System.Threading.Thread.Sleep(100)
                    If timeoutCounter > timerOverflow Then
                        Console.WriteLine("Frm: TIME OUT CALIBRATION START ACK")
                        ABP001RPLAckStartCalibFlag = False
                        ' On timeout, the KO commands return the wizard to IDLE on the form's
                        ' thread and the worker ends, so the next click starts over from the start
                        ' frame.
                        Me.BeginInvoke(CalibKO_Delegate)              'KO commands'
                        timeoutCounter = 0
                        Exit Sub
                    End If
                ElseIf ABP001RPLAckStartCalibFlag = False Then
                    timeoutCounter = 0
                    ' This branch posts the min page commands again on every 100 ms pass until the
                    ' next click changes the state. Those commands only set texts, visibility and
                    ' enabled flags, so repeating them leaves the page as it is.
                    Me.BeginInvoke(CalibMin_Delegate)                 'Next command'
                    System.Threading.Thread.Sleep(100)
                End If

            ElseIf calibrationState = ABP001RPLCalibrationStates.SET_MIN_DONE Then
                'This is called after ending of the first calibration step'

                If ABP001RPLAckMinCalibFlag = True Then
                    timeoutCounter += 1
                    System.Threading.Thread.Sleep(100)
                    If timeoutCounter > timerOverflow Then
                        Console.WriteLine("Frm: TIME OUT CALIBRATION MIN ACK")
                        ABP001RPLAckMinCalibFlag = False
                        Me.BeginInvoke(CalibKO_Delegate)              'KO commands'
                        timeoutCounter = 0
                        Exit Sub
                    End If
                ElseIf ABP001RPLAckMinCalibFlag = False Then
                    ' timeoutCounter is above zero only on the first pass after the ack, because
                    ' it still holds the ticks counted while waiting and is reset just below. The
                    ' copy is therefore posted once, and calibValue is cleared once rather than on
                    ' every pass.
                    If timeoutCounter > 0 Then
                        ' Set values in simulate window, on its thread, ahead of the max commands'
                        If timeoutCounter > 0 Then
                            ' rowValue and calibValue are copied into the min copy boxes before
                            ' calibValue is cleared for the max step. This is posted before
                            ' CalibMax_Delegate, so it runs first on the form's thread.
                            Me.BeginInvoke(New MethodInvoker(Sub()
                                                                 rowMinCopy.Text = rowValue.Text
                                                                 calibMinCopy.Text = calibValue.Text
                                                                 calibValue.Text = "0000"
                                                             End Sub))
                        End If
                    End If

                    timeoutCounter = 0
                    ' Posted again on every pass until the next click, in the same way as the min
                    ' commands.
                    Me.BeginInvoke(CalibMax_Delegate)                 'Next command'
                    System.Threading.Thread.Sleep(100)
                End If

            ElseIf calibrationState = ABP001RPLCalibrationStates.SET_MAX_DONE Then
                'This is called after ending of the second calibration step'

                If ABP001RPLAckMaxCalibFlag = True Then
                    timeoutCounter += 1
                    System.Threading.Thread.Sleep(100)
                    If timeoutCounter > timerOverflow Then
                        Console.WriteLine("Frm: TIME OUT CALIBRATION MAX ACK")
                        ABP001RPLAckMaxCalibFlag = False
                        Me.BeginInvoke(CalibKO_Delegate)              'KO commands'
                        timeoutCounter = 0
                        Exit Sub
                    End If
                ElseIf ABP001RPLAckMaxCalibFlag = False Then
                    ' Same first-pass guard as in the min step. These copies feed the range text
                    ' in _CalibStopPageCommands, which runs after them because it is posted later.
                    If timeoutCounter > 0 Then
                        ' Set values in simulate window, on its thread, ahead of the stop commands'
                        Me.BeginInvoke(New MethodInvoker(Sub()
                                                             rowMaxCopy.Text = rowValue.Text
                                                             calibMaxCopy.Text = calibValue.Text
                                                             calibValue.Text = "0000"
                                                         End Sub))
                    End If
                    timeoutCounter = 0
                    Me.BeginInvoke(CalibStop_Delegate)                 'Next command'
                    System.Threading.Thread.Sleep(100)
                End If

            ElseIf calibrationState = ABP001RPLCalibrationStates.STOP Then
                'This is called after ending of the calibration wizard'

                If ABP001RPLAckStopCalibFlag = True Then
                    timeoutCounter += 1
                    System.Threading.Thread.Sleep(100)
                    If timeoutCounter > timerOverflow Then
                        Console.WriteLine("Frm: TIME OUT CALIBRATION STOP ACK")
                        ABP001RPLAckStopCalibFlag = False
                        Me.BeginInvoke(CalibKO_Delegate)              'KO commands'
                        timeoutCounter = 0
                        Exit Sub
                    End If
                ElseIf ABP001RPLAckStopCalibFlag = False Then
                    timeoutCounter = 0
                    ' The finish commands are posted once and the worker ends, leaving
                    ' calibrationState at STOP.
                    Me.BeginInvoke(CalibFinish_Delegate)                 'Finish commands'
                    System.Threading.Thread.Sleep(100)
                    Exit Sub
                End If
            ElseIf calibrationState = ABP001RPLCalibrationStates.IDLE Then
                'The wizard was returned to its start, a new start launches its own worker'
                timeoutCounter = 0
                Exit Sub
            End If
        End While

    End Sub

    ''' <summary>
    ''' Handles a received message by checking its bytes at positions 5 to 7 and acting only when
    ''' the matching flag is set, so unexpected or late replies change nothing. The tests use And,
    ''' which evaluates both sides, so dataBytes must reach index 7 for the calibration tests and
    ''' index 20 for a data response. The calibration acks only clear their flags, and the worker
    ''' picks this up on its next pass.
    ''' </summary>
    Public Sub ABP001RPLReceivedCheckAndParse(ByVal StructAveMsg As StructAveMsg)
        '*****************************************************************
        'Info Data Response 
        '*****************************************************************
        If ((StructAveMsg.dataBytes(5) = Asc("S")) And (StructAveMsg.dataBytes(6) = Asc("D"))) Then
            'Parse Data Response Received'
            If (ABP001RPLInfoDataResponsWaitingFlag) Then
                ' Reply bytes 11 to 20 mirror the program frame: five address indices followed by
                ' five offset indices. Each must fall within its combo's rows, 0 to 254 for
                ' addresses and 0 to 200 for offsets, or setting SelectedIndex throws.
                cmbABP001RPAdr1.SelectedIndex = StructAveMsg.dataBytes(11)
                cmbABP001RPAdr2.SelectedIndex = StructAveMsg.dataBytes(12)
                cmbABP001RPAdr3.SelectedIndex = StructAveMsg.dataBytes(13)
                cmbABP001RPAdr4.SelectedIndex = StructAveMsg.dataBytes(14)
                cmbABP001RPAdr5.SelectedIndex = StructAveMsg.dataBytes(15)

                cmbABP001RPOffset1.SelectedIndex = StructAveMsg.dataBytes(16)
                cmbABP001RPOffset2.SelectedIndex = StructAveMsg.dataBytes(17)
                cmbABP001RPOffset3.SelectedIndex = StructAveMsg.dataBytes(18)
                cmbABP001RPOffset4.SelectedIndex = StructAveMsg.dataBytes(19)
                cmbABP001RPOffset5.SelectedIndex = StructAveMsg.dataBytes(20)


                ' Clearing the flag ends _threadABP001RPLDataResponseWaiting on its next poll. The
                ' result then goes through the thread check in ABP001RPLProgDrawResult.
                ABP001RPLInfoDataResponsWaitingFlag = False
                ABP001RPLProgDrawResult(ABP001RPLResult.REQ_OK)
                ABP001RPLEnabledPageElements()
            End If
            '*****************************************************************
            'Data Ack and Result Response 
            '*****************************************************************
        ElseIf ((StructAveMsg.dataBytes(5) = Asc("S")) And (StructAveMsg.dataBytes(6) = Asc("A"))) Then
            'Parse Data Ack and Result Received'
            If (ABP001RPLDataAckWaitingFlag) Then
                ' As for the data response, the result is drawn here, on the form's thread, and
                ' _threadABP001RPLAckWaiting ends on its next poll.
                ABP001RPLDataAckWaitingFlag = False
                ABP001RPLProgDrawResult(ABP001RPLResult.PRG_OK)
                ABP001RPLEnabledPageElements()
            End If

        ElseIf (StructAveMsg.dataBytes(5) = Asc("C") And StructAveMsg.dataBytes(6) = Asc("S") And StructAveMsg.dataBytes(7) = Asc("A")) Then
            '*****************************************************************
            'P001_RP_L Calibration START ACK
            '*****************************************************************
            If (ABP001RPLAckStartCalibFlag) Then
                ' Clearing this flag is the whole response. The calibration worker reads it on its
                ' next 100 ms pass and posts the min page commands.
                ABP001RPLAckStartCalibFlag = False
            End If

        ElseIf (StructAveMsg.dataBytes(5) = Asc("C") And StructAveMsg.dataBytes(6) = Asc("M") And StructAveMsg.dataBytes(7) = Asc("A")) Then
            '*****************************************************************
            'P001_RP_L Calibration MIN ACK
            '*****************************************************************
            If (ABP001RPLAckMinCalibFlag) Then
                ' The worker sees this on its next pass, copies the min values once and posts the
                ' max page commands.
                ABP001RPLAckMinCalibFlag = False
            End If

        ElseIf (StructAveMsg.dataBytes(5) = Asc("C") And StructAveMsg.dataBytes(6) = Asc("A") And StructAveMsg.dataBytes(7) = Asc("A")) Then
            '*****************************************************************
            'P001_RP_L Calibration MAX ACK
            '*****************************************************************
            If (ABP001RPLAckMaxCalibFlag) Then
                ' The worker sees this on its next pass, copies the max values once and posts the
                ' stop page commands.
                ABP001RPLAckMaxCalibFlag = False
            End If

        ElseIf (StructAveMsg.dataBytes(5) = Asc("C") And StructAveMsg.dataBytes(6) = Asc("O") And StructAveMsg.dataBytes(7) = Asc("A")) Then
            '*****************************************************************
            'P001_RP_L Calibration STOP ACK
            '*****************************************************************
            If (ABP001RPLAckStopCalibFlag) Then
                ' The worker sees this on its next pass, posts the finish commands and ends.
                ABP001RPLAckStopCalibFlag = False
            End If
        End If

    End Sub

    Private Sub ABP001RPLProgDrawResult(ByVal result As Integer)
        ' A waiting thread hands its result to the window's thread.
        If InvokeRequired Then
            BeginInvoke(New Action(Of Integer)(AddressOf ABP001RPLProgDrawResult), result)
            Exit Sub
        End If
        ' PRG_OK draws a green label and then hides the page. The timeout cases and REQ_OK pass
        ' their text and colour to SupportFunctionsClass.IndirectRefreshLabel, and WAIT leaves the
        ' label untouched.
        Select Case result
            Case ABP001RPLResult.PRG_OK
                lblABP001RPProgResult.ForeColor = Color.LimeGreen
                lblABP001RPProgResult.Text = "< PRG OK >"
                lblABP001RPProgResult.Visible = True
                closeABP001RPLPage()
            Case ABP001RPLResult.PRG_TIMEOUT
                SupportFunctionsClass.IndirectRefreshLabel(lblABP001RPProgResult, "< PRG TIMEOUT >", Color.Red, True)
            Case ABP001RPLResult.WAIT
            Case ABP001RPLResult.REQ_OK
                SupportFunctionsClass.IndirectRefreshLabel(lblABP001RPProgResult, "", Color.White, True)
            Case ABP001RPLResult.REQ_TIMEOUT
                SupportFunctionsClass.IndirectRefreshLabel(lblABP001RPProgResult, "< REQ TIMEOUT >", Color.Red, True)
        End Select
    End Sub

    ''' <summary>
    ''' Same effect as closeAB001RPLPage; this is the one called after a successful program ack.
    ''' </summary>
    Public Sub closeABP001RPLPage()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Returns to the first page. If a calibration run is in progress, it also sends the stop frame
    ''' and sets STOP, so a live worker waits for the stop ack and then posts the finish commands.
    ''' From IDLE, nothing is sent.
    ''' </summary>
    Private Sub btnAB001RPLFirstPage_Click(sender As System.Object, e As System.EventArgs) Handles btnAB001RPLFirstPage.Click
        pnlActuatorsABP001RPL.Visible = True
        pnlCalibrationAB001RPL.Visible = False

        btnABP001RPWInfoDataReq.Visible = True
        btnABP001RPCommand.Visible = True
        btnABP001RPPageExit.Visible = True
        lblABP001RPProgResult.Visible = True
        PictureBox2.Visible = True
        calibValue.Visible = False

        If Not calibrationState = ABP001RPLCalibrationStates.IDLE Then
            calibrationState = ABP001RPLCalibrationStates.STOP
            System.Array.Clear(ABP001RPLCalibFrameStop, 0, ABP001RPLCalibFrameStop.Length)

            btnAB001RPLFirstPage.Enabled = True
            btnSensorCalibrationCommand.Enabled = False

            ABP001RPLCalibFrameStop = createABP001RPLStopCalib()
            ABP001RPLSendMessage(ABP001RPLCalibFrameStop)
            ABP001RPLAckStopCalibFlag = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the calibration wizard at its first step: the state goes back to IDLE, the command
    ''' button is enabled and labelled, and both value boxes are reset to "0000" and hidden. A
    ''' worker still running sees IDLE on its next pass and ends.
    ''' </summary>
    Private Sub btnAB001RPLSecondPage_Click(sender As System.Object, e As System.EventArgs) Handles btnAB001RPLSecondPage.Click
        pnlActuatorsABP001RPL.Visible = False
        pnlCalibrationAB001RPL.Visible = True

        grpABP001RPLActuatorsData.Text = globalForm.getLanguageText(1038, 255)

        btnABP001RPWInfoDataReq.Visible = False
        btnABP001RPCommand.Visible = False
        btnABP001RPPageExit.Visible = False
        lblABP001RPProgResult.Visible = False
        ' The command button is shown only if the form itself is visible at this moment.
        btnSensorCalibrationCommand.Visible = Me.Visible
        btnSensorCalibrationCommand.Enabled = True

        calibrationState = ABP001RPLCalibrationStates.IDLE

        btnSensorCalibrationCommand.Text = globalForm.getLanguageText(1041, 255)

        lblCalibrationWizardTitle.Text = globalForm.getLanguageText(1039, 255)

        lblCalibrationWizardline1.Text = globalForm.getLanguageText(1044, 255) + " " + globalForm.getLanguageText(1045, 255) + " " + globalForm.getLanguageText(1046, 255)
        lblCalibrationWizardline2.Text = globalForm.getLanguageText(1047, 255) + " " + globalForm.getLanguageText(1048, 255) + " " + globalForm.getLanguageText(1049, 255)
        lblCalibrationWizardline3.Text = globalForm.getLanguageText(1050, 255) + " " + globalForm.getLanguageText(1051, 255) + " " + globalForm.getLanguageText(1052, 255)

        lblCalibrationWizardline4.Text = ""

        lblRowValue.Text = ""
        lblCalibValue.Text = ""

        rowValue.Text = "0000"
        rowValue.Visible = False

        calibValue.Visible = False
        calibValue.Text = "0000"

        lblCalibrationWizardline1.Visible = True
        lblCalibrationWizardline2.Visible = True
        lblCalibrationWizardline3.Visible = True
        lblCalibrationWizardline4.Visible = True

        PictureBox1.Visible = True
        PictureBox2.Visible = False

        btnAB001RPLFirstPage.Text = globalForm.getLanguageText(1082, 255)
        ' The return button gets wizard text and a new position here; _CalibFinishPageCommands
        ' relabels it OK and moves it to 224.
        btnAB001RPLFirstPage.Left = 336

    End Sub

    ''' <summary>
    ''' This runs on the UI thread after any calibration ack timeout. The worker has ended, so the
    ''' wizard goes back to IDLE and the next click starts the calibration again.
    ''' </summary>
    Private Sub _CalibKO_PageCommands()
        calibrationState = ABP001RPLCalibrationStates.IDLE
        btnAB001RPLFirstPage.Enabled = True
        btnSensorCalibrationCommand.Enabled = True
        lblABP001RPProgResult.Visible = True
        btnAB001RPLFirstPage.Visible = True
        ABP001RPLProgDrawResult(ABP001RPLResult.PRG_TIMEOUT)
    End Sub
    ''' <summary>
    ''' Runs after the min ack, on every pass until the next click. It prepares the max step, whose
    ''' value box has just been cleared by the copy posted ahead of it.
    ''' </summary>
    Private Sub _CalibMaxPageCommands()
        calibValue.Visible = True
        calibValue.Enabled = True
        btnSensorCalibrationCommand.Enabled = True
        btnSensorCalibrationCommand.Text = globalForm.getLanguageText(1053, 255)
        lblCalibrationWizardTitle.Text = globalForm.getLanguageText(1054, 255)
        lblCalibrationWizardline1.Text = globalForm.getLanguageText(1055, 255) + " " + globalForm.getLanguageText(1056, 255) + " " + globalForm.getLanguageText(1057, 255)
        lblCalibrationWizardline2.Text = ""
        lblCalibrationWizardline3.Text = ""
        lblCalibrationWizardline4.Text = ""

        lblRowValue.Visible = True
        lblCalibValue.Visible = True
        lblRowValue.Text = globalForm.getLanguageText(1035, 255)
        lblCalibValue.Text = globalForm.getLanguageText(1036, 255)


    End Sub
    ''' <summary>
    ''' Runs after the max ack. It shows the summary panel and the range between the row and
    ''' calibration copies, and enables the button for the stop step.
    ''' </summary>
    Private Sub _CalibStopPageCommands()

        btnSensorCalibrationCommand.Text = globalForm.getLanguageText(1058, 255)
        btnSensorCalibrationCommand.Enabled = True
        btnAB001RPLFirstPage.Visible = True
        btnAB001RPLFirstPage.Visible = Me.Enabled


        pnlCalibrationWizard2.Visible = True
        lblCalibrationWizardTitle.Text = globalForm.getLanguageText(1059, 255)

        lblCalibrationWizardline1.Visible = True
        lblCalibrationWizardline1.Text = ""
        lblCalibrationWizardline1.Text = ""
        lblCalibrationWizardline2.Text = ""
        lblCalibrationWizardline3.Text = ""
        lblCalibrationWizardline4.Text = ""

        lblCalibrationWizardline1.Visible = False
        lblCalibrationWizardline2.Visible = False
        lblCalibrationWizardline3.Visible = False
        lblCalibrationWizardline4.Visible = False

        lblCalibrationWizardline5.Visible = True
        lblCalibrationWizardline6.Visible = True
        lblCalibrationWizardline5.Text = globalForm.getLanguageText(1060, 255) + " " + globalForm.getLanguageText(1061, 255) + " " + globalForm.getLanguageText(1062, 255)
        ' Each range is the gap between the row and calib copies at one point. For example,
        ' rowMinCopy 120 and calibMinCopy 100 give 20, and rowMaxCopy 900 and calibMaxCopy 1000
        ' give 100, shown as "tra 20 e 100 LUX.". The smaller value is always put first. CInt
        ' needs digits, and the copy boxes start as "0000" and take only the values the worker
        ' thread posts ahead of these commands.
        Dim minRg As Integer = Math.Abs(CInt(rowMinCopy.Text) - CInt(calibMinCopy.Text))
        ' The max range uses the same subtraction as the min range; Math.Abs keeps both values
        ' non-negative whichever copy is larger.
        Dim maxRg As Integer = Math.Abs(CInt(rowMaxCopy.Text) - CInt(calibMaxCopy.Text))
        If minRg > maxRg Then
            lblCalibrationWizardline6.Text = "tra " & maxRg & " e " & minRg & " LUX."
        Else
            lblCalibrationWizardline6.Text = "tra " & minRg & " e " & maxRg & " LUX."
        End If
        lblRowValue.Visible = False
        lblCalibValue.Visible = False
        rowValue.Visible = False
        calibValue.Visible = False


    End Sub
    ''' <summary>
    ''' Runs after the start ack. It reveals the value boxes and the min-step texts and re-enables
    ''' the button that the click handler disabled.
    ''' </summary>
    Private Sub _CalibMinPageCommands()
        calibValue.Visible = True
        calibValue.Enabled = True
        btnSensorCalibrationCommand.Enabled = True
        btnSensorCalibrationCommand.Text = globalForm.getLanguageText(1063, 255)
        lblCalibrationWizardTitle.Text = globalForm.getLanguageText(1064, 255)
        lblCalibrationWizardline1.Text = globalForm.getLanguageText(1065, 255) + " " + globalForm.getLanguageText(1066, 255) + " " + globalForm.getLanguageText(1067, 255)
        lblCalibrationWizardline2.Text = ""
        lblCalibrationWizardline3.Text = ""
        lblCalibrationWizardline4.Text = ""

        lblRowValue.Text = globalForm.getLanguageText(1035, 255)
        lblCalibValue.Text = globalForm.getLanguageText(1036, 255)
        rowValue.Visible = True
        calibValue.Visible = True
        PictureBox1.Visible = False
        lblRowValue.Visible = True
        lblCalibValue.Visible = True
    End Sub
    ''' <summary>
    ''' Runs once after the stop ack. It hides the command button and leaves btnAB001RPLFirstPage,
    ''' relabelled OK, as the only button; calibrationState stays STOP here.
    ''' </summary>
    Private Sub _CalibFinishPageCommands()
        btnAB001RPLFirstPage.Enabled = True
        btnAB001RPLFirstPage.Visible = True
        btnSensorCalibrationCommand.Visible = False
        lblCalibrationWizardline5.Visible = False
        lblCalibrationWizardline6.Visible = False

        btnSensorCalibrationCommand.Text = ""
        lblCalibrationWizardTitle.Text = globalForm.getLanguageText(1068, 255)

        lblCalibrationWizardline1.Visible = True
        lblCalibrationWizardline1.Text = globalForm.getLanguageText(1069, 255)
        btnAB001RPLFirstPage.Text = "OK"
        btnAB001RPLFirstPage.Left = 224
        lblCalibrationWizardline2.Text = ""
        lblCalibrationWizardline3.Text = ""
        lblCalibrationWizardline4.Text = ""
        pnlCalibrationWizard2.Visible = False


    End Sub
    ''' <summary>
    ''' Called on the form's thread just before a send. It has no thread check, unlike
    ''' ABP001RPLEnabledPageElements, which the worker threads also call.
    ''' </summary>
    Private Sub ABP001RPLDisablePageElements()
        lblABP001RPProgResult.Visible = False

        btnABP001RPCommand.Enabled = False
        btnABP001RPWInfoDataReq.Enabled = False
        btnABP001RPPageExit.Enabled = False
        cmbABP001RPAdr1.Enabled = False
        cmbABP001RPAdr2.Enabled = False
        cmbABP001RPAdr3.Enabled = False
        cmbABP001RPAdr4.Enabled = False
        cmbABP001RPAdr5.Enabled = False
        cmbABP001RPOffset1.Enabled = False
        cmbABP001RPOffset2.Enabled = False
        cmbABP001RPOffset3.Enabled = False
        cmbABP001RPOffset4.Enabled = False
        cmbABP001RPOffset5.Enabled = False
        btnAB001RPLSecondPage.Enabled = False
    End Sub
    ''' <summary>
    ''' Can be called from any thread: off the form's thread it posts itself to that thread and
    ''' returns. It turns back on every control that ABP001RPLDisablePageElements turned off and
    ''' also shows PictureBox2.
    ''' </summary>
    Private Sub ABP001RPLEnabledPageElements()
        If InvokeRequired Then
            BeginInvoke(New MethodInvoker(AddressOf ABP001RPLEnabledPageElements))
            Exit Sub
        End If
        lblABP001RPProgResult.Visible = True

        btnABP001RPCommand.Enabled = True
        btnABP001RPWInfoDataReq.Enabled = True
        btnABP001RPPageExit.Enabled = True
        cmbABP001RPAdr1.Enabled = True
        cmbABP001RPAdr2.Enabled = True
        cmbABP001RPAdr3.Enabled = True
        cmbABP001RPAdr4.Enabled = True
        cmbABP001RPAdr5.Enabled = True
        cmbABP001RPOffset1.Enabled = True
        cmbABP001RPOffset2.Enabled = True
        cmbABP001RPOffset3.Enabled = True
        cmbABP001RPOffset4.Enabled = True
        cmbABP001RPOffset5.Enabled = True

        btnAB001RPLSecondPage.Enabled = True
        PictureBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Any key other than 0 to 9 and backspace is replaced with character 0 and so discarded. This
    ''' keeps typed input to digits for Integer.Parse in the click handler and the frame builders.
    ''' </summary>
    Private Sub calibValue_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles calibValue.KeyPress
        If (Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9")) And Asc(e.KeyChar) <> Keys.Back Then
            e.KeyChar = ChrW(0)
        Else
            'ok'
        End If
    End Sub

    ''' <summary>
    ''' The row and copy boxes reject typed characters; their text is set by this class's code.
    ''' </summary>
    Private Sub rowMinCopy_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles rowMinCopy.KeyPress
        e.Handled = True
    End Sub

    Private Sub calibMaxCopy_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles calibMaxCopy.KeyPress
        e.Handled = True
    End Sub

    Private Sub calibMinCopy_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles calibMinCopy.KeyPress
        e.Handled = True
    End Sub

    Private Sub rowMaxCopy_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles rowMaxCopy.KeyPress
        e.Handled = True
    End Sub

    Private Sub rowValue_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles rowValue.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Signatures of the page-command delegates that the calibration worker posts to the form's
    ''' thread with BeginInvoke.
    ''' </summary>
    Public Delegate Sub CalibFinishPageCommands()
    Public Delegate Sub CalibKO_PageCommands()
    Public Delegate Sub CalibMaxPageCommands()
    Public Delegate Sub CalibMinPageCommands()
    Public Delegate Sub CalibStopPageCommands()

End Class
