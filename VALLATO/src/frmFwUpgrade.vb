' Uploads a firmware image to a bus device and switches its active partition from this form.
' Choosing a file checks its text header against the UABC of the device on the details page. The
' Upgrade button then starts procedureThreadFwUpgrade on a worker thread, which queries the
' partition index, sends START, sends the image slice for the idle partition in 22-byte CHUNK
' frames while chaining a CRC32, then sends STOP, and on a matching CRC asks for a partition
' change. Frames come from the createFwUpgradeFrame_ builders and leave bit-inverted through
' FWUPGRADE_sendFrame; replies enter through the public fwUpgradeBufferReceivedCheckAndParse,
' which only sets fields. The worker raises a waiting flag after sending and polls every 100 ms
' until the parser clears it, fwUpgradeAbortRequest is raised, or 40 ticks pass;
' firmwareUpgradeStepVerNumber, set by the partition index reply, picks the frame and reply
' layouts, so the partition query must come before START.
Imports VALLATO.SupportFunctionsClass

''' <summary>
''' Holds all upgrade state in instance fields. The worker threads started here and the reply parser
''' read and write the same fields, so one upgrade or partition operation is meant to run at a time.
''' </summary>
Public Class frmFwUpgrade

#Region "INTERNAL PRIVATE DATA"

    'FW UPGRADE PRIVATE DATA STRUCT CONTAING DATA OF THE FILE .SFPP OR .SFWP OR .SFWA
    Public Structure fwUpagradeTargetInfo
        Dim UABC As Integer
        ''' <summary>
        ''' Bus address built in FWUPGRADE_populateTargetInfo as the high nibble shifted left 4 plus
        ''' the low nibble. It goes into byte 2 of most frames, and byte 3 of a reply must equal it
        ''' for the parser to accept the reply.
        ''' </summary>
        Dim address As Integer
        ''' <summary>
        ''' Device type parsed as hex from the details page. Frames carry it shifted left 4 in byte
        ''' 4 (type 3 becomes &amp;H30), while replies must carry it unshifted in byte 4. A type
        ''' above &amp;HF makes the CByte in the frame builders overflow.
        ''' </summary>
        Dim devType As Integer
        ''' <summary>
        ''' Device UID, zero when the details page shows "----". Frames that carry it put the high
        ''' byte at 10 and the low byte at 11.
        ''' </summary>
        Dim UID As Integer
        ''' <summary>
        ''' Read only by the V2_3 partition index request and the V2/V3 START frames. It is &amp;HFF
        ''' for the PEL special case and equal to address otherwise.
        ''' </summary>
        Dim destinationAddress As Integer
    End Structure
    ''' <summary>
    ''' Fields cut out of the text header of the chosen file by the file select handler, each at a
    ''' fixed character offset.
    ''' </summary>
    Public Structure fwUpgradeFileMap
        Dim UABC_target As String
        Dim fwMajorVersion As String
        Dim fwMinorVersion As String
        ''' <summary>
        ''' A single header character converted implicitly to a number. The value 2 makes the
        ''' upgrade query the partition index and pick one half of the image; any other value sends
        ''' only the first partition.
        ''' </summary>
        Dim fwType As Integer
        ''' <summary>
        ''' Nine decimal characters giving the byte length of the first partition image, which
        ''' starts at byte &amp;H32 of the file.
        ''' </summary>
        Dim firstPartitionLenght As Integer
        ''' <summary>
        ''' A single hex digit, so 0 to 15. It preselects the hardware revision combo and goes into
        ''' the START V2/V3 frames.
        ''' </summary>
        Dim hardwareRevision As Integer
    End Structure

    Private fileMap As fwUpgradeFileMap   'DICHIARAZIONE VARIABILE SU TIPO STRUCT CREATA
    Private targetInfo As fwUpagradeTargetInfo   'DICHIARAZIONE VARIABILE SU TIPO STRUCT CREATA


    ''' <summary>
    ''' Dialog reused by the question mark button; its OK callback only hides it.
    ''' </summary>
    Private customMessageBoxInstance As frmCustomMessageBox = New frmCustomMessageBox
    ''' <summary>
    ''' Untyped and True, so the console tracing of sent and received frames throughout this class
    ''' is active.
    ''' </summary>
    Private FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True
    Private fwFileName As String = ""
    ''' <summary>
    ''' Raised by the abort/OK button while a worker thread runs, and polled by every wait loop in
    ''' this class. The handler that consumes it clears it again.
    ''' </summary>
    Private fwUpgradeAbortRequest As Boolean = False
    ''' <summary>
    ''' Set when a partition reply carries result code 5. It makes timeOutExitRequestHandle report a
    ''' device error instead of a timeout, and is cleared there.
    ''' </summary>
    Private fwUpgradeAbortRequestFromMicro As Boolean = False
    ''' <summary>
    ''' Tick counter shared by retrasmitFromLastFrame and FWUPGRADE_waitChangePartitionResponse; the
    ''' START, CHUNK and STOP loops count with their local waitCounter instead.
    ''' </summary>
    Private timeoutCounter As Integer = 0
    ''' <summary>
    ''' Wait loops end when their counter exceeds this value, that is on the 41st tick of 100 ms,
    ''' about 4.1 seconds.
    ''' </summary>
    Private timerOverflow As Integer = 40 '4 seconds based on a loop of 100msec
    ''' <summary>
    ''' Count of received chunks reported by the device in the last FNR reply, two bytes with the
    ''' high byte first: 0x01 0x2C gives 300.
    ''' </summary>
    Private lastChunkReceived As Integer = 0
    ''' <summary>
    ''' -1 means unknown; a partition index reply sets it. During the upgrade, 2 sends the first
    ''' partition slice of the file and 1 sends the second.
    ''' </summary>
    Private activePartionIndex As Integer = -1
    ''' <summary>
    ''' Partition the device is to switch to. For step 0/2 replies it is the other one of 1 and 2.
    ''' For V3 replies it is byte 21, unless the result code is 4, in which case it becomes -1.
    ''' </summary>
    Private newPartitionIndex As Integer = 0

    ''' <summary>
    ''' Handshake flags. The worker sets one to True right after sending a frame and then polls it;
    ''' the parser clears it when the matching reply arrives.
    ''' </summary>
    Private waitingFwStartOkFlag = False
    Private waitingFwChunkOkFlag = False
    Private waitingFwStopOkFlag = False
    Private waitingFwChunkCounterRespFlag = False
    Private waitingFwPartitioIndexResponse = False
    ''' <summary>
    ''' Set by an FCW reply for the frame in progress. retraytRequestHandle clears it before the
    ''' caller resends.
    ''' </summary>
    Private recFwFrameWrongFrame = False
    Private dummyCounterTestCrcError = 0
    ''' <summary>
    ''' Consecutive FCW replies for the current START, CHUNK or STOP frame. It is reset whenever an
    ''' OK reply ends a wait.
    ''' </summary>
    Private chunkRetryCounter As Integer = 0
    ''' <summary>
    ''' Running total shown in the TX CRC ERROR label. It is reset at upgrade start and when the
    ''' retries run out.
    ''' </summary>
    Private totCRCerror As Integer = 0
    ''' <summary>
    ''' Number of chunk acknowledgements that timed out, shown in the RX MISSING ERROR label.
    ''' </summary>
    Private totMissingError As Integer = 0
    ''' <summary>
    ''' retraytRequestHandle allows a resend while the retry counter is below this value. The first
    ''' two FCW replies in a row therefore resend, and the third ends the upgrade.
    ''' </summary>
    Private maxRetryOnCRCError = 3
    Private maxRetryOnMissingError = 3
    ''' <summary>
    ''' Consecutive unanswered chunk counter requests in retrasmitFromLastFrame. When it returns,
    ''' the caller treats a nonzero value as a failed query.
    ''' </summary>
    Private actMissingErrorCounter = 0
    ''' <summary>
    ''' Counts every FPR reply the parser accepts. The partition index wait reads it to tell no
    ''' device, one device and several devices apart.
    ''' </summary>
    Private partitionIndexResponseCounter = 0
    Private startOKCounter = 0

    'STATI FINITI UPGRADE
    Private upgradestatus = 0

    ''' <summary>
    ''' Running CRC32 of the bytes sent. It is seeded with &amp;HFFFFFFFF before the first chunk and
    ''' compared with receivedCRC32 after STOP OK.
    ''' </summary>
    Private myCRC32 As UInteger = 0
    ''' <summary>
    ''' CRC32 reported in the STOP OK reply. The V2_3 change partition frame sends it back to the
    ''' device.
    ''' </summary>
    Private receivedCRC32 As UInteger = 0
    ''' <summary>
    ''' UABC of the device on the details page, as text, after 0043/0041 are mapped to 0042/0040. It
    ''' is compared with the file header.
    ''' </summary>
    Private uabcFromPageAsString As String
    ''' <summary>
    ''' The same UABC as a number. Frames and replies carry it in two bytes with the high byte
    ''' first, so &amp;H0042 becomes 0x00 0x42.
    ''' </summary>
    Private uabcFromPageAsHexNumber As Integer

    ''' <summary>
    ''' Protocol step: -1 unknown, 0 or 2 from a short partition reply, 3 from a 30-byte one. It
    ''' chooses the START, STOP, chunk counter and change partition layouts, and which reply layouts
    ''' the parser accepts.
    ''' </summary>
    Private firmwareUpgradeStepVerNumber As Integer = -1

    ''' <summary>
    ''' WAIT_ONLY_ONE_RESPONSE ends the partition index wait at the first reply.
    ''' WAIT_ALL_PREDEFINED_TIME waits out both windows so that several answering devices can be
    ''' counted.
    ''' </summary>
    Public Const WAIT_ONLY_ONE_RESPONSE As Byte = 0
    Public Const WAIT_ALL_PREDEFINED_TIME As Byte = 1

    ''' <summary>
    ''' Used here only to tell retraytRequestHandle which frame is being resent, for its trace text.
    ''' </summary>
    Private Enum fwUpgradeTypeMessage As [Byte]
        START = &H1
        START_OK = &H2
        CHUNK = &H3
        CHUNK_OK = &H4
        [STOP_] = &H5
        STOP_OK = &H6
    End Enum

    Dim changePartitionRequestFlagV3Forced = False

    ''' <summary>
    ''' CRC32 of each partition taken from a 30-byte partition reply, bytes 13-16 and 17-20 with the
    ''' high byte first. The forced change partition frame sends the CRC of the partition being
    ''' switched to.
    ''' </summary>
    Private CRC_partitionResponseV3Partition1 As UInt32 = &H0
    Private CRC_partitionResponseV3Partition2 As UInt32 = &H0

    ''' <summary>
    ''' Result code at byte 12 of a 30-byte partition reply. Code 4 stores byte 21 as the active
    ''' partition, code 5 flags a device error, and 3 or less counts as change partition success.
    ''' </summary>
    Private messageFPRResultCode As UInt32 = &H0

    ''' <summary>
    ''' Hardware revision at byte 26 of a 30-byte partition reply. Before a step 3 upgrade with
    ''' safety controls on, it is compared with the file's revision.
    ''' </summary>
    Private hardwareRevisionReceived As UInt16 = &H0


    ''' <summary>
    ''' Cleared by the unsafe mode checkbox. When False, the multi-device, hardware revision, CRC32
    ''' and destination CRC checks are skipped, and partition queries stop at the first reply.
    ''' </summary>
    Public bSafetyControlsEnabled = True

    ''' <summary>
    ''' True while procedureThreadFwUpgrade runs. During that time the abort button only raises
    ''' fwUpgradeAbortRequest instead of resetting the page itself.
    ''' </summary>
    Public bFwUpgradeRunning = False


#End Region

#Region "FRMFWUPGRADE EXTERNAL INTERFACE"

    ' [3.1.2.3]
    Public Sub frmFwUpgradeManagerPageOpen()

        ' Clears the previous session's labels and buttons before the page is positioned and
        ' sized.
        restorePage()

        Me.Location = frmMainMDI.fwUpgradetPos

        Me.Height = 450
        Me.Width = 810

    End Sub

    ''' <summary>
    ''' Shows the Upgrade button only when the header starts with the expected five-character magic
    ''' and its UABC matches the device open on the details page. Any exception lands in the Catch
    ''' and shows a format error, for example a file shorter than 24 characters or a non-numeric
    ''' field.
    ''' </summary>
    Private Sub btnIotChooseFwUpgradeFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIChooseFwUpgradeFile.Click
        Dim theDialogOpenFile As New OpenFileDialog

        Dim UABC_headerString As String
        ' Forgets the protocol step, so the next upgrade learns it again from the partition index
        ' reply.
        firmwareUpgradeStepVerNumber = -1

        Try
            ' A cancelled dialog changes nothing; the previous file and its checks stay.
            If theDialogOpenFile.ShowDialog = DialogResult.OK Then
                Me.fwFileName = theDialogOpenFile.FileName

                ' Header layout by character: 0-4 magic, 5-8 UABC, 9-10 major, 11-12 minor, 13
                ' type, 14-22 first partition length, 23 hardware revision. The file is read again
                ' for each field.
                UABC_headerString = System.IO.File.ReadAllText(fwFileName).Substring(0, 5)
                fileMap.UABC_target = System.IO.File.ReadAllText(fwFileName).Substring(5, 4)
                fileMap.fwMajorVersion = System.IO.File.ReadAllText(fwFileName).Substring(9, 2)
                fileMap.fwMinorVersion = System.IO.File.ReadAllText(fwFileName).Substring(11, 2)
                ' Implicit conversion from string to Integer; a non-digit character throws and
                ' lands in the Catch.
                fileMap.fwType = System.IO.File.ReadAllText(fwFileName).Substring(13, 1)
                fileMap.firstPartitionLenght = (System.IO.File.ReadAllText(fwFileName).Substring(14, 9))
                ' Only one hex digit is read, so 'A' gives 10 and the revision is limited to 0-15.
                fileMap.hardwareRevision = Int32.Parse(System.IO.File.ReadAllText(fwFileName).Substring(23, 1), Globalization.NumberStyles.AllowHexSpecifier)

                ' The combo holds 00 to FF in order, so its index equals the revision. Setting the
                ' index fires SelectedIndexChanged, which paints the combo white, so the yellow
                ' mark for the automatic choice must be applied afterwards.
                cboHWRev.SelectedIndex = fileMap.hardwareRevision                         'AUTOMATIC HW REVISION UPDATE
                cboHWRev.BackColor = Color.Yellow


                'COMPARE UABC OF DEVICE SELECTED FROM DETAILS PAE WITH FILE LOADED UABC
                uabcFromPageAsString = frmMainMDI.details.lblUABC.Text
                ' Throws on text that is not hex, such as '----', and the Catch then reports a
                ' format error.
                uabcFromPageAsHexNumber = Convert.ToInt32(uabcFromPageAsString, 16)

                'CONVERGE MOBIL ZEROS TO ZEROS FOR THE COMPARE
                If uabcFromPageAsString = "0043" Then               'MOBIL ONE CASE MANAGMENT
                    ' 66 is &H42, and 64 below is &H40. This keeps the number in step with the
                    ' mapped text, so frames carry the mapped UABC.
                    uabcFromPageAsString = "0042"
                    uabcFromPageAsHexNumber = 66
                End If

                If uabcFromPageAsString = "0041" Then               'MOBIL ONE CASE MANAGMENT
                    uabcFromPageAsString = "0040"
                    uabcFromPageAsHexNumber = 64
                End If

                'VERIFY IT IS AN UPGRADE FILE
                If Not (UABC_headerString = "AVEFW") Then
                    ' The header is not the magic, so the file is rejected and Upgrade stays
                    ' hidden.
                    txbFwUpgradeFileName.Text = "File selected: " & System.IO.Path.GetFileName(theDialogOpenFile.FileName)
                    txbFwUpgradeResult.Text = ("File Error: format not supported")
                    txbFwUpgradeFileName.ForeColor = Color.White
                    txbFwUpgradeResult.ForeColor = Color.Red
                    btnFwUpgrade.Visible = False
                Else
                    'VERIFY FILE CORRELATION WITH DEVICE SELECTED
                    If Not (fileMap.UABC_target = uabcFromPageAsString) Then
                        ' The compare is done as text, so the four characters from the file must
                        ' match the mapped page UABC exactly, including letter case. The message
                        ' shows the unmapped page value.
                        txbFwUpgradeFileName.Text = "File selected: " & System.IO.Path.GetFileName(theDialogOpenFile.FileName)
                        txbFwUpgradeResult.Text = ("File Error: UABC incoerence between file selected (" & fileMap.UABC_target & ") and device opened (" & frmMainMDI.details.lblUABC.Text & ")")
                        txbFwUpgradeFileName.ForeColor = Color.White
                        txbFwUpgradeResult.ForeColor = Color.Red
                        btnFwUpgrade.Visible = False
                    Else
                        ' Both checks passed, so Upgrade becomes visible.
                        txbFwUpgradeFileName.Text = "File selected: " & System.IO.Path.GetFileName(theDialogOpenFile.FileName)
                        txbFwUpgradeResult.Text = ("File check Ok")
                        txbFwUpgradeFileName.ForeColor = Color.White
                        txbFwUpgradeResult.ForeColor = Color.Green
                        btnFwUpgrade.Visible = True
                    End If
                End If
            End If
        Catch
            ' Reached for any failure from opening the dialog through the header checks above.
            txbFwUpgradeFileName.Text = "File selected: " & System.IO.Path.GetFileName(theDialogOpenFile.FileName)
            txbFwUpgradeResult.Text = "File Error: format not supported"
            txbFwUpgradeFileName.ForeColor = Color.White
            txbFwUpgradeResult.ForeColor = Color.Red
            btnFwUpgrade.Visible = False
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Starts the upgrade worker thread. The UABC check is repeated against values freshly read
    ''' from the details page.
    ''' </summary>
    Private Sub btnFwUpgrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFwUpgrade.Click
        Dim theStart As System.Threading.ThreadStart
        Dim FwUpgradeThread As System.Threading.Thread

        Dim tmpConnectMode As Byte  'TEMP VARIABLE CONNECT MODE  'mv1116
        Me.Cursor = Cursors.WaitCursor
        tmpConnectMode = frmMainMDI.connectType

        ' Must run before the compare. It refreshes uabcFromPageAsString and
        ' uabcFromPageAsHexNumber from the details page and fills targetInfo, which every frame
        ' and the reply filter use.
        FWUPGRADE_populateTargetInfo()

        If (fileMap.UABC_target = uabcFromPageAsString) Then
            'Starts comm only if AVEbuser tcp/serial is active
            If (frmMainMDI.connectType = 2) Or (frmMainMDI.connectType = 1) Or (frmMainMDI.connectType = 3) Then
                ' Hides the navigation and file controls so that no second operation can start
                ' while the thread runs; only the abort button stays visible.
                btnFwUplgradeDevProgExit.Visible = False
                btnFwUpgrade.Visible = False
                btnIChooseFwUpgradeFile.Visible = False
                btnGetPartionIndex.Visible = False
                btnFwUploadUpgradeAbort.Visible = True
                IndirectRefreshLabel(lblFwUpgradeStatus, "Please Wait....", Color.White, True)
                ' The interval is restored to 500 only by btnFwUploadDevProgExit_Click.
                frmMainMDI.tmrTCP.Interval = 10  'SML102 - CHange timer polling from 500 to 10 to accellerate FW 
                theStart = AddressOf procedureThreadFwUpgrade
                ' The whole upgrade runs on its own thread, so the form keeps processing clicks;
                ' this is how the abort button reaches the wait loops.
                FwUpgradeThread = New System.Threading.Thread(theStart)
                FwUpgradeThread.Start()
            Else
                ' Any other connection type shows an error box and nothing is started.
                frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(573, 255), " ", My.Resources.iTools, False, False)
            End If
        Else
            ' Mismatch against the freshly read page: nothing is started and Upgrade is hidden.
            txbFwUpgradeFileName.Text = "File selected and UABC mismatch "
            txbFwUpgradeFileName.ForeColor = Color.Red
            btnFwUpgrade.Visible = False
        End If

    End Sub

    'VALRITO2-35
    Sub userExitRequestHandle()
        'EXIT

        fwUpgradeAbortRequest = False
        ' Clears the abort request and the tick counter, then puts the page back to idle. Used by
        ' the abort button when nothing is running, and by worker loops that have seen the abort
        ' flag.
        timeoutCounter = 0
        restorePage()

    End Sub

    ''' <summary>
    ''' Ends a stalled START, CHUNK, STOP or change partition wait. It tells a step 3 device to
    ''' abort, shows the cause, turns the abort button into OK and blocks the calling thread until
    ''' the user presses it. The press raises fwUpgradeAbortRequest because bFwUpgradeRunning is
    ''' still True, and the page is then reset here.
    ''' </summary>
    Sub timeOutExitRequestHandle()

        ' Only the V3 protocol has an abort frame.
        If (firmwareUpgradeStepVerNumber = 3) Then
            'Pre 3.1.5-safety CRASHED  - MICROCONTROLLER STATUS IS UNKNOWN. BUT ABORT/RESET FW UPGRADE V3 ALLOWED TO UNLOCK
            FWUPGRADE_sendFrame(createFwUpgradeFrame_ABORT_V3())
        End If

        If (fwUpgradeAbortRequestFromMicro = True) Then
            IndirectRefreshLabel(lblFwUpgradeStatus, "ERROR FROM MICROCONTROLLER", Color.RosyBrown, True)
            fwUpgradeAbortRequestFromMicro = False
        Else
            IndirectRefreshLabel(lblFwUpgradeStatus, "TIME OUT ERROR", Color.Red, True)
        End If

        ' The abort button becomes the OK button, and its click is what releases the wait below.
        IndirectRefreshButton(btnFwUploadUpgradeAbort, "OK", Color.DarkOrange, True)
        waitingFwStopOkFlag = False
        timeoutCounter = 0
        ' Status 0 also stops a later OK press from sending another ABORT frame in
        ' btnFwUploadUpgradeAbort_Click.
        upgradestatus = 0      'STATUS: FINISHED

        'SML-3.1.2.5
        Do
            ' Returns only after the user presses OK.
            If fwUpgradeAbortRequest = True Then
                fwUpgradeAbortRequest = False
                timeoutCounter = 0
                restorePage()
                Exit Do
            End If
        Loop While True
    End Sub

    ''' <summary>
    ''' Same end path as a timeout, reached when a step 3 device reports a hardware revision that
    ''' differs from the file's. Both revisions print in decimal, for example Device rev 3, File rev
    ''' 2.
    ''' </summary>
    Sub hardwareVersionErrorOutExitRequestHandle()

        IndirectRefreshLabel(lblFwUpgradeStatus, "HW revision Mismatch (Device rev " + CStr(hardwareRevisionReceived) + ", File rev " + CStr(fileMap.hardwareRevision) + " )", Color.Red, True)
        IndirectRefreshButton(btnFwUploadUpgradeAbort, "OK", Color.DarkOrange, True)
        waitingFwStopOkFlag = False
        timeoutCounter = 0
        upgradestatus = 0      'STATUS: FINISHED

        'SML-3.1.2.5
        Do
            If fwUpgradeAbortRequest = True Then
                fwUpgradeAbortRequest = False
                timeoutCounter = 0
                restorePage()
                Exit Do
            End If
        Loop While True
    End Sub

    ''' <summary>
    ''' End path for several devices answering the partition query. It sends ABORT to a step 3
    ''' device, shows language text 855 and the '?' button that explains it, and waits for the OK
    ''' press. upgradestatus is left unchanged.
    ''' </summary>
    Sub multiDevicesExitRequestHandle()

        If (firmwareUpgradeStepVerNumber = 3) Then
            'Pre 3.1.5-safety CRASHED  - MICROCONTROLLER STATUS IS UNKNOWN. BUT ABORT/RESET FW UPGRADE V3 ALLOWED TO UNLOCK
            FWUPGRADE_sendFrame(createFwUpgradeFrame_ABORT_V3())
        End If

        IndirectRefreshLabel(lblFwUpgradeStatus, MyGlobalVariables.globalForm.getLanguageText(855, 255), Color.Orange, True)
        IndirectRefreshButton(btnFwUploadUpgradeAbort, "OK", Color.DarkOrange, True)
        IndirectRefreshButton(btnQuestionMark, "?", Color.DarkOrange, True)
        waitingFwStopOkFlag = False
        timeoutCounter = 0

        'SML-3.1.2.5
        Do
            If fwUpgradeAbortRequest = True Then
                fwUpgradeAbortRequest = False
                timeoutCounter = 0
                restorePage()
                Exit Do
            End If
        Loop While True
        'SML-3.1.2.5
    End Sub

    ' ================= ! RETRAY IN FW UPGRADE V2 ! =================
    '
    Function retraytRequestHandle(ByVal message As Integer) As Boolean
        Dim dbgFwDevelConsoleDebugFlag As Boolean

        ' Counts a wrong-frame reply and decides whether the caller may resend. It returns True
        ' for the first two in a row (counter 1 and 2 are below 3). On the third it resets the
        ' counters, reports the failure and blocks until the user presses the abort button, then
        ' resets the page and returns False.
        timeoutCounter = 0
        ' Cleared before the resend so that the caller's loop waits for a fresh reply instead of
        ' seeing the old FCW again.
        recFwFrameWrongFrame = False
        chunkRetryCounter = chunkRetryCounter + 1
        totCRCerror = totCRCerror + 1

        If chunkRetryCounter < maxRetryOnCRCError Then
            If message = fwUpgradeTypeMessage.START Then
                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                    Console.ForegroundColor = ConsoleColor.Cyan
                    Console.WriteLine("FrmFwUpgrade: SENT START FRAME (RETRAY)")
                    Console.ForegroundColor = ConsoleColor.White
                End If
            ElseIf message = fwUpgradeTypeMessage.CHUNK Then
                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                    Console.ForegroundColor = ConsoleColor.Magenta
                    Console.WriteLine("FrmFwUpgrade: SENT CHUNK FRAME (RETRAY)")
                    Console.ForegroundColor = ConsoleColor.White
                End If
            ElseIf message = fwUpgradeTypeMessage.STOP_ Then
                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                    Console.ForegroundColor = ConsoleColor.Yellow
                    Console.WriteLine("FrmFwUpgrade: SENT STOP FRAME (RETRAY)")
                    Console.ForegroundColor = ConsoleColor.White
                End If
            End If

            IndirectRefreshLabel(lblTxCrcErrorCounterFwUpgrade, "TX CRC ERROR : " & totCRCerror, Color.Red, True)
            retraytRequestHandle = True
        Else
            ' Reset here so a later upgrade starts counting from zero.
            chunkRetryCounter = 0
            totCRCerror = 0

            IndirectRefreshLabel(lblFwUpgradeStatus, "Multiple CRC error occurred", Color.Red, True)

            Do
                If fwUpgradeAbortRequest = True Then
                    userExitRequestHandle()
                    retraytRequestHandle = False
                    Exit Function
                End If
            Loop While True

            retraytRequestHandle = False
        End If
    End Function

    ''' <summary>
    ''' Asks the device how many chunks it has received, after a chunk acknowledgement timed out. It
    ''' sends the counter request in the step's layout, polls every 100 ms and resends after each
    ''' silence of about 4 s. It returns when the reply clears the flag (actMissingErrorCounter back
    ''' to 0), when the third silence leaves actMissingErrorCounter at 3, or on abort; the caller
    ''' then reads lastChunkReceived and actMissingErrorCounter.
    ''' </summary>
    Sub retrasmitFromLastFrame()

        timeoutCounter = 0
        IndirectRefreshLabel(lblFwUpgradeStatus, "ASK LAST CHUNK RECEIVED", Color.Yellow, True)

        If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
            Console.ForegroundColor = ConsoleColor.DarkYellow
            Console.WriteLine("FrmFwUpgrade: SENT LAST CHUNK RECEIVED ASKING")
            Console.ForegroundColor = ConsoleColor.White
        End If

        If firmwareUpgradeStepVerNumber = 3 Then
            FWUPGRADE_sendFrame(createFwUpgradeFrame_CHUNK_COUNTER_REQ_V3()) 'SMEN
        Else
            FWUPGRADE_sendFrame(createFwUpgradeFrame_CHUNK_COUNTER_REQ_V0_2()) 'SEMN

        End If
        ' The parser clears this flag on an FNR reply.
        waitingFwChunkCounterRespFlag = True

        Do
            System.Threading.Thread.Sleep(100)

            'verify that the port is not busy
            If (MyGlobalVariables.globalForm.BRALANOR232_IsCollision() = True) Then
                ' On a reported port collision it waits 200 ms more and tries to clear the
                ' collision, showing a warning if that fails. The tick still counts toward the
                ' timeout.
                System.Threading.Thread.Sleep(200)
                If (MyGlobalVariables.globalForm.BRALANOR232_ClearCollision(False) = False) Then
                    'Warn the user that RS232 Collision see ActivityLog for more info 
                    MyGlobalVariables.globalForm.newMsgBox(Color.Orange, MyGlobalVariables.globalForm.getLanguageText(25, 255), MyGlobalVariables.globalForm.getLanguageText(138, 255) & " " & MyGlobalVariables.globalForm.getLanguageText(139, 255), My.Resources.iAlert, False, False)
                End If
            End If
            ' Counts the 100 ms ticks since the last request was sent.
            timeoutCounter = timeoutCounter + 1

            If timeoutCounter > timerOverflow Then
                actMissingErrorCounter = actMissingErrorCounter + 1
                ' The first and second silences resend the request; the third returns with the
                ' counter at 3.
                If actMissingErrorCounter < maxRetryOnMissingError Then
                    'RETRAY
                    If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                        Console.ForegroundColor = ConsoleColor.DarkYellow
                        Console.WriteLine("FrmFwUpgrade: SENT LAST CHUNK RECEIVED ASKING (RETRAY)")
                        Console.ForegroundColor = ConsoleColor.White
                    End If
                    timeoutCounter = 0

                    If firmwareUpgradeStepVerNumber = 3 Then
                        FWUPGRADE_sendFrame(createFwUpgradeFrame_CHUNK_COUNTER_REQ_V3()) 'SMEN
                    Else
                        FWUPGRADE_sendFrame(createFwUpgradeFrame_CHUNK_COUNTER_REQ_V0_2()) 'SEMN

                    End If

                Else        'MULTIPLE CHUNK LOST FROM TARGET - EXIT
                    Exit Sub
                End If
            End If

            ' On abort it returns at once and leaves the counters as they are.
            If fwUpgradeAbortRequest = True Then
                Exit Sub
            End If

            If waitingFwChunkCounterRespFlag = False Then
                timeoutCounter = 0
                ' Reset so that the caller's check sees a successful query.
                actMissingErrorCounter = 0
                IndirectRefreshLabel(lblFwUpgradeStatus, "Transfer in progress...", Color.White, True)
                Exit Do
            End If
        Loop While True
    End Sub

#End Region

#Region "FW RECEIVING HANDLING CODE "
    ''' <summary>
    ''' Classifies each decoded bus message for this page and only updates fields that the worker
    ''' threads poll. A message counts when byte 2 is 1, byte 3 equals targetInfo.address and byte 4
    ''' equals targetInfo.devType. The code is then the letters in bytes 5-7, and in most layouts
    ''' the UABC follows in bytes 8-9 with the high byte first (UABC 66 gives 0 and 66). A message
    ''' that matches no branch is ignored.
    ''' </summary>
    Sub fwUpgradeBufferReceivedCheckAndParse(ByVal StructAveMsg As frmMainMDI.StructAveMsg)                         'MR26

        Dim crcOnPartion1, crcOnPartion2 As String

        If (((StructAveMsg.dataBytes(2) = 1) And (StructAveMsg.dataBytes(3) = targetInfo.address) And (StructAveMsg.dataBytes(4) = targetInfo.devType))) Then

            ' FSO: START accepted, which ends the START wait.
            If ((StructAveMsg.dataBytes(5) = Asc("F")) And ((StructAveMsg.dataBytes(6) = Asc("S")) And (StructAveMsg.dataBytes(7) = Asc("O")) And (StructAveMsg.dataBytes(8) = Int(uabcFromPageAsHexNumber / 256)) And (StructAveMsg.dataBytes(9) = Int(uabcFromPageAsHexNumber Mod 256)))) Then
                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                    Console.ForegroundColor = ConsoleColor.Cyan
                    Console.WriteLine("FrmFwUpgrade: RECEIVED FW START OK")
                    Console.ForegroundColor = ConsoleColor.White
                    startOKCounter = startOKCounter + 1
                End If
                waitingFwStartOkFlag = False
            ElseIf ((StructAveMsg.dataBytes(5) = Asc("F")) And ((StructAveMsg.dataBytes(6) = Asc("C")) And (StructAveMsg.dataBytes(7) = Asc("O")) And (StructAveMsg.dataBytes(8) = Int(uabcFromPageAsHexNumber / 256)) And (StructAveMsg.dataBytes(9) = Int(uabcFromPageAsHexNumber Mod 256)))) Then
                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                    Console.ForegroundColor = ConsoleColor.Magenta
                    Console.WriteLine("FrmFwUpgrade: RECEIVED FW CHUNK OK")
                    Console.ForegroundColor = ConsoleColor.White
                End If
                waitingFwChunkOkFlag = False

                'FwUpgradeBufferReceivedCheckAndParse For New Protocol   V3
            ElseIf (((firmwareUpgradeStepVerNumber = 3) And StructAveMsg.dataBytes(5) = Asc("F")) And ((StructAveMsg.dataBytes(6) = Asc("O")) And (StructAveMsg.dataBytes(7) = Asc("O")) And (StructAveMsg.dataBytes(8) = Int(uabcFromPageAsHexNumber / 256)) And (StructAveMsg.dataBytes(9) = Int(uabcFromPageAsHexNumber Mod 256)))) Then

                'NORMALLY HEADER: is "Tget"    "721301OOOO220A0B 08 01020304 A0F1 crc crc"
                '                               0  1  2   3   4   5   6   7   8    9  10  11   1213  1415
                '                               0  1  2   3   4   5   6   7   F        0   0   0  1213  1415
                receivedCRC32 = StructAveMsg.dataBytes(12)
                ' V3 STOP OK has its CRC at bytes 12..15, big-endian: 12 34 56 78 gives
                ' &H12345678. This branch is tested before the V0/V2 one, which matches the same
                ' FOO code, so the protocol step alone picks the layout, as it picks the STOP
                ' form: any step but 3 (-1 included) gets the old layout below.
                receivedCRC32 = receivedCRC32 << 8
                receivedCRC32 = receivedCRC32 + StructAveMsg.dataBytes(13)
                receivedCRC32 = receivedCRC32 << 8
                receivedCRC32 = receivedCRC32 + StructAveMsg.dataBytes(14)
                receivedCRC32 = receivedCRC32 << 8
                receivedCRC32 = receivedCRC32 + StructAveMsg.dataBytes(15)
                receivedCRC32 = receivedCRC32

                If (FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True) Then
                    Console.ForegroundColor = ConsoleColor.Yellow
                    Console.WriteLine("FrmFwUpgrade: RECEIVED FW STOP OK! Received CRC 32 is " & Hex(receivedCRC32) & " Calcolate CRC 32 is " & Hex(myCRC32))
                    Console.ForegroundColor = ConsoleColor.White
                End If
                waitingFwStopOkFlag = False

                'FwUpgradeBufferReceivedCheckAndParse For Old Protocol V0 or V2 (and step -1, which sends the old STOP)
            ElseIf ((firmwareUpgradeStepVerNumber <> 3) And (StructAveMsg.dataBytes(5) = Asc("F") And StructAveMsg.dataBytes(6) = Asc("O") And StructAveMsg.dataBytes(7) = Asc("O") And StructAveMsg.dataBytes(12) = Int(uabcFromPageAsHexNumber / 256)) And (StructAveMsg.dataBytes(13) = Int(uabcFromPageAsHexNumber Mod 256))) Then
                ' The check on dataBytes(10) = 4 has been removed from FW level 2.2
                '    'FW last level 0207 added 2 bytes. CHeck only first 2 bytes  PDG 06/10/2013
                '    '
                '    'NORMALLY HEADER: is "Tget"    "720902OOOO10 crc crc"
                '    '                               0  1  2   3   4   5   6   7 8  9 10(opt.) 11   1213  1415 (1415 removed)
                '    '                               0  1  2   3   4   5   6   7   F       04(n/a)  0   0  1213
                '    '
                '    'FW last level 0207 added 2 bytes.
                '    'NORMALLY HEADER: is "Tget"    "720902OOOO10 crc crc"
                '    '                               0  1  2   3   4   5   6   7 8  9 10(opt.) 11   1213
                '    '                               0  1  2   3   4   5   6   7   F         4      0   0  1213
                receivedCRC32 = StructAveMsg.dataBytes(8)
                ' The old STOP OK carries the CRC32 in bytes 8-11 with the high byte first, and
                ' its UABC is in bytes 12-13, which is why this branch tests those bytes instead
                ' of 8-9.
                receivedCRC32 = receivedCRC32 << 8
                receivedCRC32 = receivedCRC32 + StructAveMsg.dataBytes(9)
                receivedCRC32 = receivedCRC32 << 8
                receivedCRC32 = receivedCRC32 + StructAveMsg.dataBytes(10)
                receivedCRC32 = receivedCRC32 << 8
                receivedCRC32 = receivedCRC32 + StructAveMsg.dataBytes(11)
                receivedCRC32 = receivedCRC32

                If (FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True) Then
                    Console.ForegroundColor = ConsoleColor.Yellow
                    Console.WriteLine("FrmFwUpgrade: RECEIVED FW STOP OK! Received CRC 32 is " & Hex(receivedCRC32) & " Calcolate CRC 32 is " & Hex(myCRC32))
                    Console.ForegroundColor = ConsoleColor.White
                End If
                waitingFwStopOkFlag = False
            ElseIf ((StructAveMsg.dataBytes(5) = Asc("F")) And ((StructAveMsg.dataBytes(6) = Asc("C")) And (StructAveMsg.dataBytes(7) = Asc("W")) And (StructAveMsg.dataBytes(8) = Int(uabcFromPageAsHexNumber / 256)) And (StructAveMsg.dataBytes(9) = Int(uabcFromPageAsHexNumber Mod 256)))) Then
                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                    Console.ForegroundColor = ConsoleColor.Red
                    Console.WriteLine("FrmFwUpgrade: RECEIVED FW FRAME WRONG")
                    Console.ForegroundColor = ConsoleColor.White
                End If
                recFwFrameWrongFrame = True
            ElseIf ((StructAveMsg.dataBytes(5) = Asc("F") And StructAveMsg.dataBytes(6) = Asc("N") And StructAveMsg.dataBytes(7) = Asc("R")) And (StructAveMsg.dataBytes(8) = Int(uabcFromPageAsHexNumber / 256)) And (StructAveMsg.dataBytes(9) = Int(uabcFromPageAsHexNumber Mod 256))) Then
                If (firmwareUpgradeStepVerNumber = 3) Then
                    ' FNR: chunk counter reply. The two-byte counter sits at bytes 12-13 for step
                    ' 3 and at 10-11 otherwise, so 0x00 0x39 gives 57.
                    lastChunkReceived = StructAveMsg.dataBytes(12) * 256 + StructAveMsg.dataBytes(13)
                Else
                    lastChunkReceived = StructAveMsg.dataBytes(10) * 256 + StructAveMsg.dataBytes(11)
                End If
                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                    Console.ForegroundColor = ConsoleColor.DarkYellow
                    Console.WriteLine("FrmFwUpgrade: RECEIVED FW FRAME CHUNK COUNTER RESPONSE " & " LAST CHUNK = " & lastChunkReceived)
                    Console.ForegroundColor = ConsoleColor.White
                End If
                waitingFwChunkCounterRespFlag = False

            ElseIf ((StructAveMsg.dataBytes(5) = Asc("F") And StructAveMsg.dataBytes(6) = Asc("P") And StructAveMsg.dataBytes(7) = Asc("R")) And (StructAveMsg.dataBytes(8) = Int(uabcFromPageAsHexNumber / 256)) And (StructAveMsg.dataBytes(9) = Int(uabcFromPageAsHexNumber Mod 256))) Then

                ' BEGIN   PxR3 MESSAGE RECEIVED----------------------------------------------------------------------------
                If StructAveMsg.msgLen = 30 Then
                    '"00DD1 nbt 16bytes crc crc"
                    'SML-390 - Pos crc16 Reply + 0xF
                    '   0  1  2    3     4     5    6    7    8    9    10    11    12    13    14    15    16    17    18  19   20    21    22   23    24    25    26    27    28   29
                    ' "tP"  -  [DID] [06]  [SID] [PU] [PL]  [UD]  [UD]  [UD]  [UD]  [DRC] [DC1] [DC2] [DC3] [DC4] [DC5] [DC6] [DC7] [DC8] [DC9] [DC10] [DRC]  [DC11] [DC12] [DC13] [DC14] [DC15] [HWR] [crc] [crc]
                    'RECEIVE:

                    messageFPRResultCode = StructAveMsg.dataBytes(12)

                    ' Code 4 stores byte 21 as the active partition; any other code stores it as
                    ' the new partition. The index that is not stored is set to -1.
                    If messageFPRResultCode = &H4 Then
                        activePartionIndex = StructAveMsg.dataBytes(21)
                        newPartitionIndex = -1

                    Else
                        newPartitionIndex = StructAveMsg.dataBytes(21)
                        activePartionIndex = -1

                    End If

                    ' CRC of partition 1 from bytes 13-16 with the high byte first: AA BB CC DD
                    ' gives &HAABBCCDD. Partition 2 below uses bytes 17-20 the same way.
                    CRC_partitionResponseV3Partition1 = StructAveMsg.dataBytes(13)
                    CRC_partitionResponseV3Partition1 = CRC_partitionResponseV3Partition1 << 8
                    CRC_partitionResponseV3Partition1 = CRC_partitionResponseV3Partition1 + StructAveMsg.dataBytes(14)
                    CRC_partitionResponseV3Partition1 = CRC_partitionResponseV3Partition1 << 8
                    CRC_partitionResponseV3Partition1 = CRC_partitionResponseV3Partition1 + StructAveMsg.dataBytes(15)
                    CRC_partitionResponseV3Partition1 = CRC_partitionResponseV3Partition1 << 8
                    CRC_partitionResponseV3Partition1 = CRC_partitionResponseV3Partition1 + StructAveMsg.dataBytes(16)
                    CRC_partitionResponseV3Partition1 = CRC_partitionResponseV3Partition1

                    CRC_partitionResponseV3Partition2 = StructAveMsg.dataBytes(17)
                    CRC_partitionResponseV3Partition2 = CRC_partitionResponseV3Partition2 << 8
                    CRC_partitionResponseV3Partition2 = CRC_partitionResponseV3Partition2 + StructAveMsg.dataBytes(18)
                    CRC_partitionResponseV3Partition2 = CRC_partitionResponseV3Partition2 << 8
                    CRC_partitionResponseV3Partition2 = CRC_partitionResponseV3Partition2 + StructAveMsg.dataBytes(19)
                    CRC_partitionResponseV3Partition2 = CRC_partitionResponseV3Partition2 << 8
                    CRC_partitionResponseV3Partition2 = CRC_partitionResponseV3Partition2 + StructAveMsg.dataBytes(20)
                    CRC_partitionResponseV3Partition2 = CRC_partitionResponseV3Partition2

                    ' A 30-byte reply switches the session to step 3, whichever request it
                    ' answers.
                    firmwareUpgradeStepVerNumber = 3
                    ' Ends FWUPGRADE_waitChangePartitionResponse; only this V3 branch clears the
                    ' flag.
                    waitingFwPartitioIndexResponse = False

                    hardwareRevisionReceived = StructAveMsg.dataBytes(26)

                    If messageFPRResultCode = &H4 Then
                        ' For a code 4 reply, shows both partition CRCs as eight hex digits each.
                        crcOnPartion1 = StructAveMsg.dataBytes(13).ToString("X2") & StructAveMsg.dataBytes(14).ToString("X2") & StructAveMsg.dataBytes(15).ToString("X2") & StructAveMsg.dataBytes(16).ToString("X2")
                        crcOnPartion2 = StructAveMsg.dataBytes(17).ToString("X2") & StructAveMsg.dataBytes(18).ToString("X2") & StructAveMsg.dataBytes(19).ToString("X2") & StructAveMsg.dataBytes(20).ToString("X2")

                        IndirectRefreshLabel(lblCRCs, "CRC1: " & crcOnPartion1 & " CRC2: " & crcOnPartion2, Color.Cyan, True)

                    ElseIf messageFPRResultCode = &H5 Then

                        ' Read by the chunk wait loop and by timeOutExitRequestHandle.
                        fwUpgradeAbortRequestFromMicro = True

                    End If
                Else
                    ' A short reply takes its step from the last FPA request sent: the 12-byte
                    ' one, recorded as 0 by FWUPGRADE_sendFrame, gives step 0, and anything else
                    ' gives step 2.
                    If (MyGlobalVariables.lastPartitionIndexMessageTypeSent = 0) Then
                        firmwareUpgradeStepVerNumber = 0
                    Else
                        firmwareUpgradeStepVerNumber = 2
                    End If
                    activePartionIndex = StructAveMsg.dataBytes(10)
                    ' Byte 10 is the active partition and the new partition is the other one, so 1
                    ' gives 2 and any other value gives 1.
                    If (activePartionIndex = 1) Then      'Partition Inversion
                        newPartitionIndex = 2
                    Else
                        newPartitionIndex = 1
                    End If
                End If

                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                    Console.ForegroundColor = ConsoleColor.Green
                    If (activePartionIndex <> -1) Then
                        Console.WriteLine("FrmFwUpgrade: RECEIVED FW FRAME PARTITION INDEX RESPONSE " & "(STEP " & firmwareUpgradeStepVerNumber & "  ACTIVE PARTITION IDX= " & activePartionIndex)
                    Else
                        Console.WriteLine("FrmFwUpgrade: RECEIVED FW FRAME CHANGE PARTITION RESPONSE " & "(STEP " & firmwareUpgradeStepVerNumber & "  NEW PARTITION IDX= " & newPartitionIndex)
                    End If
                    Console.ForegroundColor = ConsoleColor.White
                End If

                ' Shows the detected step, marked as unsafe when safety controls are off.
                If (bSafetyControlsEnabled = True) Then
                    IndirectRefreshLabel(labelUpgradeProtocol, "FW Upgrade Protocol " & firmwareUpgradeStepVerNumber, Color.Yellow, True)
                Else
                    IndirectRefreshLabel(labelUpgradeProtocol, "UNSAFE MODE!!! FW UPG. Prot. " & firmwareUpgradeStepVerNumber, Color.Orange, True)
                End If

                ' Counted for every FPR message, including change partition replies, so several
                ' answering devices show up as a count above 1.
                partitionIndexResponseCounter = partitionIndexResponseCounter + 1
            End If
        End If
    End Sub

#End Region

#Region "FW UPGRADE PRIVATE DATA HANDLING CODE"

    ''' <summary>
    ''' Puts the page back to its idle look. Counters and progress go to zero, the transfer controls
    ''' are hidden, the file select, partition index and exit buttons are shown, and the session
    ''' counters and upgradestatus are cleared. The chosen file, fileMap and the protocol step are
    ''' not touched.
    ''' </summary>
    Private Sub restorePage()

        IndirectRefreshLabel(lblsendCounterFwUpgrade, "SENT CHUNK : 0", Color.DarkOrange, False)
        IndirectRefreshLabel(lblrecCounterFwUpgrade, "RECEIVED CHUNK : 0", Color.DarkTurquoise, False)
        IndirectRefreshLabel(txbFwUpgradeFileName, "", Color.White, True)
        IndirectRefreshLabel(txbFwUpgradeResult, "", Color.White, True)
        IndirectRefreshLabel(lblFwUpgradeStatus, "Transfer in progress...", Color.White, False)
        IndirectRefreshLabel(lblFwUpgradeInfo, "", Color.White, False)
        IndirectRefreshLabel(lblTxCrcErrorCounterFwUpgrade, "TX CRC ERROR : 0", Color.Red, False)
        IndirectRefreshLabel(lblRxMissingErrorCounterFwUpgrade, "RX MISSING ERROR : 0", Color.Yellow, False)
        IndirectRefreshLabel(lblFwTime, "TIME ELAPSED : 0", Color.White, False)
        IndirectRefreshLabel(lblFwUpgradeProgress, "0 %", Color.White, False)
        IndirectRefreshProgressBar(prgFwUpgrade, 0, False)
        IndirectRefreshButton(btnFwUploadUpgradeAbort, "Stop", Color.DarkOrange, False)
        IndirectRefreshButton(btnFwUpgrade, "Upgrade", Color.DarkTurquoise, False)
        IndirectRefreshButton(btnChangePartion, "Change Partition", Color.Green, False)
        IndirectRefreshButton(btnFwUplgradeDevProgExit, "", Color.AliceBlue, True)
        IndirectRefreshButton(btnIChooseFwUpgradeFile, "File Select", Color.White, True)
        IndirectRefreshButton(btnGetPartionIndex, "Get partition Index", Color.Gold, True)
        IndirectRefreshCheckBox(ckbCRCErrorGen, 0, False)
        IndirectRefreshButton(btnQuestionMark, "?", Color.DarkOrange, False)
        ' Keeps the protocol label's text and colour but hides it.
        IndirectRefreshLabel(labelUpgradeProtocol, labelUpgradeProtocol.Text, labelUpgradeProtocol.ForeColor, False)
        partitionIndexResponseCounter = 0
        startOKCounter = 0
        upgradestatus = 0      'STATUS: FINISHED

    End Sub

#End Region

#Region "FW UPGRADE PRIVATE FRAME BUILDING CODE"

    ''' <summary>
    ''' All frame builders share one layout: byte 0 'x', byte 1 the frame length minus one, byte 2
    ''' the address, byte 3 set to 1, byte 4 devType shifted left 4, bytes 5-7 the three-letter code
    ''' and 8-9 the UABC, followed by any extra fields and two CRC bytes. Dim frame(11) gives 12
    ''' bytes. This 12-byte FPA request is the step 0 partition index query.
    ''' </summary>
    Private Function createFwUpgradeFrame_PARTITION_INDEX_REQUEST_V0() As Byte()
        Dim frame(11) As Byte
        frame(0) = Asc("x")
        frame(1) = 11
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("P")
        frame(7) = Asc("A")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        Dim crc(1) As Byte
        ' crcCalc receives the whole array while its last two bytes are still zero, and its two
        ' result bytes then fill them.
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 15-byte FPA request with the UID and the chosen hardware revision in bytes 10-12. It goes to
    ''' destinationAddress, so the PEL case reaches &amp;HFF. FWUPGRADE_sendFrame records its length
    ''' as type 2.
    ''' </summary>
    Private Function createFwUpgradeFrame_PARTITION_INDEX_REQUEST_V2_3(ByVal hwRev As [Byte]) As Byte()
        Dim frame(14) As Byte
        frame(0) = Asc("x")
        frame(1) = 14
        frame(2) = CByte(targetInfo.destinationAddress)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("P")
        frame(7) = Asc("A")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        frame(10) = CByte(targetInfo.UID \ 256)
        frame(11) = CByte(targetInfo.UID Mod 256)
        frame(12) = hwRev
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 12-byte START for step 0, without a UID.
    ''' </summary>
    Private Function createFwUpgradeFrame_START_V0() As Byte()
        Dim frame(11) As Byte
        frame(0) = Asc("x")
        frame(1) = 11
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("S")
        frame(7) = Asc("T")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 15-byte START for step 2, with the UID at 10-11 and the file's hardware revision at 12.
    ''' </summary>
    Private Function createFwUpgradeFrame_START_V2() As Byte()
        Dim frame(14) As Byte
        frame(0) = Asc("x")
        frame(1) = 14
        frame(2) = CByte(targetInfo.destinationAddress)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("S")
        frame(7) = Asc("T")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        frame(10) = CByte(targetInfo.UID \ 256)
        frame(11) = CByte(targetInfo.UID Mod 256)
        frame(12) = CByte(fileMap.hardwareRevision)
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 17-byte START for step 3 and for the unknown step. It adds the file's major and minor
    ''' version, each parsed from two hex characters, so '1A' becomes 26.
    ''' </summary>
    Private Function createFwUpgradeFrame_START_V3() As Byte()
        Dim frame(16) As Byte
        frame(0) = Asc("x")
        frame(1) = 16
        frame(2) = CByte(targetInfo.destinationAddress)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("S")
        frame(7) = Asc("T")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        frame(10) = CByte(targetInfo.UID \ 256)
        frame(11) = CByte(targetInfo.UID Mod 256)
        ' Throws if the header's version text is not hex; the worker's Catch then resets the page.
        frame(12) = CByte(Convert.ToInt32(fileMap.fwMajorVersion, 16))
        frame(13) = CByte(Convert.ToInt32(fileMap.fwMinorVersion, 16))
        frame(14) = CByte(fileMap.hardwareRevision)
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' Chunk frame: 8 header bytes, then payloadLen bytes of the file starting at offsetBuf, then 2
    ''' CRC bytes. 22 payload bytes make a 32-byte frame with 31 in byte 1. It carries no UABC or
    ''' UID and is sent to targetInfo.address.
    ''' </summary>
    Private Function createFwUpgradeFrame_CHUNK(ByVal payloadLen As Integer, ByVal offsetBuf As Integer, ByVal file As Byte()) As Byte()
        Dim frame() As Byte
        Dim frameLen As Integer = 10 + payloadLen
        ReDim frame(frameLen - 1)
        Dim crc() As Byte
        Dim i As Integer = 0
        frame(0) = Asc("x")
        frame(1) = CByte(frame.Length - 1)
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("C")
        frame(7) = Asc("K")
        ' i runs from 8 to the last payload byte, reading file(offsetBuf) through file(offsetBuf +
        ' payloadLen - 1).
        For i = 8 To frame.Length - 3
            frame(i) = file(offsetBuf + i - 8)
        Next
        ReDim crc(1)
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 12-byte STOP, used for every step other than 3.
    ''' </summary>
    Private Function createFwUpgradeFrame_STOP_V0_2() As Byte()
        Dim frame(11) As Byte
        frame(0) = Asc("x")
        frame(1) = 11
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("O")
        frame(7) = Asc("P")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 14-byte STOP for step 3, with the UID at 10-11.
    ''' </summary>
    Private Function createFwUpgradeFrame_STOP_V3() As Byte()
        Dim frame(13) As Byte
        frame(0) = Asc("x")
        frame(1) = 13
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("O")
        frame(7) = Asc("P")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        frame(10) = CByte(targetInfo.UID \ 256)
        frame(11) = CByte(targetInfo.UID Mod 256)
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 12-byte FNA chunk counter request for steps other than 3; the device answers with FNR.
    ''' </summary>
    Private Function createFwUpgradeFrame_CHUNK_COUNTER_REQ_V0_2() As Byte()
        Dim frame(11) As Byte
        frame(0) = Asc("x")
        frame(1) = 11
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("N")
        frame(7) = Asc("A")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 14-byte FNA with the UID, for step 3.
    ''' </summary>
    Private Function createFwUpgradeFrame_CHUNK_COUNTER_REQ_V3() As Byte()
        Dim frame(13) As Byte
        frame(0) = Asc("x")
        frame(1) = 13
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("N")
        frame(7) = Asc("A")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        frame(10) = CByte(targetInfo.UID \ 256)
        frame(11) = CByte(targetInfo.UID Mod 256)
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 12-byte FCP change partition for step 0; no reply is awaited.
    ''' </summary>
    Private Function createFwUpgradeFrame_CHANGE_PARTITION_V0() As Byte()
        Dim frame(11) As Byte
        frame(0) = Asc("x")
        frame(1) = 11
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("C")
        frame(7) = Asc("P")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 18-byte FCP that carries, in bytes 12-15 with the high byte first, the CRC that the last V3
    ''' partition reply gave for the partition not running. Active 2 sends partition 1's CRC and
    ''' active 1 sends partition 2's. Any other activePartionIndex leaves those bytes zero.
    ''' </summary>
    Private Function createFwUpgradeFrame_CHANGE_PARTITION_V3_Forced() As Byte()
        Dim frame(17) As Byte
        frame(0) = Asc("x")
        frame(1) = 17
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("C")
        frame(7) = Asc("P")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        frame(10) = CByte(targetInfo.UID \ 256)
        frame(11) = CByte(targetInfo.UID Mod 256)
        Dim crc() As Byte
        'CRC OF THE DESTINATION PARTITION
        If activePartionIndex = 2 Then
            ' Mask then shift picks out one byte at a time: &HAABBCCDD yields AA, BB, CC, DD in
            ' that order.
            frame(12) = CByte((CRC_partitionResponseV3Partition1 And &HFF000000) >> 24)
            frame(13) = CByte((CRC_partitionResponseV3Partition1 And &HFF0000) >> 16)
            frame(14) = CByte((CRC_partitionResponseV3Partition1 And &HFF00) >> 8)
            frame(15) = CByte(CRC_partitionResponseV3Partition1 And &HFF)
        ElseIf activePartionIndex = 1 Then
            frame(12) = CByte((CRC_partitionResponseV3Partition2 And &HFF000000) >> 24)
            frame(13) = CByte((CRC_partitionResponseV3Partition2 And &HFF0000) >> 16)
            frame(14) = CByte((CRC_partitionResponseV3Partition2 And &HFF00) >> 8)
            frame(15) = CByte(CRC_partitionResponseV3Partition2 And &HFF)
        End If
        ReDim crc(1)
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 18-byte FCP sent after a transfer. Bytes 12-15 echo the CRC32 from the STOP OK reply, high
    ''' byte first.
    ''' </summary>
    Private Function createFwUpgradeFrame_CHANGE_PARTITION_V2_3() As Byte()
        Dim frame(17) As Byte
        frame(0) = Asc("x")
        frame(1) = 17
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("C")
        frame(7) = Asc("P")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        frame(10) = CByte(targetInfo.UID \ 256)
        frame(11) = CByte(targetInfo.UID Mod 256)
        frame(12) = CByte((receivedCRC32 And &HFF000000) >> 24)
        frame(13) = CByte((receivedCRC32 And &HFF0000) >> 16)
        frame(14) = CByte((receivedCRC32 And &HFF00) >> 8)
        frame(15) = CByte(receivedCRC32 And &HFF)
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' 14-byte FKO abort frame for step 3.
    ''' </summary>
    Private Function createFwUpgradeFrame_ABORT_V3() As Byte()
        Dim frame(13) As Byte
        frame(0) = Asc("x")
        frame(1) = 13
        frame(2) = CByte(targetInfo.address)
        frame(3) = 1
        frame(4) = CByte(targetInfo.devType << 4)
        frame(5) = Asc("F")
        frame(6) = Asc("K")
        frame(7) = Asc("O")
        frame(8) = CByte(uabcFromPageAsHexNumber \ 256)
        frame(9) = CByte(uabcFromPageAsHexNumber Mod 256)
        frame(10) = CByte(targetInfo.UID \ 256)
        frame(11) = CByte(targetInfo.UID Mod 256)
        Dim crc(1) As Byte
        crc = crcCalc(frame, 0)
        frame(frame.Length - 2) = crc(0)
        frame(frame.Length - 1) = crc(1)
        Return frame
    End Function

    ''' <summary>
    ''' Sends a built frame. FPA requests are first recorded by length (12 bytes as 0, 15 as 2,
    ''' anything else as -1), because the parser uses this to set the step of a short partition
    ''' reply. Then every byte is inverted in place before the write, so the array passed in is
    ''' changed and must not be sent again; each caller builds a new one.
    ''' </summary>
    Private Sub FWUPGRADE_sendFrame(ByVal frame As Byte())
        'REMEMBER WHICH VERSION OF PARTITION INDEX REQUEST HAS BEEN SENT
        If (frame(0) = Asc("x")) And (frame(5) = Asc("F") And frame(6) = Asc("P") And frame(7) = Asc("A")) Then
            If frame.Length = 12 Then
                MyGlobalVariables.lastPartitionIndexMessageTypeSent = 0
            ElseIf frame.Length = 15 Then
                MyGlobalVariables.lastPartitionIndexMessageTypeSent = 2
            Else
                MyGlobalVariables.lastPartitionIndexMessageTypeSent = -1
            End If
        End If

        For i As Integer = 0 To frame.Length - 1
            ' Bitwise Not of a Byte: &H78 ('x') goes on the wire as &H87.
            frame(i) = Not frame(i)
        Next

        MyGlobalVariables.globalForm.BRALANOR232_Write(frame, 0, frame.Length, False, True)
    End Sub

#End Region

#Region "FW UPGRADE PRIVATE CRC32 CODE  HANDLING CODE"

    ''' <summary>
    ''' Bitwise reflected CRC32 with polynomial &amp;HEDB88320, taking the least significant bit
    ''' first and continuing from previusCrc over size bytes of buff. The result is complemented
    ''' before it is returned, and the upgrade loop feeds it back as the next seed, so the running
    ''' value depends on the 22-byte chunk boundaries and is compared as it stands with the
    ''' device's. The return type is Object, and every result is printed to the console whatever the
    ''' debug flag.
    ''' </summary>
    Private Function crc32Calc(ByVal buff As Byte(), ByVal size As Short, ByVal previusCrc As UInt32)
        'CRC32 calculation From BUFFER according optimized CRC32 code
        Dim mycrc As UInt32
        Dim crc32Const As UInt32
        Dim tmpData As UInt16
        Dim tmpCrc As UInt32
        Dim w As Integer = 0

        crc32Const = &HEDB88320UI
        mycrc = previusCrc

        For x = 0 To size - 1
            tmpData = buff(x)
            For w = 0 To 7
                ' The low bit of crc XOR data decides whether the polynomial is applied after the
                ' shift.
                tmpCrc = (mycrc Xor tmpData) And &H1
                mycrc >>= 1

                If (tmpCrc <> 0) Then
                    mycrc = mycrc Xor crc32Const
                End If
                tmpData >>= 1
            Next
        Next

        mycrc = Not mycrc

        Console.WriteLine(Hex(mycrc))

        Return mycrc
    End Function

    ''' <summary>
    ''' Plain equality of the computed and the reported CRC32; the parameters are untyped.
    ''' </summary>
    Private Function checkCRC32(ByVal myCRC32, ByVal receivedCRC32) As Boolean
        If myCRC32 = receivedCRC32 Then
            Return True
        End If
        Return False
    End Function

#End Region

#Region "FW UPGRADE PRIVATE EXIT CODE  HANDLING CODE"

    ''' <summary>
    ''' When no upgrade thread runs, the click resets the page at once. Otherwise it raises the
    ''' abort flag for the worker's wait loops; this is also the OK/Close press that releases the
    ''' end handlers. It sends the V3 abort straight away only while upgradestatus is 1, which is
    ''' set when START is sent and cleared by the end handlers and restorePage.
    ''' </summary>
    Private Sub btnFwUploadUpgradeAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFwUploadUpgradeAbort.Click
        Me.Cursor = Cursors.Default

        'VALRITO2-35
        If (bFwUpgradeRunning = False) Then            'MR41R0
            userExitRequestHandle()
        Else
            fwUpgradeAbortRequest = True

            'Pre 3.1.5-safety - SEND ABORT ONLY IF THE MICRO IS WAITING FOR RESPONSES 
            'BUT IN CASE OF SEND COUNTER WAIT DOES NOT SEND ANYTHING , JUST WAIT .. UNTIL THE TIMEOUT
            If ((firmwareUpgradeStepVerNumber = 3) And (upgradestatus = 1)) Then                    'mv3.1.13-5
                'Pre 3.1.5-safety CRASHED  - MICROCONTROLLER STATUS IS UNKNOWN. BUT ABORT/RESET FW UPGRADE V3 ALLOWED TO UNLOCK
                FWUPGRADE_sendFrame(createFwUpgradeFrame_ABORT_V3())
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the page and the CRC label and restores the 500 ms polling interval, which was set to
    ''' 10 when an upgrade started.
    ''' </summary>
    Private Sub btnFwUploadDevProgExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFwUplgradeDevProgExit.Click

        ' VALRITO2-35 manage exit 
        ' force the first partition request issue: 3.1.5-safety
        firmwareUpgradeStepVerNumber = 3

        Me.Visible = False

        lblCRCs.Visible = False

        frmMainMDI.tmrTCP.Interval = 500  'SML102 - CHange timer polling from 10 to 500

    End Sub

#End Region

#Region "CHANGE PARTITION / GET CURRENT PARTITION INDEX HANDLING CODE"

    ''' <summary>
    ''' Reads the target from the main form and the details page into targetInfo and the UABC
    ''' fields. Every frame builder and the reply filter depend on these, so it runs before each
    ''' partition query or upgrade start. Address example: high 2 and low 5 give &amp;H25.
    ''' </summary>
    Private Sub FWUPGRADE_populateTargetInfo()
        targetInfo.address = (CLng(frmMainMDI.modules.AddHCh1.Value) << 4) + frmMainMDI.modules.AddLCh1.Value
        ' Hex text, so 'A' gives 10.
        targetInfo.devType = Int32.Parse(frmMainMDI.details.lblTypeVal.Text, Globalization.NumberStyles.AllowHexSpecifier)

        'SML-390 IF DEVICE IS TYPE PEL THEN MUST FORCE TARGET TO &HFF BECAUSE THE DEVICE WILL RESPOND ALWAYS ON ADDRESS 255 , WHILE DETAIL PAGE WILL DISPLAY ITS ORIGINAL ADDRESS IN 4 nibbles 
        'so targetInfo.destinationAddress = &HFF
        If FWUPGRADE_isPELSpecialCase(uabcFromPageAsString) Then
            targetInfo.destinationAddress = &HFF
        Else
            targetInfo.destinationAddress = targetInfo.address
        End If

        uabcFromPageAsString = frmMainMDI.details.lblUABC.Text
        uabcFromPageAsHexNumber = Convert.ToInt32(uabcFromPageAsString, 16)

        'CONVERGE MOBIL ZEROS TO ZEROS FOR THE COMPARE
        If uabcFromPageAsString = "0043" Then               'MOBIL ONE CASE MANAGMENT
            uabcFromPageAsString = "0042"
            uabcFromPageAsHexNumber = 66
        End If

        If uabcFromPageAsString = "0041" Then               'MOBIL ONE CASE MANAGMENT
            uabcFromPageAsString = "0040"
            uabcFromPageAsHexNumber = 64
        End If

        'check for uid if the UID is not --- set it in hex note UID = value << 8 + &Hff  695000xx and not 695100xx
        If (frmMainMDI.details.txbUid.Text <> "----") Then
            ' Hex text; '0000' gives 0, the same value as the '----' case.
            targetInfo.UID = Int32.Parse(frmMainMDI.details.txbUid.Text, Globalization.NumberStyles.AllowHexSpecifier)
        Else
            targetInfo.UID = &H0
        End If
    End Sub

    ''' <summary>
    ''' Starts the partition index query on a worker thread for connection types 1-3. The Upgrade
    ''' button is hidden, and the exit button ends up visible.
    ''' </summary>
    Private Sub FWUPGRADE_createThreadGetPartitionIndexRequest()
        Dim theStart As System.Threading.ThreadStart

        If (frmMainMDI.connectType = 2) Or (frmMainMDI.connectType = 1) Or (frmMainMDI.connectType = 3) Then

            btnFwUplgradeDevProgExit.Visible = False
            btnFwUpgrade.Visible = False
            btnFwUplgradeDevProgExit.Visible = True

            theStart = New System.Threading.ThreadStart(AddressOf procedureThreadGetPartitionIndex)
            Dim FwUpgradeThread As New System.Threading.Thread(theStart)
            FwUpgradeThread.Start()
        Else
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(573, 255), " ", My.Resources.iTools, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Same as above, for the change partition procedure.
    ''' </summary>
    Private Sub FWUPGRADE_createThreadChangePartition()                                 'mv3.4.2.9
        Dim theStart As System.Threading.ThreadStart

        If (frmMainMDI.connectType = 2) Or (frmMainMDI.connectType = 1) Or (frmMainMDI.connectType = 3) Then

            btnFwUplgradeDevProgExit.Visible = False
            btnFwUpgrade.Visible = False
            btnFwUplgradeDevProgExit.Visible = True

            theStart = New System.Threading.ThreadStart(AddressOf procedureThreadChangePartition)
            Dim FwUpgradeThread As New System.Threading.Thread(theStart)
            FwUpgradeThread.Start()
        Else
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(573, 255), " ", My.Resources.iTools, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Resets the step to -1 so that the reply decides it, and refreshes the target before the
    ''' query thread starts.
    ''' </summary>
    Private Sub btnGetPartionIndex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPartionIndex.Click
        lblCRCs.Visible = False
        firmwareUpgradeStepVerNumber = -1
        Me.Cursor = Cursors.WaitCursor
        FWUPGRADE_populateTargetInfo()
        FWUPGRADE_createThreadGetPartitionIndexRequest()
    End Sub
#End Region


#Region "FW UPGRADE PRIVATE CODE FOR THE ACTUAL PART INDEX REQUEST (V0 began by AVT88, V2 BY AVT369)"

    ''' <summary>
    ''' True when the main form's UABC is in the PEL list and the details page UID is neither '0000'
    ''' nor '----'.
    ''' </summary>
    Private Function FWUPGRADE_isPELSpecialCase(ByVal UABC As String)
        If MyGlobalVariables.globalForm.fwUpgradableDeviceUabcCodesPEL.Contains(MyGlobalVariables.globalForm.getUABC()) Then
            If (MyGlobalVariables.globalForm.details.txbUid.Text <> "0000") And (MyGlobalVariables.globalForm.details.txbUid.Text <> "----") Then
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Counts partition index replies. It sends the 15-byte V2_3 request first and waits 40 ticks.
    ''' Unless two or more replies came, it then sends the 12-byte V0 request and waits another 40
    ''' ticks, so devices answering either layout are counted. WAIT_ONLY_ONE_RESPONSE returns at the
    ''' first reply; WAIT_ALL_PREDEFINED_TIME waits out both windows, about 8.2 s. It returns the
    ''' reply count: 0 means none, 1 one device, more than 1 several.
    ''' </summary>
    Private Function FWUPGRADE_sendGetPartitionIndexRequestAndWaitResponse(ByVal waitType As [Byte], ByVal hwRev As [Byte])
        Dim theTimeoutBuffer As Byte() = New Byte() {}
        Dim fileBuffer As Byte() = New Byte() {}
        Dim initialTime As DateTime = Now
        Dim acquisitionCounter As Integer = 0
        Dim timeElapsedInSecond As Long
        Dim timeElapsedInMinutes As Integer
        Dim timerInSeconds As Integer = 0
        Dim timerInMinutes As Integer = 0
        Dim readyFlag1 As Boolean = False
        Dim waitCounter As Integer

        If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
            Console.ForegroundColor = ConsoleColor.Gray
            Console.WriteLine("FrmFwUpgrade: SENT PARTITION INDEX REQUEST FRAME")
            Console.ForegroundColor = ConsoleColor.White
        End If

        'MIX version of partition index request to avoid different versions of micro to miss each other (in case of Mulitple targets ...

        'VERSION 0  WITH start partition index (order) as first request
        'VERSION 2_3 (V3 has the same structure) WITH UID + HW as first request

        partitionIndexResponseCounter = 0

        ' Reset so that a stale value cannot select a file slice when no reply sets it.
        activePartionIndex = -1
        'remove from process while waiting the buttons
        Invoke(Sub()
        ' Visibility is changed through Invoke because this code runs on a worker thread.
        btnFwUplgradeDevProgExit.Visible = False
        btnIChooseFwUpgradeFile.Visible = False
        btnChangePartion.Visible = False
        btnGetPartionIndex.Visible = False
               End Sub)

        ' first request is sent using the latest version i.e. a request version 2_3 using UID with HW revision
        ' see modifications Ave369, AVT606, AVT607
        FWUPGRADE_sendFrame(createFwUpgradeFrame_PARTITION_INDEX_REQUEST_V2_3(hwRev))
        waitCounter = 0
        IndirectRefreshLabel(lblFwUpgradeStatus, "Please Wait....", Color.White, True)

        Do
            System.Threading.Thread.Sleep(100)

            waitCounter += 1
            ' First expiry, while readyFlag1 is still False. With two or more replies the V0
            ' request is skipped and waitCounter stays above the limit, so the next tick goes
            ' straight to the second branch.
            If waitCounter > timerOverflow Then
                If (readyFlag1 = False) Then
                    Console.ForegroundColor = ConsoleColor.Yellow
                    If (partitionIndexResponseCounter > 1) Then
                        Console.WriteLine("FrmFwUpgrade: FPA WAIT FINISHED. NO NEED TO SEND ADDITIONAL V0 PARTITION INDEX REQUEST BECAUSE  " & partitionIndexResponseCounter & " RESPONSES ALREADY ARRIVED")
                    Else
                        If (partitionIndexResponseCounter = 1) Then
                            Console.WriteLine("FrmFwUpgrade: 1 RESPONSE TO PARTITION INDEX REQUEST V2_3. SEND PARTITION REQUEST AGAIN WITH V0 FOR POTENTIAL MULTIPLE DEVICES... ")
                        Else
                            Console.WriteLine("FrmFwUpgrade: NO RESPONSE TO PARTITION INDEX REQUEST. SENT PARTITION REQUEST AGAIN WITH VERSION 0 ... ")
                        End If

                        waitCounter = 0
                        ' Restarts the wait window for the V0 request.
                        FWUPGRADE_sendFrame(createFwUpgradeFrame_PARTITION_INDEX_REQUEST_V0())
                    End If
                    Console.ForegroundColor = ConsoleColor.White
                    readyFlag1 = True
                Else

                    ' GarnoBex  SML-381 Check response differently from version PEL
                    If (waitType = WAIT_ONLY_ONE_RESPONSE) Then
                        ' Second expiry: reports the outcome and leaves. In one-reply mode,
                        ' reaching this point means no reply came in time.
                        Console.ForegroundColor = ConsoleColor.Red
                        Console.WriteLine("FrmFwUpgrade: NO RESPONSE TO PARTITION INDEX REQUEST BOTH WITH V2_3 AND V0. ")
                        Console.ForegroundColor = ConsoleColor.White
                        IndirectRefreshLabel(lblFwUpgradeStatus, "TIME OUT ERROR", Color.Red, True)
                    ElseIf (partitionIndexResponseCounter = 0) Then
                        Console.ForegroundColor = ConsoleColor.Red
                        Console.WriteLine("FrmFwUpgrade: NO RESPONSE TO PARTITION INDEX REQUEST BOTH WITH V2_3 AND V0. ")
                        Console.ForegroundColor = ConsoleColor.White
                        IndirectRefreshLabel(lblFwUpgradeStatus, "TIME OUT ERROR", Color.Red, True)
                    Else
                        Console.ForegroundColor = ConsoleColor.Green
                        Console.WriteLine("FrmFwUpgrade: RECEIVED " & partitionIndexResponseCounter & " PARTITION INDEX RESPONSES")
                        Console.ForegroundColor = ConsoleColor.White
                        IndirectRefreshLabel(lblFwUpgradeStatus, partitionIndexResponseCounter & " PARTITION INDEX RESPONSES ", Color.Cyan, True)
                    End If

                    Exit Do
                End If
            End If

            ' An abort resets the page; the function still returns the current reply count.
            If (fwUpgradeAbortRequest = True) Then
                acquisitionCounter = -1

                'VALRITO2-35
                userExitRequestHandle()


                Exit Do
            End If

            ' In one-reply mode the first reply is enough.
            If waitType = WAIT_ONLY_ONE_RESPONSE And partitionIndexResponseCounter > 0 Then

                Exit Do
            End If

        Loop While True

        waitCounter = 0
        acquisitionCounter = partitionIndexResponseCounter
        Return acquisitionCounter
    End Function

    ''' <summary>
    ''' Step 0 uses the bare V0 frame. Every other step sends the forced frame, which carries the
    ''' destination partition CRC from the last V3 reply.
    ''' </summary>
    Sub FWUPGRADE_sendChangePartition()
        If (firmwareUpgradeStepVerNumber = 0) Then
            FWUPGRADE_sendFrame(createFwUpgradeFrame_CHANGE_PARTITION_V0())
            Console.ForegroundColor = ConsoleColor.DarkGreen
            Console.WriteLine("FrmFwUpgrade: SENT CHANGE PARTITION V0. NO RESPONSE EXPECTED")
            Console.ForegroundColor = ConsoleColor.White
        Else
            FWUPGRADE_sendFrame(createFwUpgradeFrame_CHANGE_PARTITION_V3_Forced())
            Console.ForegroundColor = ConsoleColor.DarkGreen
            Console.WriteLine("FrmFwUpgrade: SENT CHANGE PARTITION V3. WAITING RESPONSE ...")
            Console.ForegroundColor = ConsoleColor.White
        End If
    End Sub

    ''' <summary>
    ''' Waits for the parser to clear waitingFwPartitioIndexResponse, which only a 30-byte reply
    ''' does, counting on the shared timeoutCounter. A result code of 3 or less reports success. A
    ''' higher code shows the error and the loop goes on, so the call then ends through the timeout
    ''' handler or an abort.
    ''' </summary>
    Sub FWUPGRADE_waitChangePartitionResponse()
        waitingFwPartitioIndexResponse = True

        Do
            System.Threading.Thread.Sleep(100)
            timeoutCounter = timeoutCounter + 1

            If timeoutCounter > timerOverflow Then
                timeOutExitRequestHandle()
                Exit Sub
            End If

            If fwUpgradeAbortRequest = True Then

                'VALRITO2-35
                userExitRequestHandle()

                Exit Sub
            End If

            If waitingFwPartitioIndexResponse = False Then

                If messageFPRResultCode <= &H3 Then
                    IndirectRefreshLabel(lblFwUpgradeStatus, "Change partition OK (Step3). Rebooting on P" & newPartitionIndex, Color.Green, True)
                    Exit Sub
                End If

                IndirectRefreshLabel(lblFwUpgradeStatus, "Change partition error" & messageFPRResultCode, Color.Red, True)
            End If
        Loop While True
    End Sub

#End Region

#Region "FW UPGRADE PRIVATE CODE TO GET PARTITIN INDEX IN A SEPARATE THREAD  BOTH FOR JUST REQUEST PART INDEX OR FOR FW UPGRADE THE THREAD IS USED TO AVOID FREEZING OF GUI"

    ''' <summary>
    ''' Hardware revision from the combo, parsed from its two hex characters ('0A' gives 10). On any
    ''' conversion failure the file's revision is kept.
    ''' </summary>
    Private Function getSelectedHWRevision() As [Byte]

        Dim hrRev As Integer = fileMap.hardwareRevision

        Try
            hrRev = Convert.ToByte(cboHWRev.SelectedItem, 16)


        Catch ex As Exception

        End Try
        Return hrRev
    End Function

    ''' <summary>
    ''' Worker for the Get partition Index button. It queries in one-reply mode, shows the active
    ''' partition (-1 if a V3 reply had a code other than 4) and then re-enables the buttons.
    ''' </summary>
    Private Sub procedureThreadGetPartitionIndex()

        Dim hwRevision As Integer = getSelectedHWRevision()
        Dim response As Integer = FWUPGRADE_sendGetPartitionIndexRequestAndWaitResponse(WAIT_ONLY_ONE_RESPONSE, hwRevision)
        ' response is the number of replies; activePartionIndex comes from the last reply parsed.
        If response > 0 Then IndirectRefreshLabel(lblFwUpgradeStatus, "Partition active: " & activePartionIndex, Color.Turquoise, True)

        enableButtons()
    End Sub

    ''' <summary>
    ''' Worker for Change Partition. It goes ahead only when exactly one device answered. Several
    ''' answers go to the multi-device handler, and no answer leads only to the buttons being
    ''' re-enabled.
    ''' </summary>
    Private Sub procedureThreadChangePartition()                                 'mv3.4.2.9
        Dim waitType As Byte = WAIT_ALL_PREDEFINED_TIME

        'SML-381  Do not wait for all responses in case the safety controls are disabled 
        If (bSafetyControlsEnabled = False) Then
            ' Unsafe mode stops at the first reply, so several devices on the bus are not
            ' detected.
            waitType = WAIT_ONLY_ONE_RESPONSE
        End If

        Dim hwRevision As Integer = getSelectedHWRevision()
        Dim response As Integer = FWUPGRADE_sendGetPartitionIndexRequestAndWaitResponse(waitType, hwRevision)

        If response = 1 Then                                       'mv3-4-6-safety
            FWUPGRADE_sendChangePartition()
            ' Step 0 expects no reply, so success only means the command was sent.
            If firmwareUpgradeStepVerNumber = 0 Then
                IndirectRefreshLabel(lblFwUpgradeStatus, "Change partition command sent", Color.DarkGreen, True)
            Else
                FWUPGRADE_waitChangePartitionResponse()

                ' Accepts the switch only if the destination partition's CRC from the last
                ' partition reply is neither 0 nor &HFFFFFFFF; for example, new partition 2 with
                ' CRC2 &HFFFFFFFF reports a bad CRC. Unsafe mode skips this check.
                If ((newPartitionIndex = 2) And ((CRC_partitionResponseV3Partition2 <> &H0) And (CRC_partitionResponseV3Partition2 <> &HFFFFFFFFUI)) Or ((newPartitionIndex = 1) And (CRC_partitionResponseV3Partition1 <> &HFFFFFFFFUI) And (CRC_partitionResponseV3Partition1 <> &H0)) Or (bSafetyControlsEnabled = False)) Then
                    IndirectRefreshLabel(lblFwUpgradeStatus, "New Partition active: " & newPartitionIndex, Color.Turquoise, True)
                Else
                    IndirectRefreshLabel(lblFwUpgradeStatus, "Change Partition Error! Bad Destination CRC", Color.Red, True)
                End If

            End If
        ElseIf response > 1 Then
            multiDevicesExitRequestHandle()
        ElseIf response = 0 Then                                    'mv3.4.7
        End If
        enableButtons()
    End Sub

#End Region

#Region "FW UPGRADE PRIVATE CHUNK FILE HANDLING(V0 AVT88, V2 / V3 AV369)"

    ''' <summary>
    ''' Upgrade worker. For a type 2 file it queries the partitions, applies the multi-device and
    ''' hardware revision checks and picks the slice for the idle partition; other files send the
    ''' first partition slice without a query. START, a stop-and-wait chunk loop and STOP follow,
    ''' each waiting on a parser flag, and on a matching CRC32 it asks the device to change
    ''' partition. Every Exit Sub here is preceded by clearing bFwUpgradeRunning.
    ''' </summary>
    Private Sub procedureThreadFwUpgrade()
        ' Set first, so that an abort click during the partition query only raises the flag
        ' instead of resetting the page under the thread.
        bFwUpgradeRunning = True            'MR41R0

        Dim fileContainerAll As Byte()
        Dim fileContainerSplitted As Byte() = New Byte() {}
        Dim fileBuffer As Byte() = New Byte() {}
        Dim initialTime = Now
        Dim timeElapsedInSecond As Long
        Dim timerInSeconds As Integer = 0
        Dim timerInMinutes As Integer = 0
        Dim waitCounter As Integer
        Dim chunkLengthToSend As Integer
        Dim chunkDest As Integer
        Dim chunkLenght As Integer
        Dim chunkCounterSent As Integer
        Dim chunkCounterReceived As Integer
        Dim nBytesNotYetSent As Integer
        Dim availableChunkData As Integer
        Dim progressInPercent As Integer
        Dim newPartitionActive As Byte

        'mv3.1.13-3-2
        'mv3.1.13-3-1
        Dim tmpwaitType As [Byte]
        Dim tmpHWRev As Integer

        Try
            If Not fwFileName = "" Then                                             ' mv 3.3.17
                If fileMap.fwType = 2 Then

                    'SML-381  Do not wait for all responses in case the safety controls are disabled 
                    tmpwaitType = WAIT_ALL_PREDEFINED_TIME
                    If (bSafetyControlsEnabled = False) Then
                        tmpwaitType = WAIT_ONLY_ONE_RESPONSE
                    End If

                    ' Revision taken from the combo, so the user's choice there is what the query
                    ' sends.
                    tmpHWRev = getSelectedHWRevision()
                    ' Holds the number of partition replies, not a partition number.
                    newPartitionActive = FWUPGRADE_sendGetPartitionIndexRequestAndWaitResponse(tmpwaitType, tmpHWRev)


                    'SML-359 
                    'IMPLEMENT EXPERIMENTAL WRONG DESIGN  - MICRO WAIT FOR 2 RESPONSES ON SPECIAL DEVICES. THIS LOGIC IS WORSENING THE CAUSE AND EFFECT (IF THE REPONSE IS FOR A PEL DEVICE IT SHOULD BE TREATED AS GOOD RESPONSE, IN THIS CASE MUST BE ONLY ONE)
                    '
                    If ((newPartitionActive > 1) And (MyGlobalVariables.globalForm.details.lblUABC.Text = "0026")) Then               'MR40R0
                        newPartitionActive = 1
                    End If

                    ' With safety controls off, several replies do not stop the upgrade. No reply
                    ' ends it without a further message, because the query already showed the
                    ' timeout.
                    If newPartitionActive > 1 Then
                        If bSafetyControlsEnabled = True Then
                            multiDevicesExitRequestHandle()
                            bFwUpgradeRunning = False            'MR41R0
                            Exit Sub
                        End If
                    ElseIf newPartitionActive = 0 Then
                        bFwUpgradeRunning = False            'MR41R0
                        Exit Sub
                    End If

                    If bSafetyControlsEnabled = True Then
                        If firmwareUpgradeStepVerNumber = 3 Then
                            ' Only a step 3 reply carries a hardware revision.
                            If Not (fileMap.hardwareRevision = hardwareRevisionReceived) Then
                                hardwareVersionErrorOutExitRequestHandle()
                                bFwUpgradeRunning = False            'MR41R0
                                Exit Sub
                            End If
                        End If
                    End If

                    ' Image data starts after a header of &H32 (50) bytes. Example: for a
                    ' 10050-byte file with a first partition length of 4000, bytes 50-4049 are
                    ' sent when partition 2 runs, and bytes 4050-10049 (6000 bytes) when partition
                    ' 1 runs. A length longer than the file makes Array.Copy throw into the Catch.
                    fileContainerAll = IO.File.ReadAllBytes(fwFileName)
                    If (activePartionIndex = 2) Then
                        ReDim fileContainerSplitted(fileMap.firstPartitionLenght - 1)
                        Array.Copy(fileContainerAll, &H32, fileContainerSplitted, 0, fileMap.firstPartitionLenght)
                    ElseIf (activePartionIndex = 1) Then
                        ReDim fileContainerSplitted((fileContainerAll.Length - &H32 - fileMap.firstPartitionLenght) - 1)
                        Array.Copy(fileContainerAll, &H32 + fileMap.firstPartitionLenght, fileContainerSplitted, 0, fileContainerAll.Length - &H32 - fileMap.firstPartitionLenght)
                    Else
                        ' The active partition is unknown (-1), for example after a V3 reply whose
                        ' code was not 4, so nothing is sent.
                        restorePage()
                        bFwUpgradeRunning = False
                        Exit Sub
                    End If
                Else
                    ' A file that is not type 2 sends its first partition slice. The step stays as
                    ' it was, -1 after choosing a file, which selects the V3 START and the old
                    ' STOP.
                    fileContainerAll = IO.File.ReadAllBytes(fwFileName)

                    'COMPARE HEADER   -----------
                    ''CHECK IF IS AN UPGRADEABLE FILE                'mv3.1.13-3-2
                    ReDim fileContainerSplitted(fileMap.firstPartitionLenght - 1)

                    Array.Copy(fileContainerAll, &H32, fileContainerSplitted, 0, fileMap.firstPartitionLenght)
                    ' END OF CHECK HEADER ----------------

                End If

                ' chunkLenght holds the slice length in bytes, not a chunk size.
                chunkLenght = fileContainerSplitted.Length
                chunkDest = 0
                chunkRetryCounter = 0
                totCRCerror = 0
                totMissingError = 0
                dummyCounterTestCrcError = 1

                ''84R
                IndirectChangeCursor(Me, Cursors.Default)
                IndirectRefreshLabel(lblsendCounterFwUpgrade, "SENT CHUNK : 0", Color.DarkOrange, True)
                IndirectRefreshLabel(lblrecCounterFwUpgrade, "RECEIVED CHUNK : 0", Color.DarkTurquoise, True)
                IndirectRefreshLabel(lblTxCrcErrorCounterFwUpgrade, "TX CRC ERROR : 0", Color.Red, True)
                IndirectRefreshLabel(lblRxMissingErrorCounterFwUpgrade, "RX MISSING ERROR : 0", Color.Yellow, True)
                IndirectRefreshLabel(lblFwTime, "TIME ELAPSED : 0", Color.White, True)
                IndirectRefreshLabel(lblFwUpgradeProgress, "0 %", Color.White, True)
                IndirectRefreshProgressBar(prgFwUpgrade, 0, True)
                IndirectRefreshButton(btnFwUploadUpgradeAbort, "Stop", Color.DarkOrange, True)
                IndirectRefreshCheckBox(ckbCRCErrorGen, 0, False)

                IndirectRefreshLabel(lblFwUpgradeStatus, "Send FW UPGRADE START", Color.White, True)
                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                    Console.ForegroundColor = ConsoleColor.Cyan
                    Console.WriteLine("FrmFwUpgrade: SENT START FRAME V" & firmwareUpgradeStepVerNumber)
                    Console.ForegroundColor = ConsoleColor.White
                End If
                ' Status 1 lets the abort button send the V3 abort frame from this point on.
                upgradestatus = 1        'STATUS: STARTED
                ' Steps 0 and 2 have their own START; step 3 and the unknown step -1 get the V3
                ' layout.
                If (firmwareUpgradeStepVerNumber = 0) Then
                    FWUPGRADE_sendFrame(createFwUpgradeFrame_START_V0())
                ElseIf (firmwareUpgradeStepVerNumber = 2) Then
                    FWUPGRADE_sendFrame(createFwUpgradeFrame_START_V2())
                Else
                    FWUPGRADE_sendFrame(createFwUpgradeFrame_START_V3())
                End If
                ' Set after the send; the parser clears it on FSO.
                waitingFwStartOkFlag = True

                'begin timer counting                         'SML-359
                waitCounter = 0


                ' START wait: it ends on the 4 s timeout, on an abort, or when retries run out,
                ' and it resends on each FCW. START OK leaves the loop.
                Do
                    System.Threading.Thread.Sleep(100)

                    waitCounter = waitCounter + 1


                    If waitCounter > timerOverflow Then
                        timeOutExitRequestHandle()
                        bFwUpgradeRunning = False            'MR41R0
                        Exit Sub
                    End If

                    If fwUpgradeAbortRequest = True Then
                        userExitRequestHandle()
                        bFwUpgradeRunning = False            'MR41R0
                        Exit Sub
                    End If

                    If recFwFrameWrongFrame = True Then
                        If retraytRequestHandle(fwUpgradeTypeMessage.START) = False Then
                            bFwUpgradeRunning = False
                            Exit Sub
                        End If

                        If firmwareUpgradeStepVerNumber = 0 Then
                            FWUPGRADE_sendFrame(createFwUpgradeFrame_START_V0())
                        ElseIf firmwareUpgradeStepVerNumber = 2 Then
                            FWUPGRADE_sendFrame(createFwUpgradeFrame_START_V2())
                        Else
                            FWUPGRADE_sendFrame(createFwUpgradeFrame_START_V3())
                        End If

                        ' Elapsed time as minutes and seconds: 125 s shows as 2':5''.
                        timeElapsedInSecond = DateDiff(DateInterval.Second, initialTime, Now())
                        timerInMinutes = timeElapsedInSecond \ 60
                        timerInSeconds = timeElapsedInSecond Mod 60
                        IndirectRefreshLabel(lblFwTime, "TIME ELAPSED : " & timerInMinutes & "':" & timerInSeconds & "''", Color.White, True)
                    End If

                    'START_OK=1
                    If (waitingFwStartOkFlag = False) Then
                        ' Reset here so that the chunk loop starts with a fresh retry count.
                        waitCounter = 0
                        chunkRetryCounter = 0


                        timeElapsedInSecond = DateDiff(DateInterval.Second, initialTime, Now())
                        timerInMinutes = timeElapsedInSecond \ 60
                        timerInSeconds = timeElapsedInSecond Mod 60
                        IndirectRefreshLabel(lblFwTime, "TIME ELAPSED : " & timerInMinutes & "':" & timerInSeconds & "''", Color.White, True)

                        Exit Do

                    End If
                Loop While True

                ' 22 payload bytes per chunk: a 4000-byte slice goes out as 181 full chunks plus
                ' one of 18 bytes, 182 frames in all.
                chunkLengthToSend = 22
                chunkDest = 0
                chunkCounterSent = 0
                chunkCounterReceived = 0
                ' The progress bar range is set on the UI thread; Maximum is the slice length in
                ' bytes.
                Invoke(Sub()
                prgFwUpgrade.Minimum = 0
                prgFwUpgrade.Maximum = chunkLenght
                       End Sub)
                IndirectRefreshLabel(lblFwUpgradeStatus, "Transfer in progress...", Color.White, True)
                nBytesNotYetSent = chunkLenght
                System.Threading.Thread.Sleep(100)
                ' Seed for the CRC32 chain computed chunk by chunk below.
                myCRC32 = &HFFFFFFFFUI

                While (nBytesNotYetSent > 0)

                    availableChunkData = Math.Min(chunkLengthToSend, nBytesNotYetSent)
                    ReDim fileBuffer(availableChunkData - 1)
                    For i As Integer = 0 To availableChunkData - 1
                        ' Copies this chunk into fileBuffer for the CRC. The CRC is updated once
                        ' per chunk here, so resends of the same chunk below leave it unchanged.
                        fileBuffer(i) = fileContainerSplitted(chunkDest + i)
                    Next

                    'VERIFY CRC BEFORE SENDIG
                    myCRC32 = crc32Calc(fileBuffer, availableChunkData, myCRC32)

                    'SEND CHUNK                
                    FWUPGRADE_sendFrame(createFwUpgradeFrame_CHUNK(availableChunkData, chunkDest, fileContainerSplitted))

                    chunkCounterSent += 1
                    If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                        Console.ForegroundColor = ConsoleColor.Magenta
                        Console.WriteLine("FrmFwUpgrade: SENT CHUNK FRAME " & chunkCounterSent & " Calcolate CRC 32 is " & Hex(myCRC32))
                        Console.ForegroundColor = ConsoleColor.White
                    End If

                    ''84R
                    IndirectRefreshProgressBar(prgFwUpgrade, chunkDest, True)

                    'UPDATE FW TRANSFER PROGRESS PERCENTAGE
                    progressInPercent = (chunkDest * 100) / prgFwUpgrade.Maximum
                    IndirectRefreshLabel(lblFwUpgradeProgress, progressInPercent.ToString & " %", Color.White, True)

                    ''FIX THE COUNTER UPDATE
                    IndirectRefreshLabel(lblsendCounterFwUpgrade, "SENT CHUNK : " & chunkCounterSent, Color.DarkOrange, True)

                    ' Stop-and-wait: the next chunk is built only after the parser clears this
                    ' flag.
                    waitingFwChunkOkFlag = True
                    waitCounter = 0


                    Do

                        ' Set by a code 5 partition reply. The handler shows the device-side error
                        ' and waits for the user's OK, then the transfer ends.
                        If fwUpgradeAbortRequestFromMicro = True Then
                            timeOutExitRequestHandle()
                            bFwUpgradeRunning = False            'MR41R0
                            Exit Sub
                        End If

                        System.Threading.Thread.Sleep(100)
                        waitCounter = waitCounter + 1

                        ' No acknowledgement within 4 s, so the device's chunk counter decides.
                        ' Sent 57 and device 57 means only the acknowledgement was lost and the
                        ' chunk counts as delivered. Device 56 means the chunk was lost, so it is
                        ' resent and the wait restarts. Anything else, or a counter query that
                        ' failed (actMissingErrorCounter not 0), ends the upgrade.
                        If waitCounter > timerOverflow Then
                            totMissingError = totMissingError + 1
                            IndirectRefreshLabel(lblRxMissingErrorCounterFwUpgrade, "RX MISSING ERROR : " & totMissingError, Color.Yellow, True)
                            retrasmitFromLastFrame()                            'Check the last frame.. if all OK.. exit, if not,  retray the correct frame or abort the retray if more than >3 retray                        

                            If (chunkCounterSent = lastChunkReceived) And (actMissingErrorCounter = 0) Then
                                waitingFwChunkOkFlag = False
                                waitCounter = 0
                                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                                    Console.ForegroundColor = ConsoleColor.DarkYellow
                                    Console.WriteLine("FrmFwUpgrade: ALL CHUNK RECEIVED RETRASMISSION NOT NEED")
                                    Console.ForegroundColor = ConsoleColor.White
                                End If
                            ElseIf (((chunkCounterSent - 1) = lastChunkReceived) And (actMissingErrorCounter = 0)) Then
                                waitCounter = 0
                                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                                    Console.ForegroundColor = ConsoleColor.DarkYellow
                                    Console.WriteLine("FrmFwUpgrade: LAST CHUNK LOST .. RETRASMISSION TRY...")
                                    Console.ForegroundColor = ConsoleColor.White
                                End If
                                ' Resends the same chunk from the unchanged offset;
                                ' waitingFwChunkOkFlag stays True, so the wait goes on.
                                FWUPGRADE_sendFrame(createFwUpgradeFrame_CHUNK(availableChunkData, chunkDest, fileContainerSplitted))


                            Else
                                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                                    Console.ForegroundColor = ConsoleColor.DarkYellow
                                    Console.WriteLine("FrmFwUpgrade: ERROR: NO FRAME CHUNK COUNTER RESPONSE OR COUNTER VALUE ERROR")
                                    Console.WriteLine("FrmFwUpgrade: FRAMES TRASMITTED COUNTER: " & chunkCounterSent & "DEVICES FRAMES RECEIVED COUNTER: " & lastChunkReceived)
                                    Console.ForegroundColor = ConsoleColor.White
                                End If
                                If firmwareUpgradeStepVerNumber = 3 Then
                                    FWUPGRADE_sendFrame(createFwUpgradeFrame_ABORT_V3())
                                End If
                                waitCounter = 0
                                actMissingErrorCounter = 0
                                ' Shows TIME OUT ERROR, or the device error, and waits for OK.
                                timeOutExitRequestHandle()
                                bFwUpgradeRunning = False            'MR41R0
                                Exit Sub
                            End If

                        End If

                        If fwUpgradeAbortRequest = True Then
                            userExitRequestHandle()
                            bFwUpgradeRunning = False            'MR41R0
                            Exit Sub
                        End If

                        ' FCW: the same chunk is resent while retries remain.
                        If recFwFrameWrongFrame = True Then
                            If retraytRequestHandle(fwUpgradeTypeMessage.CHUNK) = False Then
                                bFwUpgradeRunning = False
                                Exit Sub
                            End If
                            FWUPGRADE_sendFrame(createFwUpgradeFrame_CHUNK(availableChunkData, chunkDest, fileContainerSplitted))                            ' chunk reinviato

                            timeElapsedInSecond = DateDiff(DateInterval.Second, initialTime, Now())
                            timerInMinutes = timeElapsedInSecond \ 60
                            timerInSeconds = timeElapsedInSecond Mod 60
                            IndirectRefreshLabel(lblFwTime, "TIME ELAPSED : " & timerInMinutes & "':" & timerInSeconds & "''", Color.White, True)

                        End If

                        ' Acknowledged: the retry count is cleared and the loop moves on.
                        If waitingFwChunkOkFlag = False Then
                            waitCounter = 0
                            chunkRetryCounter = 0

                            timeElapsedInSecond = DateDiff(DateInterval.Second, initialTime, Now())
                            timerInMinutes = timeElapsedInSecond \ 60
                            timerInSeconds = timeElapsedInSecond Mod 60
                            IndirectRefreshLabel(lblFwTime, "TIME ELAPSED : " & timerInMinutes & "':" & timerInSeconds & "''", Color.White, True)

                            Exit Do
                        End If
                    Loop While True
                    ''84R
                    chunkCounterReceived = chunkCounterReceived + 1

                    ' Moves to the next chunk; the loop ends once every byte of the slice has been
                    ' acknowledged.
                    nBytesNotYetSent = nBytesNotYetSent - availableChunkData
                    chunkDest = chunkDest + availableChunkData

                    IndirectRefreshLabel(lblrecCounterFwUpgrade, "RECEIVED CHUNK : " & chunkCounterReceived, Color.DarkTurquoise, True)

                End While

                ''84R
                If firmwareUpgradeStepVerNumber = 3 Then            'mv3.1.13-5
                    ' The STOP layout follows the step: the V3 layout only for step 3.
                    FWUPGRADE_sendFrame(createFwUpgradeFrame_STOP_V3()) 'SMEN Messag
                Else
                    FWUPGRADE_sendFrame(createFwUpgradeFrame_STOP_V0_2()) 'SEMN Message
                End If

                IndirectRefreshLabel(lblFwUpgradeStatus, "Send FW UPGRADE STOP", Color.White, True)

                If FRM_FW_DEVEL_CONSOLE_DEBUG_FLAG = True Then
                    Console.ForegroundColor = ConsoleColor.Yellow
                    Console.WriteLine("FrmFwUpgrade: SENT FW STOP FRAME")
                    Console.ForegroundColor = ConsoleColor.White
                End If

                ' The parser sets receivedCRC32 before it clears this flag.
                waitingFwStopOkFlag = True

                'begin timer counting            'SML-359
                waitCounter = 0

                ' STOP wait, with the same rules as the START wait.
                Do
                    System.Threading.Thread.Sleep(100)

                    'SML-3.1.2.5
                    waitCounter = waitCounter + 1

                    If waitCounter > timerOverflow Then
                        timeOutExitRequestHandle()
                        bFwUpgradeRunning = False            'MR41R0
                        Exit Sub
                    End If

                    If fwUpgradeAbortRequest = True Then
                        userExitRequestHandle()
                        bFwUpgradeRunning = False            'MR41R0
                        Exit Sub
                    End If

                    If recFwFrameWrongFrame = True Then
                        If retraytRequestHandle(fwUpgradeTypeMessage.STOP_) = False Then
                            bFwUpgradeRunning = False
                            Exit Sub
                        End If
                        If firmwareUpgradeStepVerNumber = 3 Then            'mv3.1.13-5
                            FWUPGRADE_sendFrame(createFwUpgradeFrame_STOP_V3())                     ' new Message  SEMN
                        Else
                            FWUPGRADE_sendFrame(createFwUpgradeFrame_STOP_V0_2())                     ' old Message  SEMN
                        End If

                        timeElapsedInSecond = DateDiff(DateInterval.Second, initialTime, Now())
                        timerInMinutes = timeElapsedInSecond \ 60
                        timerInSeconds = timeElapsedInSecond Mod 60
                        IndirectRefreshLabel(lblFwTime, "TIME ELAPSED : " & timerInMinutes & "':" & timerInSeconds & "''", Color.White, True)

                    End If

                    'STOP_OK=1
                    If (waitingFwStopOkFlag = False) Then
                        waitCounter = 0
                        chunkRetryCounter = 0

                        timeElapsedInSecond = DateDiff(DateInterval.Second, initialTime, Now())
                        timerInMinutes = timeElapsedInSecond \ 60
                        timerInSeconds = timeElapsedInSecond Mod 60
                        IndirectRefreshLabel(lblFwTime, "TIME ELAPSED : " & timerInMinutes & "':" & timerInSeconds & "''", Color.White, True)

                        'CRC32 INFOS
                        If checkCRC32(myCRC32, receivedCRC32) Or (bSafetyControlsEnabled = False) Then
                            ' After a matching CRC32, or in unsafe mode: step 0 sends the V0
                            ' change partition and expects no reply. Step 2 sends the V2_3 change
                            ' partition, which carries the device's CRC, and does not wait. Step 3
                            ' or -1 sends it and then waits for the change partition reply.
                            If firmwareUpgradeStepVerNumber = 0 Then
                                FWUPGRADE_sendChangePartition()
                                IndirectRefreshLabel(lblFwUpgradeStatus, "Transfer terminated (Step0). REBOOT...", Color.Green, True)
                            Else
                                ' receivedCRC32 from STOP OK goes back to the device in bytes
                                ' 12-15.
                                FWUPGRADE_sendFrame(createFwUpgradeFrame_CHANGE_PARTITION_V2_3())
                                ''84R 323
                                If firmwareUpgradeStepVerNumber = 2 Then
                                    IndirectRefreshLabel(lblFwUpgradeStatus, "Transfer terminated (Step2). REBOOT...", Color.Green, True)
                                Else
                                    ' Waits for the change reply and checks its result code.
                                    FWUPGRADE_waitChangePartitionResponse()

                                End If
                            End If
                            ' Hides the partition CRC label shown earlier.
                            IndirectRefreshLabel(lblCRCs, "", Color.Green, False)
                        Else
                            ' CRC mismatch: no change partition frame is sent.
                            IndirectRefreshLabel(lblFwUpgradeStatus, "File Transfered CRC 32 ERROR...", Color.Red, True)
                        End If

                        ''84R 323
                        IndirectRefreshButton(btnFwUploadUpgradeAbort, "Close", Color.White, True)

                        ' Holds the thread until the user presses Close, which raises the abort
                        ' flag; the page is then reset.
                        Do
                            System.Threading.Thread.Sleep(100)
                            If fwUpgradeAbortRequest = True Then        'mv3.1.14-4
                                userExitRequestHandle()
                                bFwUpgradeRunning = False
                                Exit Sub
                            End If

                        Loop While True

                    End If
                Loop While True
            End If

        Catch ex As Exception                   'Generic ERROR OUT of file
            ' Any exception in the worker, such as a failed file read or an out-of-range copy,
            ' resets the page and ends the thread.
            restorePage()
            bFwUpgradeRunning = False            'MR41R0
            Exit Sub

        End Try

        bFwUpgradeRunning = False            'MR41R0

    End Sub

#End Region

#Region "FW UPGRADE ENABLE BUTTONS AFTER PARTITION INDEX RESPONSE"

    ''' <summary>
    ''' Restores the cursor and the buttons hidden during a partition operation. Change Partition is
    ''' offered only to a logged user, and only when the step is 3 or 0.
    ''' </summary>
    Private Sub enableButtons()

        IndirectChangeCursor(Me, Cursors.Default)

        IndirectRefreshButton(btnFwUplgradeDevProgExit, "", Color.AliceBlue, True)
        IndirectRefreshButton(btnIChooseFwUpgradeFile, "File Select", Color.White, True)
        IndirectRefreshButton(btnGetPartionIndex, "Get partition Index", Color.Gold, True)

        If (MyGlobalVariables.globalForm.LoggedAveUser) And ((firmwareUpgradeStepVerNumber = 3) Or (firmwareUpgradeStepVerNumber = 0)) Then            ' mv3.4.2.9  mv3.4.7
            IndirectRefreshButton(btnChangePartion, "Change Partition", Color.Green, True)
        Else
            IndirectRefreshButton(btnChangePartion, "Change Partition", Color.Green, False)
        End If

    End Sub

#End Region

#Region "FW UPGRADE QUESTION MARK CODE: MANAGED BY + button"

    Private Sub lblQuestionMark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuestionMark.Click
        ' Builds the '?' explanation from language texts, the device name and UABC, and the
        ' address as two hex digits (address 37 shows '25').
        customMessageBoxInstance.configureCustomMessageBox(frmMainMDI.getLanguageText(856, 255) & frmMainMDI.details.lblDispositivo.Text & " (UABC: " & frmMainMDI.details.lblUABC.Text & ")" & frmMainMDI.getLanguageText(857, 255) & " '" & targetInfo.address.ToString("X2").PadLeft(2, "0") & "'.", frmMainMDI.getLanguageText(861, 255) & frmMainMDI.details.lblDispositivo.Text & frmMainMDI.getLanguageText(857, 255), "'" & targetInfo.address.ToString("X2").PadLeft(2, "0") & "'" & frmMainMDI.getLanguageText(858, 255), frmMainMDI.getLanguageText(859, 255), frmMainMDI.getLanguageText(860, 255), False, True, False, "", "Ok", "", Color.DarkOrange, Color.DarkOrange, Color.DarkOrange, Color.White, Color.White, Nothing, AddressOf CustomMessageOkButton_Click, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        customMessageBoxInstance.ShowDialog()
    End Sub

    Private Sub CustomMessageOkButton_Click()
        ' Hides rather than closes, so the same instance can be shown again.
        customMessageBoxInstance.Hide()
    End Sub

#End Region

#Region "FW UPGRADED CHANGE PARTITION SPECIAL FOR SUPER SAFE FW UPGRADE :)"

    Private Sub btnChangePartion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangePartion.Click
        Me.Cursor = Cursors.WaitCursor
        FWUPGRADE_createThreadChangePartition()
    End Sub

#End Region


    ' GarnoBex  SML-381 Event triggered from constructor of form
    Private Sub frmFwUpgrade_Load(sender As Object, e As EventArgs) Handles Me.Load

        'set hardware rev from 0x00 - 0xFF
        For i As Integer = 0 To 255
            ' Items 00 to FF in order, so SelectedIndex equals the revision value; the file
            ' chooser relies on this.
            cboHWRev.Items.Add("" & i.ToString("X2"))
        Next

        'set default value
        cboHWRev.SelectedIndex = 0

        ' Marks the page if safety controls are already off when it loads.
        If (bSafetyControlsEnabled = False) Then
            ' GarnoBex  SML-381 Set Tile of the page if safety controls are disabled 
            Me.Text = "FW UPGRADE - WARNING: UNSAFE MODE ENABLED !!!"
            lblUnsafeMode.Visible = True
        End If

    End Sub

    ' GarnoBex  SML-381 Enable Disable safety controls 
    Private Sub chkFirmwareUpgradeUnsafeModeAbil_CheckedChanged(sender As Object, e As EventArgs) Handles chkFirmwareUpgradeUnsafeModeAbil.CheckedChanged
        ' Checking the box turns safety controls off and shows the unsafe label; unchecking it
        ' turns them back on and hides the label.
        If chkFirmwareUpgradeUnsafeModeAbil.Checked = True Then
            bSafetyControlsEnabled = False
            IndirectRefreshLabel(labelUpgradeProtocol, "UNSAFE MODE!!! FW UPG. Prot. " & firmwareUpgradeStepVerNumber, Color.Orange, True)
        Else
            bSafetyControlsEnabled = True
            IndirectRefreshLabel(labelUpgradeProtocol, "UNSAFE MODE!!! FW UPG. Prot. " & firmwareUpgradeStepVerNumber, Color.Orange, False)
        End If
    End Sub

    Private Sub cboHWRev_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboHWRev.SelectedIndexChanged
        ' Any change of selection removes the yellow mark set when a file preselected the
        ' revision.
        cboHWRev.BackColor = Color.White
    End Sub

    Private Sub cboHWRev_Click(sender As Object, e As EventArgs) Handles cboHWRev.Click
        ' Clicking also clears the mark, even without changing the value.
        cboHWRev.BackColor = Color.White
    End Sub

End Class
