' Checks the frames of a loaded program file, lets the user choose which valid devices to program,
' and runs a device UID discovery exchange. checkFrameList turns each file entry into a
' programStruct in programList and writes a report into lvwtMsgCheck. btnGoFilter_Click then moves
' only the error-free entries into AppoList and lists them as checkable rows in lvwtDevSelect,
' where the row index matches the AppoList index. The ReFill methods rebuild programList from the
' checked rows. The discovery thread runs off the UI thread and works through form-level state
' such as MessageWaiting, MessageReceivedCheckErrValue and timeoutCounter.
Imports System.Threading
Imports VALLATO.frmMainMDI
Imports System.Globalization

Partial Public Class frmProgSemplificata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates every frame in list, rebuilds programList with one programStruct per frame (valid
    ''' or not) and writes the check report into lvwtMsgCheck. Each frame gets a header, its error
    ''' phrase, a UID line if it is valid, and a blank line. After the loop, a four-line summary and
    ''' a blank line are inserted at the top, which pushes the frame entries down.
    ''' </summary>
    Private Sub checkFrameList(list As List(Of fileList), ByRef lists As List(Of programStruct))
        Dim counter, counterCorr As Integer
        Dim code As Integer
        Dim devCodeStr As String
        Dim devImageStr As String
        Dim checkErrValue As Integer
        Dim frameParameter As programStruct
        Dim listViewIndex As Integer
        Dim errStr As String
        Dim ValueLong As Long
        devCodeStr = ""
        devImageStr = ""
        ' Starts at -1 so the first pre-increment inserts at row 0.
        listViewIndex = -1
        lvwtMsgCheck.Items.Clear()
        programList.Clear()
        For Each frame As fileList In list
            counter += 1
            Dim frameList() As Byte
            ' The message is upper-cased before the byte conversion, so the same conversion is
            ' applied whatever letter case the file uses.
            frameList = convertAsciiBufferToByteBuffer(frame.aveBusProgramMessage.ToUpper.ToCharArray)
            ' check device Uids
            'UID Null
            If frame.aveBusDeviceUid = Nothing Then
                ' A missing UID becomes the marker "NP". That marker skips the range checks below,
                ' is printed without the 0x prefix, and keeps the frame out of UID programming.
                frame.aveBusDeviceUid = "NP"
            End If
            'Sub-index Null
            If frame.aveBusDeviceSubIndex = Nothing Then
                frame.aveBusDeviceSubIndex = 0
            End If
            frame.aveBusDeviceUid = frame.aveBusDeviceUid.ToUpper
            Dim uidStris() As Byte
            ' These bytes are stored as uidByteFormat for the frame.
            uidStris = convertAsciiBufferToByteBuffer(frame.aveBusDeviceUid.ToUpper.ToCharArray)
            ' Zero from chekMessage marks a good frame. The UID checks below can still overwrite
            ' it with 7 even when the message itself is fine.
            checkErrValue = chekMessage(frame.aveBusProgramMessage, frameList)

            ' The UID is checked only when the file supplied one.
            If frame.aveBusDeviceUid <> "NP" Then
                ' A leading minus is marked as error 7 before parsing, since the hex number style
                ' accepts no sign and the parse would reject it.
                If GetChar(frame.aveBusDeviceUid, 1) = "-" Then
                    checkErrValue = 7
                End If
                'If UID >65534 (FFFF) => errore
                If checkErrValue <> 7 Then
                    ' A failed parse or a negative value is forced to Long.MaxValue, so the single
                    ' range test below rejects it too. For example, "FFFE" gives 65534 and passes,
                    ' "FFFF" gives 65535 and sets 7, and "1G" fails to parse and sets 7.
                    If Not Long.TryParse(frame.aveBusDeviceUid, NumberStyles.HexNumber, CultureInfo.InvariantCulture, ValueLong) OrElse ValueLong < 0 Then
                        ValueLong = Long.MaxValue
                    End If
                    If ValueLong > 65534 Then
                        checkErrValue = 7
                    End If
                End If
            End If
            ' The phrase is chosen after all checks, so it also reflects a UID error.
            errStr = errorPhrase(checkErrValue)
            If checkErrValue = 0 Then
                counterCorr += 1
                ' The device type code is the big-endian value of message bytes 6 and 7; for
                ' example, bytes 0x00 and 0x28 give 40.
                code = frameList(6) * &H100 + frameList(7)
                progSemplifDBpnl = MyGlobalVariables.globalForm.modules.AveBus.qPannelli
                progSemplifViewPan = New DataView(progSemplifDBpnl)
                ' The code is matched against the panel table's decimal code column. The first
                ' matching row supplies the device type name and image name kept for this frame.
                progSemplifViewPan.RowFilter = "CodAVEBusDec = " & code
                devCodeStr = progSemplifViewPan.Item(0)("CodiceAVE") 'CodiceAVE
                devImageStr = progSemplifViewPan.Item(0)("Immagine")
                listViewIndex = listViewIndex + 1
                If globalForm.iLanguage = Language.ITALIANO Then
                    ' Codes 40 and 41 also show the sub-index, printed one-based, so a stored 0
                    ' reads "Sub 1".
                    If code = 40 Or code = 41 Then
                        lvwtMsgCheck.Items.Insert(listViewIndex, "ANALISI FRAME N. " & counter & ": " & virgoletta & frame.aveBusDeviceName.ToString & virgoletta & " (" & devCodeStr & " Sub " & (frame.aveBusDeviceSubIndex + 1) & ")")
                    Else
                        lvwtMsgCheck.Items.Insert(listViewIndex, "ANALISI FRAME N. " & counter & ": " & virgoletta & frame.aveBusDeviceName.ToString & virgoletta & " (" & devCodeStr & ")")
                    End If
                Else
                    If code = 40 Or code = 41 Then
                        lvwtMsgCheck.Items.Insert(listViewIndex, "CHEK FRAME N. " & counter & ": " & virgoletta & frame.aveBusDeviceName.ToString & virgoletta & " (" & devCodeStr & " Sub " & (frame.aveBusDeviceSubIndex + 1) & ")")
                    Else
                        lvwtMsgCheck.Items.Insert(listViewIndex, "CHEK FRAME N. " & counter & ": " & virgoletta & frame.aveBusDeviceName.ToString & virgoletta & " (" & devCodeStr & ")")
                    End If
                End If
                lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.Beige

                listViewIndex = listViewIndex + 1
                lvwtMsgCheck.Items.Insert(listViewIndex, errStr)
                lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.Lime
                ' check device Uids
                If frame.aveBusDeviceUid <> "NP" Then
                    ' A real UID is shown as 0x followed by its hex text, while NP is shown as is.
                    listViewIndex = listViewIndex + 1
                    lvwtMsgCheck.Items.Insert(listViewIndex, "UID= 0x" & frame.aveBusDeviceUid.ToUpper)
                    lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.DarkOrange

                Else
                    listViewIndex = listViewIndex + 1
                    lvwtMsgCheck.Items.Insert(listViewIndex, "UID= " & frame.aveBusDeviceUid.ToUpper)
                    lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.DarkOrange
                End If

            Else
                ' A frame with an error gets only the header and the red error phrase, with no
                ' device type or UID line.
                listViewIndex = listViewIndex + 1
                If globalForm.iLanguage = Language.ITALIANO Then
                    lvwtMsgCheck.Items.Insert(listViewIndex, "ANALISI FRAME N. " & counter & ": " & virgoletta & frame.aveBusDeviceName.ToString & virgoletta)
                Else
                    lvwtMsgCheck.Items.Insert(listViewIndex, "CHEK FRAME N. " & counter & ": " & virgoletta & frame.aveBusDeviceName.ToString & virgoletta)
                End If
                lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.Beige
                Console.WriteLine("")
                listViewIndex = listViewIndex + 1
                lvwtMsgCheck.Items.Insert(listViewIndex, errStr)
                lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.Red

            End If
            listViewIndex = listViewIndex + 1
            ' A blank row separates this frame's entries from the next frame.
            lvwtMsgCheck.Items.Insert(listViewIndex, "")

            ' Every frame, valid or not, is stored with its one-based position in the file and its
            ' error code, so btnGoFilter_Click can filter on errorCode.
            frameParameter.aveCode = code
            frameParameter.indexInFile = counter
            frameParameter.fileProgramFrame = frameList
            frameParameter.deviceDescription = frame.aveBusDeviceName.ToString
            frameParameter.errorCode = checkErrValue
            frameParameter.stringFrame = frame.aveBusProgramMessage.ToString
            frameParameter.deviceTypeName = devCodeStr
            frameParameter.deviceImageName = devImageStr
            frameParameter.uidStringFormat = frame.aveBusDeviceUid.ToUpper
            frameParameter.uidByteFormat = uidStris
            frameParameter.devSubIdx = frame.aveBusDeviceSubIndex
            programList.Add(frameParameter)
        Next

        ' Inserting at rows 0 to 3 places the summary above everything the loop wrote. The number
        ' of wrong frames is the total minus the correct ones.
        If globalForm.iLanguage = Language.ITALIANO Then
            listViewIndex = 0
            lvwtMsgCheck.Items.Insert(listViewIndex, "NOME FILE: " & virgoletta & plantName & virgoletta)
            lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.Beige
            listViewIndex = listViewIndex + 1
            lvwtMsgCheck.Items.Insert(listViewIndex, "FRAME TOTALI: " & counter)
            lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.DarkOrange
            listViewIndex = listViewIndex + 1
            lvwtMsgCheck.Items.Insert(listViewIndex, "FRAME CORRETTI: " & counterCorr)
            lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.DarkOrange
            listViewIndex = listViewIndex + 1
            lvwtMsgCheck.Items.Insert(listViewIndex, "FRAME ERRATI: " & (counter - counterCorr))
            lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.DarkOrange
        Else
            listViewIndex = 0
            lvwtMsgCheck.Items.Insert(listViewIndex, "FILE NAME: " & virgoletta & plantName & virgoletta)
            lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.Beige
            listViewIndex = listViewIndex + 1
            lvwtMsgCheck.Items.Insert(listViewIndex, "TOTAL FRAMES: " & counter)
            lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.DarkOrange
            listViewIndex = listViewIndex + 1
            lvwtMsgCheck.Items.Insert(listViewIndex, "FRAMES OK: " & counterCorr)
            lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.DarkOrange
            listViewIndex = listViewIndex + 1
            lvwtMsgCheck.Items.Insert(listViewIndex, "FRAMES WRONG: " & (counter - counterCorr))
            lvwtMsgCheck.Items.Item(listViewIndex).ForeColor = Color.DarkOrange
        End If
        listViewIndex = listViewIndex + 1
        lvwtMsgCheck.Items.Insert(listViewIndex, "")
    End Sub
    ''' <summary>
    ''' Sends the UID discovery frame, then waits until no reply has been flagged for long enough,
    ''' and marks the scan finished. This runs on a worker thread, so button changes go through
    ''' globalForm.Invoke.
    ''' </summary>
    Private Sub _threadDeviceDiscovery()

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' 1) prepare and send UID discovery-management frame
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        aveBusUIDMngmReadToSendByteBuf = buildUIDMngmReadFrame()
        ' Each byte of the built frame is bit-inverted in place before writing; for example, 0x0F
        ' becomes 0xF0.
        For index = 0 To aveBusUIDMngmReadToSendByteBuf.Length - 1
            aveBusUIDMngmReadToSendByteBuf(index) = Not aveBusUIDMngmReadToSendByteBuf(index)
        Next
        globalForm.BRALANOR232_Write(aveBusUIDMngmReadToSendByteBuf, 0, aveBusUIDMngmReadToSendByteBuf.Length, False, False)
        ' Set to -1 so the pre-increment after the wait writes row 0.
        listDeviceDiscoveryIndex = -1

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' wait a response to UID discovery-management frame
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Do While True

            MessageWaiting = True
            ' A value of 1 resets the timeout, so each flagged reply extends the wait. The loop
            ' ends only after more than timerOverflow*2 consecutive passes with no such flag.
            If MessageReceivedCheckErrValue = 1 Then
                MessageReceivedCheckErrValue = 0
                timeoutCounter = 0
            End If
            timeoutCounter = timeoutCounter + 1
            If timeoutCounter > (timerOverflow * 2) Then
                timeoutCounter = 0
                Exit Do
            End If
            ' Each pass sleeps sleepTime/2, so the quiet period is about timerOverflow*sleepTime.
            ' For example, with timerOverflow 10 and sleepTime 100, that is 21 passes of 50 ms,
            ' about 1 s.
            Thread.Sleep(sleepTime / 2)
            ' If globalForm.progSemplificata is Nothing, the thread returns at once and skips the
            ' finish line and the state resets below.
            If globalForm.progSemplificata Is Nothing Then
                Exit Sub
            End If
        Loop
        listDeviceDiscoveryIndex = listDeviceDiscoveryIndex + 1
        IndirectRefreshListView(lvwDeviceDiscovery, listDeviceDiscoveryIndex, Trim(Now.ToString) & " SCANNING  FINISH", Color.DarkOrange)
        ' The buttons are shown through Invoke because this code runs on the worker thread.
        globalForm.Invoke(Sub()
        btnEndDeviceDiscovery.Visible = True
        btnSaveLogDeviceDiscovery.Visible = True
                          End Sub)
        ' The shared wait state is cleared, and deviceUidDiscoveryActive is set False, only after
        ' the finish line and buttons are shown.
        MessageReceivedCheckErrValue = 0
        timeoutCounter = 0
        MessageWaiting = False
        listDeviceDiscoveryIndex = 0
        deviceUidDiscoveryActive = False
    End Sub
    ''' <summary>
    ''' Moves to device selection: keeps in AppoList only the frames whose errorCode equals
    ''' progSemplifErrore.ok, empties programList, and fills lvwtDevSelect with one checked row per
    ''' kept frame.
    ''' </summary>
    Private Sub btnGoFilter_Click(sender As Object, e As EventArgs) Handles btnGoFilter.Click
        Dim i As Integer
        Dim k As Integer
        Dim frameParameter As programStruct
        If globalForm.iLanguage = Language.ITALIANO Then
            lblSubTitleOpsType.Text = "Selezione dispositivi da programmare"
        Else
            lblSubTitleOpsType.Text = "Selection of devices to program"
        End If
        ' itm(0) is left empty, so the item text column is blank and columns 1 to 3 hold the
        ' description, type name and UID text.
        Dim itm(3) As String
        Dim lvi As ListViewItem
        AppoList.Clear()
        For i = 0 To programList.Count - 1
            frameParameter = programList(i)
            If frameParameter.errorCode = progSemplifErrore.ok = True Then
                AppoList.Add(frameParameter)
            End If
        Next
        programList.Clear()
        lvwtDevSelect.Items.Clear()
        ' Rows are added in AppoList order, so row k matches AppoList(k). ItemChecked, the ReFill
        ' methods and Select/Deselect All all rely on this.
        For k = 0 To AppoList.Count - 1
            itm(1) = AppoList.Item(k).deviceDescription
            itm(2) = AppoList.Item(k).deviceTypeName
            itm(3) = AppoList.Item(k).uidStringFormat
            lvi = New ListViewItem(itm)
            lvwtDevSelect.Items.Add(lvi)
            lvwtDevSelect.Items.Item(k).Checked = True
        Next
        ' Turns on the live count in lvwtDevSelect_ItemChecked. The label below is set directly
        ' for the initial all-checked state.
        checkCounterAbil = True
        If globalForm.iLanguage = Language.ITALIANO Then
            lblDevSelected.Text = "Dispositivi selezionati: " & AppoList.Count
        Else
            lblDevSelected.Text = "Device selected: " & AppoList.Count
        End If
        lblDevSelected.Visible = True
        btnGoProgramPage.Visible = True
        lvwtDevSelect.Visible = True
        lvwtMsgCheck.Visible = False
        btnGoFilter.Visible = False
        btnPrgStart.Visible = True
        btnPrgUidStart.Visible = True
        lblSelAll.Visible = True
        btnSelAll.Visible = True
        lblDeselAll.Visible = True
        btnDeselAll.Visible = True
    End Sub
    ''' <summary>
    ''' Recounts the checked rows over the AppoList range on each change and shows the program-page
    ''' button only while at least one row is checked. Does nothing until checkCounterAbil is True.
    ''' </summary>
    Private Sub lvwtDevSelect_ItemChecked(sender As Object, e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvwtDevSelect.ItemChecked
        Dim j As Integer
        j = 0
        If checkCounterAbil = True Then
            For i = 0 To AppoList.Count - 1
                If lvwtDevSelect.Items.Item(i).Checked = True Then
                    j = j + 1
                End If
            Next
            If globalForm.iLanguage = Language.ITALIANO Then
                lblDevSelected.Text = "Dispositivi selezionati: " & j
            Else
                lblDevSelected.Text = "Device selected: " & j
            End If
            If j > 0 Then
                btnGoProgramPage.Visible = True
            Else
                btnGoProgramPage.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the selection controls and shows the programming panels, without touching programList
    ''' or AppoList.
    ''' </summary>
    Private Sub btnGoProgramList_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        lblSelAll.Visible = False
        btnSelAll.Visible = False
        lblDeselAll.Visible = False
        btnDeselAll.Visible = False

        lblProgSemplifProgramPageTitle.ForeColor = Color.Beige
        pnlProgramPalette.Visible = True
        pnlPrgSemplif.Visible = True
        lvwtDevSelect.Visible = False
        btnGoProgramPage.Visible = False
    End Sub

    ''' <summary>
    ''' Copies the checked AppoList entries into programList in row order, then clears AppoList. A
    ''' later call therefore copies nothing until AppoList is filled again.
    ''' </summary>
    Private Sub ReFillParametersProgramList()
        Dim i As Integer
        Dim frameParameter As programStruct
        programList.Clear()
        For i = 0 To AppoList.Count - 1
            If lvwtDevSelect.Items.Item(i).Checked = True Then
                frameParameter = AppoList.Item(i)
                programList.Add(frameParameter)
            End If
        Next
        AppoList.Clear()
    End Sub
    ''' <summary>
    ''' Builds programList from the checked entries that have a UID, keeping only the first entry
    ''' for each UID string. For example, checked UIDs 1A, NP, 1A, 2B give programList 1A (first
    ''' row), 2B. AppoList is left intact.
    ''' </summary>
    Private Sub ReFillUIDProgramList()
        Dim flag As Boolean
        Dim i As Integer
        Dim frameParameter As programStruct
        Dim frameParameterApp As programStruct
        programList.Clear()
        flag = False
        For i = 0 To AppoList.Count - 1
            If lvwtDevSelect.Items.Item(i).Checked = True And AppoList.Item(i).uidStringFormat <> "NP" Then
                ' The first qualifying entry is added without a search. Later ones are compared
                ' against every UID already collected.
                If programList.Count > 0 Then
                    For Each Item As programStruct In programList
                        If Item.uidStringFormat = AppoList.Item(i).uidStringFormat Then
                            flag = True
                            Exit For
                        End If
                    Next
                    If Not flag Then
                        frameParameter = AppoList.Item(i)
                        programList.Add(frameParameter)
                    End If
                    ' The duplicate flag is reset for the next row.
                    flag = False
                Else
                    frameParameterApp = AppoList.Item(i)
                    programList.Add(frameParameterApp)
                End If

            End If
        Next
    End Sub
    ''' <summary>
    ''' Opens the programming page. btnPrgStart is enabled, while the UID buttons are enabled only
    ''' if some checked row has a UID other than NP. Loading, filtering and selection controls are
    ''' disabled, and left/right navigation is enabled.
    ''' </summary>
    Private Sub btnGoProgramPalette_Click(sender As Object, e As EventArgs) Handles btnGoProgramPage.Click
        Dim flagBtn As Boolean
        Dim prgThread As Thread
        Dim j As Integer
        Dim frameParameter As programStruct
        flagBtn = True
        If flagBtn = True Then
            btnPrgUidStart.Enabled = False
            btnPrgAllStart.Enabled = False
            btnPrgStart.Enabled = True
            ' The scan stops at the first checked row with a UID, since one is enough to enable
            ' the UID buttons.
            For j = 0 To AppoList.Count - 1
                If lvwtDevSelect.Items.Item(j).Checked = True And AppoList.Item(j).uidStringFormat <> "NP" Then
                    btnPrgUidStart.Enabled = True
                    btnPrgAllStart.Enabled = True
                    Exit For
                End If
            Next
            lblProgSemplifProgramPageTitle.ForeColor = Color.Beige
            pnlProgramPalette.Visible = True
            lblSelAll.Visible = False
            btnSelAll.Visible = False
            lblDeselAll.Visible = False
            btnDeselAll.Visible = False
            pnlPrgSemplif.Visible = True
            lvwtDevSelect.Visible = False
            lblDevSelected.Visible = False
            btnGoProgramPage.Visible = False
            btnGoFilter.Visible = False
            btnLoadFromSupervisor.Enabled = False
            btnLoadPrgFile.Enabled = False
            btnGoFilter.Enabled = False
            btnSelAll.Enabled = False
            btnDeselAll.Enabled = False
            btnGoProgramPage.Enabled = False
            btnLeft.Enabled = True
            btnRight.Enabled = True

        Else

            ''''''''''''''''''''''''''''''''''''''''''''
            ' 1) aggiornamento dell elenco programmi
            ''''''''''''''''''''''''''''''''''''''''''
            If frmMainMDI.connectType <> 0 Then
                btnLeft.Enabled = True
                btnRight.Enabled = True

                btnLoadFromSupervisor.Enabled = False
                btnLoadPrgFile.Enabled = False
                btnGoFilter.Enabled = False
                btnSelAll.Enabled = False
                btnDeselAll.Enabled = False
                btnGoProgramPage.Enabled = False
                btnGoProgramPage.Visible = False

                If globalForm.iLanguage = Language.ITALIANO Then
                    lblSubTitleOpsType.Text = "Importazione ed analisi del file"
                Else
                    lblSubTitleOpsType.Text = "Upload and file analysis"
                End If
                lblSelAll.Visible = False
                btnSelAll.Visible = False
                lblDeselAll.Visible = False
                btnDeselAll.Visible = False
                lblDevSelected.Visible = False
                uidConfActive = False
                pnlPrgSemplif.Visible = True
                pnlProgramPalette.Visible = False
                ReFillParametersProgramList()

                ''''''''''''''''''''''''''''''''''''''''''''
                '' color recovery of colors from exception process
                ''''''''''''''''''''''''''''''''''''''''''''
                lblProgSemplifTitleReport.ForeColor = Color.DarkOrange
                lblProgSemplifProgramPageTitle.ForeColor = Color.DarkOrange
                lblProgSemplifTitleProg.ForeColor = Color.DarkOrange
                prgThread = New Thread(AddressOf _threadProgrammazioneSemplificata)
                prgThread.Start()
            Else
                frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(501, 255), frmMainMDI.getLanguageText(502, 255) & " " & frmMainMDI.getLanguageText(503, 255) & " " & frmMainMDI.getLanguageText(504, 255), My.Resources.iTools, False, False)

            End If

        End If
    End Sub
    ''' <summary>
    ''' Checking each row raises lvwtDevSelect_ItemChecked, so the selected count follows every row
    ''' that changes.
    ''' </summary>
    Private Sub btnSelAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelAll.Click
        Dim i As Integer

        For i = 0 To AppoList.Count - 1
            lvwtDevSelect.Items.Item(i).Checked = True
        Next

    End Sub

    ''' <summary>
    ''' Unchecking all rows brings the count to zero through lvwtDevSelect_ItemChecked, which also
    ''' hides the program-page button.
    ''' </summary>
    Private Sub btnDeselAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeselAll.Click
        Dim i As Integer

        For i = 0 To AppoList.Count - 1
            lvwtDevSelect.Items.Item(i).Checked = False
        Next
    End Sub
End Class
