Option Explicit On
Option Infer Off


Imports System.Threading
Imports System.Data.OleDb
Imports System.Globalization
Imports System
Imports System.Timers
''' <summary>
''' Per-page state: the last frame sent for each operation, three wait flags shared with the
''' watchdog thread, and the DataTables bound to the combo boxes.
''' </summary>
Public Class frmDataAcccesConf


    ''' <summary>
    ''' Last read-request frame sent; the reply handler checks address (byte 2), type nibble (byte
    ''' 4), UID (bytes 8–9) and UABC (bytes 10–11) against it. The declared size is replaced by the
    ''' 14-byte array from createAccesParamDataFrameReq.
    ''' </summary>
    Private accesParamDataFrameReq(14) As Byte
    ''' <summary>
    ''' Last parameter-write frame; its bytes 13–18 are compared with reply bytes 12–17 to decide
    ''' PROG_OK or PROG_KO.
    ''' </summary>
    Private accesParamDataFrameWrite(21) As Byte
    ''' <summary>
    ''' Last client/command frame; its bytes 13–14 are compared with reply bytes 18–19 when a client
    ''' code was written.
    ''' </summary>
    Private accesParamClientNumberWrite(16) As Byte

    ''' <summary>
    ''' True while a read reply is expected; set on the UI thread and cleared either by the reply
    ''' handler or by the watchdog thread on timeout, which is how the two threads signal each
    ''' other.
    ''' </summary>
    Private accesParamDataResponseWaitingFlag As Boolean
    ''' <summary>
    ''' Together with the next flag, chooses how the next valid reply is judged: parameter write
    ''' check, client code check, or, with neither set, a plain read.
    ''' </summary>
    Private accesParamDataWriteCheckWaitingFlag As Boolean
    Private accesClientDataWriteCheckWaitingFlag As Boolean

    ''' <summary>
    ''' Back the combo boxes as Text/Value pairs; columns are added once in
    ''' accesParamDataPageFormInit and rows are refilled on each page entry.
    ''' </summary>
    Private tbCommandRel1 As New DataTable
    Private tbCommandRel2 As New DataTable
    Private tbCommandDNDMKR As New DataTable
    Private tbCommandMKR As New DataTable
    Private tbCheckInCommand As New DataTable
    Private tbDataAccesSetMode As New DataTable
    Private tbReaderSupervisionTime As New DataTable

    ''' <summary>
    ''' Number of 100 ms ticks allowed; the counter must exceed it, so the timeout fires on the 41st
    ''' tick, about 4.1 s after the request.
    ''' </summary>
    Private timerOverflow As Integer = 40
    ''' <summary>
    ''' Tick count of the watchdog thread; reset to zero whenever that thread exits so the next
    ''' request starts from zero.
    ''' </summary>
    Dim timeoutCounter As Integer
    ''' <summary>
    ''' Outcomes drawn by accesParamDataPageProgDrawResult; WAIT draws nothing but still unlocks the
    ''' page.
    ''' </summary>
    Public Enum accesParamDataPageProgResult As Byte
        WAIT = 1
        REQ_OK = 2
        REQ_TIMEOUT = 3
        PROG_OK = 4
        PROG_KO = 5

    End Enum

    Private Sub btnCardReaderAccesDataPagePageExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCardReaderAccesDataPagePageExit.Click

        ' Hiding keeps the form instance and its DataTables, so the next dataAccessConfPageEntry
        ' reuses the columns already added.
        Me.Hide()

    End Sub


    ''' <summary>
    ''' Adds Text and Value columns to each backing table and binds the combo display and value
    ''' members; a second call would fail because a DataTable rejects duplicate column names.
    ''' </summary>
    Public Sub accesParamDataPageFormInit()
        cmbCardReaderAccesDataREL1Commad.DisplayMember = "Text"
        cmbCardReaderAccesDataREL1Commad.ValueMember = "Value"
        tbCommandRel1.Columns.Add("Text", GetType(String))
        tbCommandRel1.Columns.Add("Value", GetType(Integer))

        cmbCardReaderAccesDataREL2Commad.DisplayMember = "Text"
        cmbCardReaderAccesDataREL2Commad.ValueMember = "Value"
        tbCommandRel2.Columns.Add("Text", GetType(String))
        tbCommandRel2.Columns.Add("Value", GetType(Integer))

        cmbCardReaderAccesDataDndMkrCommads.DisplayMember = "Text"
        cmbCardReaderAccesDataDndMkrCommads.ValueMember = "Value"
        tbCommandDNDMKR.Columns.Add("Text", GetType(String))
        tbCommandDNDMKR.Columns.Add("Value", GetType(Integer))

        cmbCardReaderAccesDataCheckInCommand.DisplayMember = "Text"
        cmbCardReaderAccesDataCheckInCommand.ValueMember = "Value"
        tbCheckInCommand.Columns.Add("Text", GetType(String))
        tbCheckInCommand.Columns.Add("Value", GetType(Integer))

        cmbReaderSupervisionTime.DisplayMember = "Text"
        cmbReaderSupervisionTime.ValueMember = "Value"
        tbReaderSupervisionTime.Columns.Add("Text", GetType(String))
        tbReaderSupervisionTime.Columns.Add("Value", GetType(Integer))

    End Sub

    ''' <summary>
    ''' Runs each time the page opens: refills the option tables (cleared first so rows do not pile
    ''' up), localises captions, copies address, UID and UABC from the main form, resets inputs to 1
    ''' and enables the fields that match the channel function.
    ''' </summary>
    Public Sub dataAccessConfPageEntry()
        tbCommandRel1.Rows.Clear()
        ' Each table starts at value 0 in row 0, so SelectedIndex and Value coincide;
        ' createAccesClientNumberFrameWrite relies on this when it sends the DND/MKR SelectedIndex
        ' as the command value.
        tbCommandRel1.Rows.Add(frmMainMDI.getLanguageText(813, 255), 0)
        tbCommandRel1.Rows.Add("RELAY 1 ON", 1)
        tbCommandRel1.Rows.Add("RELAY 1 OFF", 2)
        cmbCardReaderAccesDataREL1Commad.DataSource = tbCommandRel1

        tbCommandRel2.Rows.Clear()
        tbCommandRel2.Rows.Add(frmMainMDI.getLanguageText(813, 255), 0)
        tbCommandRel2.Rows.Add("RELAY 2 ON", 1)
        tbCommandRel2.Rows.Add("RELAY 2 OFF", 2)
        cmbCardReaderAccesDataREL2Commad.DataSource = tbCommandRel2

        tbCommandDNDMKR.Rows.Clear()
        tbCommandDNDMKR.Rows.Add(frmMainMDI.getLanguageText(813, 255), 0)
        tbCommandDNDMKR.Rows.Add(frmMainMDI.getLanguageText(814, 255), 1)
        tbCommandDNDMKR.Rows.Add("DND OFF", 2)
        tbCommandDNDMKR.Rows.Add("MKR ON", 3)
        tbCommandDNDMKR.Rows.Add("MKR OFF", 4)
        cmbCardReaderAccesDataDndMkrCommads.DataSource = tbCommandDNDMKR

        tbCheckInCommand.Rows.Clear()
        tbCheckInCommand.Rows.Add(frmMainMDI.getLanguageText(815, 255), 0)
        tbCheckInCommand.Rows.Add(frmMainMDI.getLanguageText(816, 255), 1)
        cmbCardReaderAccesDataCheckInCommand.DataSource = tbCheckInCommand

        tbReaderSupervisionTime.Rows.Clear()
        ' Values 0–3 go into bits 3–4 of the supervision byte in the client/command frame.
        tbReaderSupervisionTime.Rows.Add(frmMainMDI.getLanguageText(818, 255), 0)
        tbReaderSupervisionTime.Rows.Add(frmMainMDI.getLanguageText(819, 255), 1)
        tbReaderSupervisionTime.Rows.Add(frmMainMDI.getLanguageText(820, 255), 2)
        tbReaderSupervisionTime.Rows.Add(frmMainMDI.getLanguageText(821, 255), 3)
        cmbReaderSupervisionTime.DataSource = tbReaderSupervisionTime

        grpCardReaderConfiguration.Text = frmMainMDI.getLanguageText(792, 255)
        lblCardReaderAccesDataPageUabcValue.Text = frmMainMDI.details.lblUABC.Text
        ' The hex forms of AddHCh1 and AddLCh1 are joined into one string; every frame builder
        ' parses this text back as a single hex number for the target address byte.
        lblCardReaderAccesDataAveAddressValue.Text = Hex(frmMainMDI.modules.AddHCh1.Value.ToString) & Hex(frmMainMDI.modules.AddLCh1.Value.ToString)
        grpCardReaderConfiguration.Text = frmMainMDI.getLanguageText(793, 255)
        grpCardReaderConfigurationInfo.Text = frmMainMDI.getLanguageText(794, 255)
        lblCardReaderAccesDataPagsAveAddressTitle.Text = frmMainMDI.getLanguageText(726, 255)

        lblPlantCode.Text = frmMainMDI.getLanguageText(795, 255)
        lblSubPlantCode.Text = frmMainMDI.getLanguageText(796, 255)
        lblZone.Text = frmMainMDI.getLanguageText(797, 255)
        lblRoomNumber.Text = frmMainMDI.getLanguageText(798, 255)
        lblCommonAreaNumber.Text = frmMainMDI.getLanguageText(799, 255)
        lblPayAreaNumber.Text = frmMainMDI.getLanguageText(800, 255)
        lblCurrentClientCode.Text = frmMainMDI.getLanguageText(801, 255)
        chkResetValuesEver.Text = frmMainMDI.getLanguageText(802, 255)
        chkSetAccessDataMode.Text = frmMainMDI.getLanguageText(803, 255)
        rdbClientData.Text = frmMainMDI.getLanguageText(804, 255)
        rdbReaderCommands.Text = frmMainMDI.getLanguageText(805, 255)
        chkwriteCommandForAllFamily.Text = frmMainMDI.getLanguageText(806, 255)
        Label4.Text = frmMainMDI.getLanguageText(807, 255)
        Label10.Text = frmMainMDI.getLanguageText(808, 255)

        btnWriteCardReaderAccesData.Text = frmMainMDI.getLanguageText(809, 255)
        btnReadCardReaderAccesData.Text = frmMainMDI.getLanguageText(810, 255)
        btnReadCardReaderSetClientCode.Text = frmMainMDI.getLanguageText(811, 255)
        btnCardReaderAccesDataPagePageExit.Text = frmMainMDI.getLanguageText(812, 255)
        rdbReaderSupervisionCommands.Text = frmMainMDI.getLanguageText(817, 255)

        ' The details panel shows "----" when no UID is known; "0000" is used instead so the hex
        ' parses in the frame builders succeed.
        If frmMainMDI.details.txbUid.Text <> "----" Then
            lblCardReaderAccesDataUidValue.Text = frmMainMDI.details.txbUid.Text
        Else
            lblCardReaderAccesDataUidValue.Text = "0000"
        End If
        ' Defaults of 1 match the 1-based display; the frame builders subtract 1 before sending.
        txbPlantCode.Text = "1"
        txbSubPlantCode.Text = "1"
        txbZonePlant.Text = "1"
        txbRoomNumber.Text = "1"
        txbCommonAreaNumber.Text = "1"
        txbPayAreaNumber.Text = "1"
        txbNewClientCode.Text = "1"
        lblActualClientCode.Text = "1"

        ' Which location fields apply depends on the channel function: index 1 edits room and
        ' allows family mode, 3 edits common area only, 4 pay area only, and family mode is
        ' unchecked where not allowed. Other indexes leave the enable state as it was.
        If frmMainMDI.modules.cmbFunzioneCh1.SelectedIndex = 1 Then
            txbCommonAreaNumber.Enabled = False
            txbPayAreaNumber.Enabled = False
            txbRoomNumber.Enabled = True
            chkSetAccessDataMode.Enabled = True

        ElseIf frmMainMDI.modules.cmbFunzioneCh1.SelectedIndex = 3 Then
            txbCommonAreaNumber.Enabled = True
            txbPayAreaNumber.Enabled = False
            txbRoomNumber.Enabled = False
            chkSetAccessDataMode.Enabled = False
            chkSetAccessDataMode.Checked = False

        ElseIf frmMainMDI.modules.cmbFunzioneCh1.SelectedIndex = 4 Then
            txbCommonAreaNumber.Enabled = False
            txbPayAreaNumber.Enabled = True
            txbRoomNumber.Enabled = False
            chkSetAccessDataMode.Enabled = False
            chkSetAccessDataMode.Checked = False
        End If

    End Sub

    Private Sub btnReadCardReaderAccesData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCardReaderAccesData.Click
        getAccessParam()
    End Sub
    ''' <summary>
    ''' Starts a read: stores and sends the request frame, locks the page, then raises the wait flag
    ''' and starts the watchdog. Also used after writes so the read-back confirms what was
    ''' programmed. The flag is set before the thread starts, otherwise the thread would see it
    ''' false and exit on its first tick.
    ''' </summary>
    Sub getAccessParam()
        Array.Clear(accesParamDataFrameReq, 0, accesParamDataFrameReq.Length)
        ' The field must hold exactly the bytes sent, because the reply handler compares the reply
        ' against it.
        accesParamDataFrameReq = createAccesParamDataFrameReq()
        Call accesParamDatasPageSendMessage(accesParamDataFrameReq)

        Call disablePageElements()

        accesParamDataResponseWaitingFlag = True
        Dim thdAccesParamDataResponseWaiting As _
       New Thread(AddressOf _threadAccesParamDataResponseWaiting)
        thdAccesParamDataResponseWaiting.Start()

    End Sub
    ''' <summary>
    ''' Builds the 21-byte parameter write: bytes 0–11 header, 12 reset flag, 13–14 plant code, 15
    ''' sub-plant and zone, 16–18 room, common and pay area, 19–20 CRC. Byte 1 holds 20, the highest
    ''' index. Field text that is not a number makes Integer.Parse throw before anything is sent.
    ''' </summary>
    Public Function createAccesParamDataFrameWrite() As Byte()

        Dim outArray(20) As Byte
        Dim tmpCrc() As Byte
        Dim tmpPlantCode As Integer
        Dim tmpSubPlantCode As Integer
        Dim tmpZonePlant As Integer
        Dim tmpRoomNumber As Integer
        Dim tmpCommonAreaNumber As Integer
        Dim tmpPayAreaNumber As Integer

        ' Plant code is hex text sent as-is; the other fields are typed 1-based in decimal and
        ' sent zero-based.
        tmpPlantCode = Integer.Parse(txbPlantCode.Text, NumberStyles.AllowHexSpecifier)
        tmpSubPlantCode = Integer.Parse(txbSubPlantCode.Text) - 1
        tmpZonePlant = Integer.Parse(txbZonePlant.Text) - 1
        tmpRoomNumber = Integer.Parse(txbRoomNumber.Text) - 1
        tmpCommonAreaNumber = Integer.Parse(txbCommonAreaNumber.Text) - 1
        tmpPayAreaNumber = Integer.Parse(txbPayAreaNumber.Text) - 1

        outArray(0) = &H78
        outArray(1) = 20
        ' Normal mode targets one reader and identifies it by UID and UABC. Family mode sends to
        ' an address built from the high nibble and fills UID and UABC with FF: address text "35"
        ' gives &HF0 Or 3 = &HF3.
        If Not chkSetAccessDataMode.Checked Then
            outArray(2) = Integer.Parse(lblCardReaderAccesDataAveAddressValue.Text, NumberStyles.AllowHexSpecifier)
            outArray(8) = Integer.Parse(lblCardReaderAccesDataUidValue.Text, NumberStyles.AllowHexSpecifier) >> 8
            outArray(9) = (Integer.Parse(lblCardReaderAccesDataUidValue.Text, NumberStyles.AllowHexSpecifier)) And &HFF
            outArray(10) = (Integer.Parse(lblCardReaderAccesDataPageUabcValue.Text, NumberStyles.AllowHexSpecifier) >> 8)
            outArray(11) = (Integer.Parse(lblCardReaderAccesDataPageUabcValue.Text, NumberStyles.AllowHexSpecifier)) And &HFF
        Else
            outArray(2) = &HF0 Or (Integer.Parse(lblCardReaderAccesDataAveAddressValue.Text, NumberStyles.AllowHexSpecifier) And &HF0) >> 4
            outArray(8) = &HFF
            outArray(9) = &HFF
            outArray(10) = &HFF
            outArray(11) = &HFF
        End If
        outArray(3) = 1
        ' Device type from the details panel goes into the high nibble: type "3" gives &H30. The
        ' reply handler checks this nibble against the sender type.
        outArray(4) = (Integer.Parse(frmMainMDI.details.lblTypeVal.Text, NumberStyles.AllowHexSpecifier) << 4)
        ' Bytes 5–7 select the operation; the read request differs from this frame only in byte 7
        ' (&H52).
        outArray(5) = &H48
        outArray(6) = &H41
        outArray(7) = &H50

        If chkResetValuesEver.Checked Then
            outArray(12) = 1
        Else
            outArray(12) = 0
        End If

        ' Plant code as 16 bits, high byte first: "1A2" gives &H01 then &HA2.
        outArray(13) = tmpPlantCode >> 8
        outArray(14) = tmpPlantCode And &HFF

        ' Sub-plant in the high nibble, zone in the low: sub-plant 3 and zone 5 become (2 << 4) +
        ' 4 = &H24. Zone is capped at 16 by txbZonePlant_KeyUp so it fits the nibble;
        ' accesParamDataPageFillPage decodes the same layout.
        outArray(15) = (tmpSubPlantCode << 4) + tmpZonePlant
        outArray(16) = tmpRoomNumber
        outArray(17) = tmpCommonAreaNumber
        outArray(18) = tmpPayAreaNumber

        ' CRC is computed over the filled frame and stored in the last two bytes, element 0 first.
        tmpCrc = SupportFunctionsClass.crcCalc(outArray, 0)

        outArray(outArray.Length - 2) = tmpCrc(0)
        outArray(outArray.Length - 1) = tmpCrc(1)

        Return outArray

    End Function
    ''' <summary>
    ''' Builds the 17-byte frame for the client-data, reader-command or supervision panel; the
    ''' checked radio button chooses the command in byte 12 and its two value bytes in 13–14. If
    ''' none is checked, bytes 12–14 stay zero.
    ''' </summary>
    Public Function createAccesClientNumberFrameWrite() As Byte()
        Dim tmpCrc() As Byte
        Dim tmpNewClientCode As Integer
        Dim tmp24Bits As Integer = 0

        Dim outArray(16) As Byte

        outArray(0) = &H78
        outArray(1) = 16

        ' Write for all family uses the same address form as family mode in the parameter write,
        ' but here UID and UABC are still sent.
        If Not chkwriteCommandForAllFamily.Checked Then
            outArray(2) = Integer.Parse(lblCardReaderAccesDataAveAddressValue.Text, NumberStyles.AllowHexSpecifier)
        Else
            outArray(2) = &HF0 Or (Integer.Parse(lblCardReaderAccesDataAveAddressValue.Text, NumberStyles.AllowHexSpecifier) And &HF0) >> 4
        End If
        outArray(3) = 1
        outArray(4) = (Integer.Parse(frmMainMDI.details.lblTypeVal.Text, NumberStyles.AllowHexSpecifier) << 4)
        outArray(5) = &H48
        outArray(6) = &H43
        outArray(7) = &H4B
        outArray(8) = Integer.Parse(lblCardReaderAccesDataUidValue.Text, NumberStyles.AllowHexSpecifier) >> 8
        outArray(9) = (Integer.Parse(lblCardReaderAccesDataUidValue.Text, NumberStyles.AllowHexSpecifier)) And &HFF
        outArray(10) = (Integer.Parse(lblCardReaderAccesDataPageUabcValue.Text, NumberStyles.AllowHexSpecifier) >> 8)
        outArray(11) = (Integer.Parse(lblCardReaderAccesDataPageUabcValue.Text, NumberStyles.AllowHexSpecifier)) And &HFF

        ' Check-in index 0 sends command 1 with the hex client code from the text box; index 1
        ' sends command 2 with the fixed value 0, 1 and ignores the text box.
        If rdbClientData.Checked Then
            If cmbCardReaderAccesDataCheckInCommand.SelectedIndex = 0 Then
                tmpNewClientCode = Integer.Parse(txbNewClientCode.Text, NumberStyles.AllowHexSpecifier)
                outArray(12) = 1
                outArray(13) = tmpNewClientCode >> 8
                outArray(14) = tmpNewClientCode And &HFF
            Else
                outArray(12) = 2
                outArray(13) = 0
                outArray(14) = 1
            End If

        ElseIf rdbReaderCommands.Checked Then
            ' Command 3 carries the DND/MKR row index, 0 to 4, as its value.
            outArray(12) = 3
            outArray(13) = 0
            outArray(14) = cmbCardReaderAccesDataDndMkrCommads.SelectedIndex
        ElseIf rdbReaderSupervisionCommands.Checked Then

            ' Command 4: byte 13 holds the supervision time in bits 3–4, flash save in bit 5, and
            ' bit 6 or 7 depending on the UABC; byte 14 holds one bit per role. Example: time
            ' value 2, flash saving on, UABC not 002C gives 16 + 32 + 128 = 176 (&HB0).
            outArray(12) = 4
            tmp24Bits = cmbReaderSupervisionTime.SelectedValue << 3

            If cbSaveInFlash.Checked Then
                tmp24Bits = tmp24Bits + 32
            End If

            If lblCardReaderAccesDataPageUabcValue.Text = "002C" Then 'apeparam selection based on group code read
                tmp24Bits = tmp24Bits + 64 'supervision flag and group code
            Else
                tmp24Bits = tmp24Bits + 128 ' only supervision flag
            End If

            outArray(13) = tmp24Bits

            ' Role bits: client 1, maid 2, maintenance 4, security 8, super client 16, local
            ' validity check 128; bits 5 and 6 stay clear. accesParamDataPageFillPage reads the
            ' same bits back from reply byte 21.
            tmp24Bits = 0
            If cbClient.Checked Then
                tmp24Bits = 1
            End If

            If cbMaid.Checked Then
                tmp24Bits = tmp24Bits + 2
            End If

            If cbMaintenance.Checked Then
                tmp24Bits = tmp24Bits + 4
            End If

            If cbSecurity.Checked Then
                tmp24Bits = tmp24Bits + 8
            End If


            If cbSuperclient.Checked Then
                tmp24Bits = tmp24Bits + 16
            End If

            If cblocalControl.Checked Then
                tmp24Bits = tmp24Bits + 128
            End If

            outArray(14) = tmp24Bits
        End If

        tmpCrc = SupportFunctionsClass.crcCalc(outArray, 0)

        outArray(outArray.Length - 2) = tmpCrc(0)
        outArray(outArray.Length - 1) = tmpCrc(1)

        Return outArray

    End Function


    ''' <summary>
    ''' Builds the 14-byte read request: header with the plain reader address (never the family
    ''' form), type nibble, operation bytes, UID and UABC, then CRC in bytes 12–13.
    ''' </summary>
    Public Function createAccesParamDataFrameReq() As Byte()
        Dim outArray(13) As Byte
        Dim tmpCrc() As Byte

        outArray(0) = &H78
        outArray(1) = 13
        outArray(2) = Integer.Parse(lblCardReaderAccesDataAveAddressValue.Text, NumberStyles.AllowHexSpecifier)
        outArray(3) = 1
        outArray(4) = Integer.Parse(frmMainMDI.details.lblTypeVal.Text, NumberStyles.AllowHexSpecifier) << 4
        outArray(5) = &H48
        outArray(6) = &H41
        outArray(7) = &H52
        outArray(8) = Integer.Parse(lblCardReaderAccesDataUidValue.Text, NumberStyles.AllowHexSpecifier) >> 8
        outArray(9) = (Integer.Parse(lblCardReaderAccesDataUidValue.Text, NumberStyles.AllowHexSpecifier)) And &HFF
        outArray(10) = Integer.Parse(lblCardReaderAccesDataPageUabcValue.Text, NumberStyles.AllowHexSpecifier) >> 8
        outArray(11) = (Integer.Parse(lblCardReaderAccesDataPageUabcValue.Text, NumberStyles.AllowHexSpecifier)) And &HFF

        tmpCrc = SupportFunctionsClass.crcCalc(outArray, 0)
        outArray(outArray.Length - 2) = tmpCrc(0)
        outArray(outArray.Length - 1) = tmpCrc(1)
        Return outArray

    End Function
    ''' <summary>
    ''' Timeout watchdog on its own thread: each 100 ms tick is counted; past timerOverflow it
    ''' clears all three flags and reports REQ_TIMEOUT, so a late reply is then ignored. If the
    ''' reply handler clears the response flag first, the thread simply exits. Either way
    ''' timeoutCounter ends at zero.
    ''' </summary>
    Private Sub _threadAccesParamDataResponseWaiting()
        Do While True
            Thread.Sleep(100)

            timeoutCounter = timeoutCounter + 1
            If timeoutCounter > timerOverflow Then
                Console.WriteLine("frmDataAccesConf: TimeOut DATA ACCESS CONFIGURATION")
                accesParamDataResponseWaitingFlag = False
                accesParamDataWriteCheckWaitingFlag = False
                accesClientDataWriteCheckWaitingFlag = False
                ' Called on this worker thread; accesParamDataPageProgDrawResult moves the drawing
                ' onto the window's thread.
                Call accesParamDataPageProgDrawResult(accesParamDataPageProgResult.REQ_TIMEOUT)
                timeoutCounter = 0
                Exit Do

            ElseIf Not accesParamDataResponseWaitingFlag Then
                timeoutCounter = 0
                Exit Do
            End If
        Loop

    End Sub
    ''' <summary>
    ''' Locks inputs and buttons while a request is outstanding and shows WAIT...; the page stays
    ''' locked until accesParamDataPageProgDrawResult calls enablePageElements.
    ''' </summary>
    Sub disablePageElements()
        btnWriteCardReaderAccesData.Enabled = False
        btnReadCardReaderSetClientCode.Enabled = False
        btnReadCardReaderAccesData.Enabled = False
        btnCardReaderAccesDataPagePageExit.Enabled = False
        cmbCardReaderAccesDataCheckInCommand.Enabled = False
        txbPlantCode.Enabled = False
        txbSubPlantCode.Enabled = False
        txbZonePlant.Enabled = False
        txbRoomNumber.Enabled = False
        txbCommonAreaNumber.Enabled = False
        txbPayAreaNumber.Enabled = False
        txbNewClientCode.Enabled = False

        lblDataAcceConf.ForeColor = System.Drawing.Color.Beige
        lblDataAcceConf.Text = "WAIT..."
        lblDataAcceConf.Visible = True

    End Sub
    ''' <summary>
    ''' Reverses disablePageElements and re-applies the per-function rules from the module's
    ''' parameter combo: index 1 room only, 2 or 3 common area only, 4 pay area only, anything else
    ''' all three. Family mode is unchecked where it is not allowed.
    ''' </summary>
    Sub enablePageElements()
        btnWriteCardReaderAccesData.Enabled = True
        btnReadCardReaderSetClientCode.Enabled = True
        btnReadCardReaderAccesData.Enabled = True
        btnCardReaderAccesDataPagePageExit.Enabled = True
        cmbCardReaderAccesDataCheckInCommand.Enabled = True
        txbPlantCode.Enabled = True
        txbSubPlantCode.Enabled = True
        txbZonePlant.Enabled = True
        txbNewClientCode.Enabled = True

        If MyGlobalVariables.globalForm.modules.cmbParam1Ch1.SelectedIndex = 1 Then
            txbCommonAreaNumber.Enabled = False
            txbPayAreaNumber.Enabled = False
            txbRoomNumber.Enabled = True
            chkSetAccessDataMode.Enabled = True

        ElseIf MyGlobalVariables.globalForm.modules.cmbParam1Ch1.SelectedIndex = 3 Or MyGlobalVariables.globalForm.modules.cmbParam1Ch1.SelectedIndex = 2 Then
            txbCommonAreaNumber.Enabled = True
            txbPayAreaNumber.Enabled = False
            txbRoomNumber.Enabled = False
            chkSetAccessDataMode.Enabled = False
            chkSetAccessDataMode.Checked = False


        ElseIf MyGlobalVariables.globalForm.modules.cmbParam1Ch1.SelectedIndex = 4 Then
            txbCommonAreaNumber.Enabled = False
            txbPayAreaNumber.Enabled = True
            txbRoomNumber.Enabled = False
            chkSetAccessDataMode.Enabled = False
            chkSetAccessDataMode.Checked = False
        Else
            txbCommonAreaNumber.Enabled = True
            txbPayAreaNumber.Enabled = True
            txbRoomNumber.Enabled = True
            chkSetAccessDataMode.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Accepts a reply only if, in order: its CRC matches, a read is outstanding, it came from the
    ''' address and type of the stored request, and its UID and UABC echo the request. A failed
    ''' check logs and returns without touching the flags, so the watchdog still times out if no
    ''' valid reply follows.
    ''' </summary>
    Sub accesParamDataReceivedCheckAndParse(ByVal StructAveMsg As frmMainMDI.StructAveMsg)

        Dim crcBuff As Byte() = {0, 0}
        Dim crcBuffCalc As Byte() = {0, 0}
        ' The last two message bytes carry the CRC; it is recomputed from dataBytes with msgLen
        ' and the two pairs are compared.
        crcBuff(0) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 2)
        crcBuff(1) = StructAveMsg.dataBytes(StructAveMsg.msgLen - 1)
        crcBuffCalc = SupportFunctionsClass.crcCalc(StructAveMsg.dataBytes, StructAveMsg.msgLen)

        If Not SupportFunctionsClass.byteArrayEqualCheck(crcBuff, crcBuffCalc) Then
            Console.WriteLine("frmDataAccesConf: CRC error ")
            Exit Sub
        End If

        If Not accesParamDataResponseWaitingFlag Then
            Console.WriteLine("frmAveBusStatisticsPage: unexpected ROUTINE DATA RESPONSE  received ")
            Exit Sub
        Else

            Console.WriteLine("frmDataAccesConf: DATA ACCESS CONFIGURATION PAGE DATA RESPONSE received ")
            ' emetA must equal the target address byte of the stored request frame.
            If accesParamDataFrameReq(2) <> StructAveMsg.emetA Then
                Console.WriteLine("frmDataAccesConf: Avebus Address incoerence. Message received from another address")
                Exit Sub
            End If
            'Code 0035 cassetto
            'Code 0036 Reon piccole 2014
            If Not (StructAveMsg.dataBytes(9) = &H0 And (StructAveMsg.dataBytes(10) = &H35 Or StructAveMsg.dataBytes(10) = &H36 Or (StructAveMsg.dataBytes(10) = &H30 And frmMainMDI.getNumberOfFuntionForThisDevice = "4"))) Then
                If (accesParamDataFrameReq(4) And &HF0) >> 4 <> StructAveMsg.emet Then

                    Console.WriteLine("frmDataAccesConf: Avebus Address incoerence.Message received from another type")
                    Exit Sub
                End If
            End If

            ' Reply and request bytes 8–9 form the UID pair, reply and request bytes 10–11 the
            ' UABC pair; a mismatch in either means the reply belongs to another reader.
            Dim crc2ByteReceived(1) As Byte
            Dim crc2ByteSent(1) As Byte
            Dim crc4ByteSent(1) As Byte
            Dim crc4ByteReceived(1) As Byte

            crc4ByteReceived(0) = StructAveMsg.dataBytes(8)
            crc4ByteReceived(1) = StructAveMsg.dataBytes(9)

            crc2ByteSent(0) = StructAveMsg.dataBytes(10)
            crc2ByteSent(1) = StructAveMsg.dataBytes(11)

            crc4ByteSent(0) = accesParamDataFrameReq(8)
            crc4ByteSent(1) = accesParamDataFrameReq(9)
            crc2ByteReceived(0) = accesParamDataFrameReq(10)
            crc2ByteReceived(1) = accesParamDataFrameReq(11)

            If Not SupportFunctionsClass.byteArrayEqualCheck(crc4ByteReceived, crc4ByteSent) Then
                Console.WriteLine("frmAveBusStatisticsPage: UID error   ")
                Exit Sub
            End If
            If Not SupportFunctionsClass.byteArrayEqualCheck(crc2ByteSent, crc2ByteReceived) Then
                Console.WriteLine("frmAveBusStatisticsPage: UABC error   ")
                Exit Sub
            End If

            ' Clearing the flag lets the watchdog exit on its next tick instead of reporting a
            ' timeout.
            accesParamDataResponseWaitingFlag = False
            ' Only one write button sets a check flag, so at most one branch judges the read-back;
            ' with neither set the reply is a plain read.
            If accesParamDataWriteCheckWaitingFlag Then
                accesParamDataWriteCheckWaitingFlag = False
                ' PROG_OK needs reply bytes 12–17 to equal write bytes 13–18 (plant code,
                ' sub-plant/zone, room, common area, pay area); the reset byte is not compared. In
                ' family mode the comparison is with whichever single reader answered the
                ' read-back.
                If accesParamDataFrameWrite(13) = StructAveMsg.dataBytes(12) And accesParamDataFrameWrite(14) = StructAveMsg.dataBytes(13) And accesParamDataFrameWrite(15) = StructAveMsg.dataBytes(14) And accesParamDataFrameWrite(16) = StructAveMsg.dataBytes(15) _
                   And accesParamDataFrameWrite(17) = StructAveMsg.dataBytes(16) And accesParamDataFrameWrite(18) = StructAveMsg.dataBytes(17) Then
                    Call accesParamDataPageProgDrawResult(accesParamDataPageProgResult.PROG_OK)
                Else
                    Call accesParamDataPageProgDrawResult(accesParamDataPageProgResult.PROG_KO)
                End If
            ElseIf accesClientDataWriteCheckWaitingFlag Then
                accesClientDataWriteCheckWaitingFlag = False
                ' And binds tighter than Or: PROG_OK when both client-code bytes match reply bytes
                ' 18–19, or whenever check-in index 1 is selected, since that command sends no
                ' client code.
                If accesParamClientNumberWrite(13) = StructAveMsg.dataBytes(18) And accesParamClientNumberWrite(14) = StructAveMsg.dataBytes(19) Or cmbCardReaderAccesDataCheckInCommand.SelectedIndex = 1 Then
                    Call accesParamDataPageProgDrawResult(accesParamDataPageProgResult.PROG_OK)
                Else
                    Call accesParamDataPageProgDrawResult(accesParamDataPageProgResult.PROG_KO)
                End If

            Else
                Call accesParamDataPageProgDrawResult(accesParamDataPageProgResult.REQ_OK)
            End If
            ' The page shows the reader's values even on PROG_KO, so the user sees what is
            ' actually stored.
            Call accesParamDataPageFillPage(StructAveMsg)
        End If

    End Sub

    ''' <summary>
    ''' Decodes reply bytes 12–21 into the controls; location fields come back zero-based and are
    ''' shown plus 1, plant and client codes are shown as hex.
    ''' </summary>
    Private Sub accesParamDataPageFillPage(ByVal StructAveMsg As frmMainMDI.StructAveMsg)
        Dim receivedNumberHexToParse As Integer = 0
        receivedNumberHexToParse = StructAveMsg.dataBytes(12)
        receivedNumberHexToParse = receivedNumberHexToParse << 8
        txbPlantCode.Text = Hex(receivedNumberHexToParse + StructAveMsg.dataBytes(13)).ToString
        ' Byte 14 = &H24 gives sub-plant ((&H24 And &H70) >> 4) + 1 = 3 and zone (&H24 And &HF) +
        ' 1 = 5, the reverse of the write encoding.
        txbSubPlantCode.Text = (CDec((StructAveMsg.dataBytes(14) And &H70) >> 4) + 1).ToString
        txbZonePlant.Text = (CDec(StructAveMsg.dataBytes(14) And &HF) + 1).ToString
        txbRoomNumber.Text = CDec(StructAveMsg.dataBytes(15) + 1).ToString
        txbCommonAreaNumber.Text = CDec(StructAveMsg.dataBytes(16) + 1).ToString
        txbPayAreaNumber.Text = CType(StructAveMsg.dataBytes(17) + 1, Decimal)

        receivedNumberHexToParse = StructAveMsg.dataBytes(18)
        receivedNumberHexToParse = receivedNumberHexToParse << 8
        lblActualClientCode.Text = Hex(receivedNumberHexToParse + StructAveMsg.dataBytes(19)).ToString
        ' Bits 3–4 of byte 20 are the supervision time index and select the combo row directly,
        ' which works because the rows hold values 0–3 in order. Bit 5 is the flash-save flag.
        cmbReaderSupervisionTime.SelectedIndex = (StructAveMsg.dataBytes(20) >> 3) And 3

        If (((StructAveMsg.dataBytes(20) >> 5) And &H1) <> 0) Then
            cbSaveInFlash.Checked = True
        Else
            cbSaveInFlash.Checked = False
        End If

        ' Byte 21 holds one bit per role, the layout createAccesClientNumberFrameWrite writes into
        ' byte 14.
        If (StructAveMsg.dataBytes(21) >> 7 And &H1) <> 0 Then
            cblocalControl.Checked = True
        Else
            cblocalControl.Checked = False
        End If

        If (StructAveMsg.dataBytes(21) >> 4 And &H1) <> 0 Then
            cbSuperclient.Checked = True
        Else
            cbSuperclient.Checked = False
        End If

        If (StructAveMsg.dataBytes(21) >> 3 And &H1) <> 0 Then
            cbSecurity.Checked = True
        Else
            cbSecurity.Checked = False
        End If

        If (StructAveMsg.dataBytes(21) >> 2 And &H1) <> 0 Then
            cbMaintenance.Checked = True
        Else
            cbMaintenance.Checked = False
        End If

        If (StructAveMsg.dataBytes(21) >> 1 And &H1) <> 0 Then
            cbMaid.Checked = True
        Else
            cbMaid.Checked = False
        End If

        If (StructAveMsg.dataBytes(21) >> 0 And &H1) <> 0 Then
            cbClient.Checked = True
        Else
            cbClient.Checked = False
        End If


    End Sub
    ''' <summary>
    ''' Shows one outcome on the status label: REQ_OK clears the text, timeout and failure appear in
    ''' red, success in green. Every path, WAIT included, then unlocks the page.
    ''' </summary>
    Private Sub accesParamDataPageProgDrawResult(ByVal result As Integer)
        ' A waiting thread hands its result to the window's thread.
        If InvokeRequired Then
            BeginInvoke(New Action(Of Integer)(AddressOf accesParamDataPageProgDrawResult), result)
            Exit Sub
        End If
        Select Case result
            Case accesParamDataPageProgResult.WAIT
            Case accesParamDataPageProgResult.REQ_OK
                SupportFunctionsClass.IndirectRefreshLabel(lblDataAcceConf, "", System.Drawing.Color.White, True)
            Case accesParamDataPageProgResult.REQ_TIMEOUT
                SupportFunctionsClass.IndirectRefreshLabel(lblDataAcceConf, "< REQ TIMEOUT >", System.Drawing.Color.Red, True)
            Case accesParamDataPageProgResult.PROG_OK
                SupportFunctionsClass.IndirectRefreshLabel(lblDataAcceConf, "< PROG OK >", System.Drawing.Color.Green, True)
            Case accesParamDataPageProgResult.PROG_KO
                SupportFunctionsClass.IndirectRefreshLabel(lblDataAcceConf, "< PROG KO >", System.Drawing.Color.Red, True)
        End Select


        Call enablePageElements()
    End Sub

    ''' <summary>
    ''' Sends a bit-inverted copy of the frame, each byte replaced by its complement (&amp;H78 goes
    ''' out as &amp;H87). The caller's buffer is untouched, so the stored frames keep plain bytes
    ''' for reply comparison.
    ''' </summary>
    Private Sub accesParamDatasPageSendMessage(ByVal buffer() As Byte)
        Dim tmpBuffer(buffer.Length - 1) As Byte
        Dim trasmitIndex As Integer

        For trasmitIndex = 0 To buffer.Length - 1
            tmpBuffer(trasmitIndex) = Not buffer(trasmitIndex)
        Next

        frmMainMDI.BRALANOR232_Write(tmpBuffer, 0, tmpBuffer.Length, False, True)
    End Sub

    ''' <summary>
    ''' Plant code is hex: after upper-casing, digits 0–9, A–F and backspace pass; any other
    ''' character is replaced.
    ''' </summary>
    Private Sub txbPlantCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbPlantCode.KeyPress
        Dim tmpChar As Char = e.KeyChar
        e.KeyChar = UCase(e.KeyChar)
        If Asc(e.KeyChar) < 48 And Asc(e.KeyChar) <> 8 Then e.KeyChar = ""
        If Asc(e.KeyChar) > 57 And (Asc(e.KeyChar) < 65 Or Asc(e.KeyChar) > 70) Then e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' Sub-plant and pay area accept only 1–8 and backspace; for sub-plant this keeps the value
    ''' within three bits once 1 is subtracted, matching the &amp;H70 mask used when decoding.
    ''' </summary>
    Private Sub txbSubPlantCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbSubPlantCode.KeyPress, txbPayAreaNumber.KeyPress
        Dim tmpChar As Char = e.KeyChar
        e.KeyChar = UCase(e.KeyChar)
        If Asc(e.KeyChar) < 49 And Asc(e.KeyChar) <> 8 Then e.KeyChar = ""
        If Asc(e.KeyChar) > 56 Then e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' Clamps zone and common area to 1–16 after each keystroke; 16 is the most the zone nibble can
    ''' carry once 1 is subtracted.
    ''' </summary>
    Private Sub txbZonePlant_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txbZonePlant.KeyUp, txbCommonAreaNumber.KeyUp
        If sender.text = "" Then
            Exit Sub

        ElseIf CInt(Int(sender.text)) > 16 Then
            sender.text = "16"
        ElseIf Int(sender.text) < 1 Then
            sender.text = "1"
        End If


    End Sub
    ''' <summary>
    ''' Digits and backspace only; the range is enforced by txbZonePlant_KeyUp.
    ''' </summary>
    Private Sub txbZonePlant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbZonePlant.KeyPress, txbCommonAreaNumber.KeyPress
        Dim tmpChar As Char = e.KeyChar
        e.KeyChar = UCase(e.KeyChar)

        If Asc(e.KeyChar) < 48 And Asc(e.KeyChar) <> 8 Then e.KeyChar = ""
        If Asc(e.KeyChar) > 57 Then e.KeyChar = ""
    End Sub
    Private Sub txbRoomNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbRoomNumber.KeyPress
        Dim tmpChar As Char = e.KeyChar
        e.KeyChar = UCase(e.KeyChar)

        If Asc(e.KeyChar) < 48 And Asc(e.KeyChar) <> 8 Then e.KeyChar = ""
        If Asc(e.KeyChar) > 57 Then e.KeyChar = ""
    End Sub
    ''' <summary>
    ''' Clamps room number to 1–128, which is sent as 0–127 in one byte.
    ''' </summary>
    Private Sub txbRoomNumber_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txbRoomNumber.KeyUp
        If sender.text = "" Then
            Exit Sub

        ElseIf CInt(Int(sender.text)) > 128 Then
            sender.text = "128"
        ElseIf Int(sender.text) < 1 Then
            sender.text = "1"
        End If
    End Sub

    ''' <summary>
    ''' An empty field is reset to 1 on leaving, so Integer.Parse in the frame builders does not
    ''' meet empty text.
    ''' </summary>
    Private Sub txbPlantCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txbPlantCode.Leave, txbSubPlantCode.Leave, txbZonePlant.Leave, _
        txbRoomNumber.Leave, txbCommonAreaNumber.Leave, txbPayAreaNumber.Leave
        If sender.text = "" Then sender.text = 1


    End Sub
    Private Sub txbNewClientCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim tmpChar As Char = e.KeyChar
        e.KeyChar = UCase(e.KeyChar)
        If Asc(e.KeyChar) < 48 And Asc(e.KeyChar) <> 8 Then e.KeyChar = ""
        If Asc(e.KeyChar) > 56 Then e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' Index 0 shows the client code input; index 1 hides it because that command sends a fixed
    ''' value.
    ''' </summary>
    Private Sub cmbCardReaderAccesDataCheckInCommand_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCardReaderAccesDataCheckInCommand.SelectedIndexChanged
        Dim newClientCode As Integer
        If cmbCardReaderAccesDataCheckInCommand.SelectedIndex = 0 Then
            txbNewClientCode.Visible = True
            Label10.Visible = True
        ElseIf cmbCardReaderAccesDataCheckInCommand.SelectedIndex = 1 Then
            newClientCode = Convert.ToInt32(lblActualClientCode.Text, 16)
            txbNewClientCode.Visible = False
            Label10.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each radio button shows its own panel and gives the shared send button a matching caption
    ''' and colour; iLanguage 1 selects Italian captions.
    ''' </summary>
    Private Sub rdbClientData_Click(sender As Object, e As EventArgs) Handles rdbClientData.Click
        Panel1.Visible = True
        Panel2.Visible = False
        Panel3.Visible = False
        btnReadCardReaderSetClientCode.ForeColor = Color.White
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            btnReadCardReaderSetClientCode.Text = "Invia Codice Cliente"
        Else
            btnReadCardReaderSetClientCode.Text = "Set Client Code"
        End If

    End Sub

    ''' <summary>
    ''' Supervision checkbox captions are set here on every click, not at page entry.
    ''' </summary>
    Private Sub rdbReaderSupervisionCommands_Click(sender As Object, e As EventArgs) Handles rdbReaderSupervisionCommands.Click
        Panel1.Visible = False
        Panel2.Visible = False
        Panel3.Visible = True
        btnReadCardReaderSetClientCode.ForeColor = Color.HotPink
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            cbClient.Text = "CLIENTE"
            cblocalControl.Text = "CONTROLLO VALDITA'LOCALE"
            cbMaintenance.Text = "MANUTENZIONE"
            cbMaid.Text = "CAMERIERA"
            cbSecurity.Text = "SICUREZZA"
            cbSuperclient.Text = "SUPERCLIENTE"
            cbSaveInFlash.Text = "Salva in flash"
            btnReadCardReaderSetClientCode.Text = "Inposta Supervisione"
        Else
            cbClient.Text = "CLIENT"
            cblocalControl.Text = "VALIDITY LOCAL CHECK"
            cbMaintenance.Text = "MAINTANANCE"
            cbMaid.Text = "MAID"
            cbSecurity.Text = "SECURITY"
            cbSuperclient.Text = "SUPER CLIENT"
            btnReadCardReaderSetClientCode.Text = "Set Supervision"
            cbSaveInFlash.Text = "Flash Saving"
        End If

    End Sub

    Private Sub rdbReaderCommands_Click(sender As Object, e As EventArgs) Handles rdbReaderCommands.Click
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = False
        btnReadCardReaderSetClientCode.ForeColor = Color.LightSeaGreen
        If MyGlobalVariables.globalForm.iLanguage = 1 Then
            btnReadCardReaderSetClientCode.Text = "Invia Comandi Lettore"
        Else
            btnReadCardReaderSetClientCode.Text = "Set Reader Commands"
        End If

    End Sub





    ''' <summary>
    ''' Write then verify: sends the parameter frame, raises the write-check flag, then issues a
    ''' read so the reply can be compared with the stored write frame. The flag must be set before
    ''' getAccessParam so the reply is judged PROG_OK or PROG_KO rather than REQ_OK.
    ''' </summary>
    Private Sub btnWriteCardReaderAccesData_Click(sender As Object, e As EventArgs) Handles btnWriteCardReaderAccesData.Click
        Array.Clear(accesParamDataFrameWrite, 0, accesParamDataFrameWrite.Length)
        accesParamDataFrameWrite = createAccesParamDataFrameWrite()
        Call accesParamDatasPageSendMessage(accesParamDataFrameWrite)

        Call disablePageElements()

        accesParamDataWriteCheckWaitingFlag = True
        getAccessParam()
    End Sub
    ''' <summary>
    ''' Sends the client, command or supervision frame. Only client-data mode is verified by a
    ''' read-back; reader commands and supervision are sent without waiting, so the page stays
    ''' enabled and no result is shown.
    ''' </summary>
    Private Sub btnReadCardReaderSetClientCode_Click(sender As Object, e As EventArgs) Handles btnReadCardReaderSetClientCode.Click
        Array.Clear(accesParamClientNumberWrite, 0, accesParamClientNumberWrite.Length)
        accesParamClientNumberWrite = createAccesClientNumberFrameWrite()
        Call accesParamDatasPageSendMessage(accesParamClientNumberWrite)

        If rdbClientData.Checked Then
            Call disablePageElements()
            accesClientDataWriteCheckWaitingFlag = True
            getAccessParam()
        End If
    End Sub

    Private Sub RadioButton6_Click(sender As Object, e As EventArgs)
        If cbSaveInFlash.Checked = True Then
            cmbReaderSupervisionTime.SelectedValue = 0
            cmbReaderSupervisionTime.Visible = False
        Else
            cmbReaderSupervisionTime.Visible = True
        End If
    End Sub
End Class
