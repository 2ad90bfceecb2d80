' Runs one programming pass over every entry of programList on a worker thread, exchanging frames
' with each device over the serial link and mirroring progress in the window. For each entry it
' picks a phase from the UID state: phases 1 and 4 wait for the device's program button, and phase
' 3 sends a GO PROGRAM frame and waits for stored data. It then builds and sends the program or
' UID frame and waits for an acknowledge (phases 2 and 5). It coordinates through shared fields it
' polls while sleeping, chiefly MessageReceivedCheckErrValue, btnRightPressed, btnLeftPressed,
' autoRetry and the received buffers, and a retry steps the For index back so the same entry runs
' again. At the end it builds a report from the details log and waits for OK and End, then either
' resets the window or starts itself again on a new thread.
Imports System.IO
Imports LibScralb.PhysicalLayer
Imports System.Runtime.InteropServices
Imports System.Resources

Partial Public Class frmProgSemplificata
    Inherits System.Windows.Forms.Form

#Region "Programmazione semplificata"

    ''' <summary>
    ''' Blocks in Sleep loops while it waits for button flags and replies, and reaches the controls
    ''' only through globalForm.Invoke and the IndirectRefresh helpers, so it is started on its own
    ''' thread, as its own last step shows. Most waits stop the whole method at once when
    ''' globalForm.progSemplificata becomes Nothing.
    ''' </summary>
    Public Sub _threadProgrammazioneSemplificata()
        Dim messaggioKo As String
        Dim indexP As Integer
        Dim progressPerc As Integer
        Dim nErrori As Integer = 0
        ' Despite its name, this is incremented once for each entry whose run ended in a skip,
        ' whether by the user or by exhausted automatic retries; the report uses it as the count
        ' of devices not programmed by choice.
        Dim nDeviceProgrammedFullOk As Integer
        Dim errore As errorStruct
        Dim najack As Integer
        ' These character buffers are printable copies of the outgoing frames, used only for the
        ' log lines; the byte buffers are what actually goes on the line.
        Dim aveBusGoProgramMessageToSendAsciiBuf() As Char
        Dim aveBusProgramMessageToSendAsciiBuf() As Char
        Dim messageMultimm() As Byte
        Dim indexR As Integer
        ' Both hold a two-byte UID as an integer, with the high byte first.
        Dim uidNumberToSend As Integer
        Dim uidNumberReceived As Integer
        Dim provPrgDet As String
        Dim detColor As Color
        Dim msgTentatividiLettura As Integer
        ' This is the reply value the acknowledge wait accepts as success;
        ' MessageReceivedCheckErrValue must reach it before the timeout.
        Dim msgAckAtteso As Integer

        ' Both indexes start at -1 because every log write first increments and then writes at the
        ' new index, so the first row lands at 0 and later rows follow in order without gaps.
        listDetailsIndex = -1
        indexR = -1
        progressPerc = 0
        nErrori = 0
        nDeviceProgrammedFullOk = 0
        messaggioKo = ""

        ' This runs on a worker thread: what it sets on the window is handed to the window's thread.
        globalForm.Invoke(Sub()
        ' Enables the arrow buttons that serve as the Skip and Retry answers, and disables the
        ' file and supervisor loading buttons while the pass runs.
        btnRight.Enabled = True
        btnLeft.Enabled = True
        btnLoadPrgFile.Enabled = False
        btnLoadFromSupervisor.Enabled = False
        ' Clears the details log so that listDetailsIndex, reset to -1 above, matches the list's
        ' row positions.
        lvwPrgSemplifDetails.Items.Clear()
                          End Sub)

        ' The upper bound is evaluated once, at loop entry. A retry decrements indexP inside the
        ' body and Next adds one back, so the same entry runs again: a retry at indexP = 3 sets it
        ' to 2, and Next returns it to 3.
        For indexP = 0 To programList.Count - 1

            ' Every later step reads actualMessageStruct, including the build helpers, the log
            ' texts and the error record, so it has to be loaded first.
            actualMessageStruct = programList.Item(indexP) 'carico i dati del mesaggio attuale

            ' Reads the previous iteration's outcome flags before they are cleared below. After a
            ' timeout, a refused UID or a bad stored-data reply, the per-device header and status
            ' are not drawn again, so a retried entry keeps its first header in the log.
            If (ackTimeout = False And uidConfRefused = False And storedDataFromGoProgramReceivedIncorrect = False) Then
                ' The whole header block, IndirectRefresh calls included, runs synchronously on
                ' the window's thread; the worker resumes only after it returns.
                globalForm.Invoke(Sub()
                txtPrgGuidataTop.ForeColor = Color.Beige
                txtPrgGuidataTop.ForeColor = Color.Beige
                btnRight.ForeColor = Color.Beige
                btnRight.Visible = False
                btnLeft.Visible = False
                ' A globalForm.iLanguage of 1 selects the Italian texts and any other value
                ' selects English; every message below repeats the same test.
                If (globalForm.iLanguage = 1) Then
                    txtPrgGuidataTop.Text = "Analisi del messaggio"
                Else
                    txtPrgGuidataTop.Text = "Message checking"
                End If


                txtPrgGuidataTop.Visible = True
                btnSaveLog.Visible = False
                If (globalForm.iLanguage = 1) Then
                    ' The position shown is one-based: indexP 0 of a 5-entry list prints 1 of 5.
                    txtPrgStatus.Text = CStr(indexP + 1) & " di " & CStr(programList.Count) & " in esecuzione"
                Else
                    txtPrgStatus.Text = CStr(indexP + 1) & " of " & CStr(programList.Count) & " in esecution"
                End If

                ' The header row shows the entry's indexInFile, which is its number in the file
                ' rather than its position indexP in programList.
                listDetailsIndex += 1

                If (globalForm.iLanguage = 1) Then
                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "PROGRAMMAZIONE DISPOSITIVO N. " & CStr(actualMessageStruct.indexInFile) & ": " & virgoletta & actualMessageStruct.deviceDescription & virgoletta, Color.Beige)
                Else
                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "PROGRAMMING DEVICE N. " & CStr(actualMessageStruct.indexInFile) & ": " & virgoletta & actualMessageStruct.deviceDescription & virgoletta, Color.Beige)
                End If

                listDetailsIndex += 1
                ' errorPhrase turns the entry's errorCode into the log text. A positive code is
                ' logged in red and any other code in lime, and any code other than 0 later sends
                ' the entry to the error branch instead of the bus exchange.
                messaggioKo = errorPhrase(actualMessageStruct.errorCode)

                If actualMessageStruct.errorCode > 0 Then
                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) & ": " & messaggioKo, Color.Red)
                Else
                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) & ": " & messaggioKo, Color.Lime)
                End If
                ' Preloads the send buffer with the frame stored in the file; phases 1, 3 and 4
                ' later replace it with a frame built from the device's reply.
                aveBusProgramMessageToSendByteBuf = actualMessageStruct.fileProgramFrame

                IndirectRefreshPicture(pboxImagePrgGuidata, True, actualMessageStruct.deviceImageName)

                If (globalForm.iLanguage = 1) Then
                    ' The title depends on uidConfActive, for UID assignment, and on
                    ' singleProgFlag, for single-device mode, while the subtitle and type lines
                    ' come from the entry.
                    If (uidConfActive = True) Then
                        lblProgSemplifTitleProg.Text = "Configurazione UID univoci da EasyConfig"
                        ' The title is set directly while the sub-labels go through
                        ' IndirectRefreshLabel; both are safe to touch here because the block runs
                        ' inside Invoke.
                        IndirectRefreshLabel(lblProgSemplifSubTitleProg, "Assegnazione UID a dispositivo" & virgoletta & actualMessageStruct.deviceDescription & virgoletta, Color.Beige, True)

                        IndirectRefreshLabel(lblProgSemplifSubTitleTypeProg, "(Tipo: " & actualMessageStruct.deviceTypeName & ")", Color.DarkOrange, True)
                    Else
                        If (singleProgFlag = False) Then
                            lblProgSemplifTitleProg.Text = "Programmazione semplificata da EasyConfig"
                        Else
                            lblProgSemplifTitleProg.Text = "Programmazione singolo dispositivo"
                        End If


                        IndirectRefreshLabel(lblProgSemplifSubTitleProg, virgoletta & actualMessageStruct.deviceDescription & virgoletta & " in programmazione ", Color.Beige, True)

                        IndirectRefreshLabel(lblProgSemplifSubTitleTypeProg, "(Tipo: " & actualMessageStruct.deviceTypeName & ")", Color.DarkOrange, True)
                    End If
                Else
                    If (uidConfActive = True) Then
                        lblProgSemplifTitleProg.Text = "Univocal UID configuration from EasyConfig"
                        IndirectRefreshLabel(lblProgSemplifSubTitleProg, "Device UID assigment" & virgoletta & actualMessageStruct.deviceDescription & virgoletta, Color.Beige, True)

                        IndirectRefreshLabel(lblProgSemplifSubTitleTypeProg, "(Type: " & actualMessageStruct.deviceTypeName & ")", Color.DarkOrange, True)
                    Else
                        If (singleProgFlag = False) Then
                            lblProgSemplifTitleProg.Text = "Devices programming from EasyConfig"
                        Else
                            lblProgSemplifTitleProg.Text = "Single device programming"
                        End If


                        IndirectRefreshLabel(lblProgSemplifSubTitleProg, virgoletta & actualMessageStruct.deviceDescription & virgoletta & " in programming ", Color.Beige, True)

                        IndirectRefreshLabel(lblProgSemplifSubTitleTypeProg, "(Type: " & actualMessageStruct.deviceTypeName & ")", Color.DarkOrange, True)
                    End If
                End If
                                  End Sub)

            End If
            ackTimeout = False
            storedDataFromGoProgramReceivedIncorrect = False
            uidConfRefused = False


            '1 *******************************************************************************************************'ASSEGNO UID AL DISPOSITIVO *************************************************
            If actualMessageStruct.errorCode = 0 Then

                ' Chooses a button-press phase. Without UID assignment, an entry whose
                ' uidStringFormat is "NP" uses phase 1; with UID assignment, an entry that has a
                ' UID uses phase 4 and later gets a UID write.
                If (uidConfActive = False And actualMessageStruct.uidStringFormat = "NP") Or (uidConfActive = True And actualMessageStruct.uidStringFormat <> "NP") Then

                    ' Inside the outer test exactly one of these two conditions holds, so the
                    ' phase is set once.
                    If (uidConfActive = False And actualMessageStruct.uidStringFormat = "NP") Then
                        faseDiProgrammazione = 1
                    End If
                    If (uidConfActive = True And actualMessageStruct.uidStringFormat <> "NP") Then
                        faseDiProgrammazione = 4
                    End If

                    ' Only the button-press phases log this request; phase 3 logs its GO PROGRAM
                    ' frame instead.
                    listDetailsIndex += 1
                    If (globalForm.iLanguage = 1) Then
                        IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Richiesta pressione pulsante di programmazione su dispositivo: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta), Color.DarkOrange)
                    Else
                        IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Request to press programm button on device in programming: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta), Color.DarkOrange)
                    End If

                    If (globalForm.iLanguage = 1) Then
                        If (uidConfActive = True) Then
                            ' The two flags after the button texts follow the texts shown: False,
                            ' True when only a right text is given, True, True with both, and
                            ' False, False with none. UID assignment adds the new UID as a second
                            ' line in gold.
                            setPnlPrgLayout("Premere pulsante di programmazione su dispositivo: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta, "Nuovo UID assegnato al dispositivo: " & actualMessageStruct.uidStringFormat, "Salta", "", False, True, Color.Gold)
                        End If
                        If (uidConfActive = False) Then
                            ' Without UID assignment there is no second line and the panel stays
                            ' beige.
                            setPnlPrgLayout("Premere pulsante di programmazione su dispositivo: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta, "", "Salta", "", False, True, Color.Beige)
                        End If
                    Else
                        If (uidConfActive = True) Then
                            setPnlPrgLayout("Press program button on device: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta, "New device UID assigned value:  " & actualMessageStruct.uidStringFormat, "Skip", "", False, True, Color.Gold)
                        End If
                        If (uidConfActive = False) Then
                            setPnlPrgLayout("Press program button on device: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta, "", "Skip", "", False, True, Color.Beige)
                        End If
                    End If

                End If

                ' Phase 3 handles a device that already has a UID when no UID assignment is
                ' running: the device is asked for its stored data with a GO PROGRAM frame rather
                ' than by waiting for its button.
                If actualMessageStruct.uidStringFormat <> "NP" And uidConfActive = False Then
                    faseDiProgrammazione = 3
                    If (globalForm.iLanguage = 1) Then
                        ' This panel has no button texts, and phase 3's wait below never looks at
                        ' the buttons; it ends only on a reply, a bad reply, a timeout or the form
                        ' reference becoming Nothing.
                        setPnlPrgLayout("Invio richiesta dati di programmazione memorizzati nel dispositivo: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta, "", "", "", False, False, Color.Beige)
                    Else
                        setPnlPrgLayout("Request stored data in the device: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta, "", "", "", False, False, Color.Beige)
                    End If

                    ' najack defaults to 0. Only aveCode 1060 or 1061, which sets it to 1, and
                    ' aveCode 40 or 41, which uses a sub-index, change it before it goes into
                    ' buildGoProgramFrame.
                    najack = 0

                    If (actualMessageStruct.aveCode = 1060) Or (actualMessageStruct.aveCode = 1061) Then
                        najack = 1
                    End If
                    If (actualMessageStruct.aveCode = 40) Or (actualMessageStruct.aveCode = 41) Then
                        If singleProgFlag = False Then
                            najack = actualMessageStruct.devSubIdx
                        Else
                            ' In single-device mode the sub-index is the details form's txbSubIdx
                            ' value minus one; otherwise it is the entry's devSubIdx.
                            najack = globalForm.details.txbSubIdx.Value - 1
                        End If
                    End If

                    ' buildGoProgramFrame combines the file frame, the entry's UID bytes and
                    ' najack; its result is logged and then sent.
                    aveBusGoProgramMessageToSendByteBuf = buildGoProgramFrame(actualMessageStruct.fileProgramFrame, actualMessageStruct.uidByteFormat, najack)

                    ' The buffer is sized for two characters per byte: a 10-byte frame gets
                    ' indices 0 to 19.
                    ReDim aveBusGoProgramMessageToSendAsciiBuf((aveBusGoProgramMessageToSendByteBuf.Length * 2) - 1)

                    ' The conversion runs before the in-place inversion below, so the log shows
                    ' the frame as built and not as sent.
                    convertAveBusByteToAveBusAscii(aveBusGoProgramMessageToSendByteBuf, aveBusGoProgramMessageToSendAsciiBuf)

                    listDetailsIndex += 1

                    If (globalForm.iLanguage = 1) Then
                        IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) & ": " & "Invio frame di GO PROGRAM (CT=0X43) a dispositivo " & virgoletta & actualMessageStruct.deviceDescription & virgoletta & " avente UID 0x" & actualMessageStruct.uidStringFormat & ": " & AveBusASCIIFrameToPrint(aveBusGoProgramMessageToSendAsciiBuf), Color.DarkOrange)
                    Else
                        IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) & ": " & "Send  GO PROGRAM frame (CT=0X43) to the device: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta & " with UID 0x" & actualMessageStruct.uidStringFormat & ": " & AveBusASCIIFrameToPrint(aveBusGoProgramMessageToSendAsciiBuf), Color.DarkOrange)
                    End If

                    ' Each byte is replaced in place by its bitwise complement, for example &H0F
                    ' becomes &HF0, so from here on this buffer holds the inverted form.
                    For aK = 0 To aveBusGoProgramMessageToSendByteBuf.Length - 1
                        aveBusGoProgramMessageToSendByteBuf(aK) = Not aveBusGoProgramMessageToSendByteBuf(aK)
                    Next

                    ' Writes the whole inverted buffer from offset 0. No reply is awaited here;
                    ' the shared wait loop below collects it.
                    globalForm.BRALANOR232_Write(aveBusGoProgramMessageToSendByteBuf, 0, aveBusGoProgramMessageToSendByteBuf.Length, False, False)

                End If

                msgTentatividiLettura = 20
                ' This wait is shared by phases 1, 3 and 4. It ends normally when
                ' MessageReceivedCheckErrValue reaches 1, a value this method never writes, so
                ' that exit needs the value to change while the loop sleeps. MessageWaiting stays
                ' True for the whole wait.
                While MessageReceivedCheckErrValue <> 1
                    MessageWaiting = True

                    ' Phases 1 and 4 have no timeout: they wait only for a reply, a skip press or
                    ' the form reference becoming Nothing.
                    If (faseDiProgrammazione = 1 Or faseDiProgrammazione = 4) Then
                        ' In phases 1 and 4, a right press that comes with value 4 clears the
                        ' value and shows the prompt again. A right press with any other value
                        ' leaves the loop as a skip.
                        If (btnRightPressed = True And MessageReceivedCheckErrValue = 4) Then
                            btnRightPressed = False
                            MessageReceivedCheckErrValue = 0

                            If (globalForm.iLanguage = 1) Then
                                setPnlPrgLayout("Premere pulsante di programmazione su dispositivo: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta, "", "Salta", "", False, True, Color.Beige)
                            Else
                                setPnlPrgLayout("Press program button on device: " & virgoletta & actualMessageStruct.deviceDescription & virgoletta, "", "Skip", "", False, True, Color.Beige)
                            End If
                        End If
                        If (btnRightPressed = True And MessageReceivedCheckErrValue <> 4) Then
                            Exit While
                        End If
                    End If

                    ' Only phase 3 times out. It counts one tick per pass, so the limit is roughly
                    ' sleepTime × timerOverflow milliseconds: with sleepTime 20 and timerOverflow
                    ' 250 that is 5 s, the same figure the log prints below.
                    If (faseDiProgrammazione = 3) Then
                        timeoutCounter = timeoutCounter + 1

                        If (timeoutCounter > timerOverflow) Then

                            timeoutCounter = 0
                            ackTimeout = True
                            Exit While
                        End If

                        ' In phase 3 a reply value of 4 marks the stored-data reply as wrong; the
                        ' loop sleeps once more and then leaves with
                        ' storedDataFromGoProgramReceivedIncorrect set.
                        If MessageReceivedCheckErrValue = 4 Then
                            storedDataFromGoProgramReceivedIncorrect = True
                            System.Threading.Thread.Sleep(sleepTime)
                            Exit While
                        End If
                    End If

                    ' When globalForm.progSemplificata becomes Nothing the whole method returns at
                    ' once, leaving the remaining entries, the report and the reset steps undone.
                    If (globalForm.progSemplificata Is Nothing) Then
                        Exit Sub
                    End If

                    ' This one sleep per pass sets both the polling rate and, in phase 3, the unit
                    ' of the timeout.
                    System.Threading.Thread.Sleep(sleepTime)
                End While
                ' Both are reset whatever ended the wait, so the acknowledge wait later counts
                ' from zero.
                timeoutCounter = 0
                MessageWaiting = False


                'GESTIONE TIMEOUT e decisione invio nuovo frame  da phase 3
                If (faseDiProgrammazione = 3 And (ackTimeout = True Or storedDataFromGoProgramReceivedIncorrect = True)) Then

                    ' The error panel with Skip and Retry appears only in manual mode. With
                    ' autoRetry on, the timeout is still logged, but no prompt waits for a button.
                    If (ackTimeout = True) Then
                        If (autoRetry = False) Then
                            If (globalForm.iLanguage = 1) Then
                                setPnlPrgLayout("Errore di timeOut ! ", "Frame di STORED DATA non ricevuto da dispositivo", "Salta", "Riprova", True, True, Color.Red)
                            Else
                                setPnlPrgLayout("TimeOut error! ", "STORED DATA frame not received by device", "Skyp", "Retry", True, True, Color.Red)
                            End If
                        End If

                        ' The timeout row is written in both modes, so each automatic retry still
                        ' leaves one row in the log.
                        listDetailsIndex += 1

                        If (globalForm.iLanguage = 1) Then
                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) + ": Errore di timeOut " + CStr(((sleepTime * timerOverflow) / 1000)) + " s ! Frame di STORED DATA non ricevuto da dispositivo ", Color.Red)
                        Else
                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) + ": TimeOut error " + CStr(((sleepTime * timerOverflow) / 1000)) + " s ! STORED DATA frame not received by device  ", Color.Red)
                        End If

                    End If

                    ' Blocks until the user answers Skip (right) or Retry (left); with autoRetry
                    ' on it falls through at once.
                    While (btnRightPressed = False And btnLeftPressed = False And autoRetry = False)
                        If (globalForm.progSemplificata Is Nothing) Then
                            Exit Sub
                        End If

                        System.Threading.Thread.Sleep(5)
                    End While

                    ' For a bad stored-data reply, a right press from the first wait is discarded
                    ' and the Retry or Skip question is shown and waited for again.
                    If (storedDataFromGoProgramReceivedIncorrect = True) Then
                        btnRightPressed = False
                        If (globalForm.iLanguage = 1) Then
                            setPnlPrgLayout("Ritentare la programmazione del dispositivo?", "", "Salta", "Riprova", True, True, Color.Beige)
                        Else
                            setPnlPrgLayout("Retry devices programming?", "", "Skyp", "Retry", True, True, Color.Beige)
                        End If
                        While (btnRightPressed = False And btnLeftPressed = False And autoRetry = False)
                            If (globalForm.progSemplificata Is Nothing) Then
                                Exit Sub
                            End If

                            System.Threading.Thread.Sleep(5)
                        End While
                    End If

                    ' On the retry path, stepping indexP back makes Next reprocess the same entry
                    ' from its start, resending GO PROGRAM. With autoRetryMaxAttemp 3, the first
                    ' three failures retry; the fourth leaves the counter at 4, which the skip
                    ' test below catches.
                    If btnLeftPressed = True Or autoRetry = True Then
                        If autoRetry = True Then
                            autoRetryAttemptCounterPh3 += 1
                            If autoRetryAttemptCounterPh3 <= autoRetryMaxAttemp Then
                                indexP = indexP - 1
                            End If
                        Else
                            ' The left flag is consumed here so the next wait does not see a stale
                            ' Retry.
                            indexP = indexP - 1
                            btnLeftPressed = False
                        End If
                    End If

                    ' On the skip path, taken by the user or after exhausted retries, the counter
                    ' and both error flags are cleared, so at the end of the iteration the entry
                    ' counts as skipped.
                    If (btnRightPressed = True Or autoRetryAttemptCounterPh3 > autoRetryMaxAttemp) Then
                        autoRetryAttemptCounterPh3 = 0
                        btnRightPressed = False
                        ackTimeout = False
                        storedDataFromGoProgramReceivedIncorrect = False
                        listDetailsIndex += 1

                        If (globalForm.iLanguage = 1) Then
                            If autoRetry = False Then
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Programmazione dispositivo interrotta da utente "), Color.Yellow)
                            Else
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Programmazione dispositivo interrotta da sistema per superamento tentativi "), Color.Yellow)
                            End If
                            listDetailsIndex += 1
                            ' A blank row separates this entry's block from the next one in the
                            ' details log.
                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Yellow)
                        Else
                            If (autoRetry = False) Then
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Device programming skipped by user  "), Color.Yellow)
                            Else
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Device programming automatic skipped cause  maximum number of attempts reached"), Color.Yellow)
                            End If
                            listDetailsIndex += 1
                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Yellow)
                        End If

                    End If

                    ' This flag is set for both retry and skip, and the programming section below
                    ' is bypassed either way. The end-of-iteration test tells the two apart by
                    ' whether ackTimeout or storedDataFromGoProgramReceivedIncorrect is still
                    ' True.
                    jumpFrameFromPhase3 = True
                End If


                ' Clears the last reply value before the acknowledge wait; otherwise a stale 1
                ' from the previous wait would end that wait immediately.
                MessageReceivedCheckErrValue = 0

                ' programmazione reale
                If jumpFrameFromPhase3 = False Then
                    ' Reaching the real programming step means phase 3 got its stored data, so its
                    ' retry counter starts over.
                    autoRetryAttemptCounterPh3 = 0
                    If (faseDiProgrammazione = 1 Or faseDiProgrammazione = 4) Then
                        ' In phases 1 and 4 the earlier wait ends with btnRightPressed still set
                        ' only on a skip, because the re-prompt case clears it. The press is
                        ' consumed here and the entry is marked as skipped.
                        If btnRightPressed = True Then 'salto il frame 
                            btnRightPressed = False
                            listDetailsIndex += 1
                            If (globalForm.iLanguage = 1) Then
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Programmazione dispositivo interrotta da utente "), Color.Yellow)
                                listDetailsIndex += 1
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Beige)
                            Else
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Devices programming skipped by user "), Color.Yellow)
                                listDetailsIndex += 1
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Beige)
                            End If

                            ' This flag bypasses the whole send-and-acknowledge section and makes
                            ' the end-of-iteration test count the entry as skipped.
                            jumpFrameFromPhase1_4 = True

                        End If

                    End If

                    ' Runs for phases 1, 3 and 4 once a reply has arrived; phases 2 and 5 are set
                    ' only further down.
                    If jumpFrameFromPhase1_4 = False Then
                        ' Phases 1 and 3 log the device's stored-data reply, which
                        ' buildProgramFrame below merges with the file frame.
                        If (faseDiProgrammazione = 1 Or faseDiProgrammazione = 3) Then
                            listDetailsIndex += 1
                            If (globalForm.iLanguage = 1) Then
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Ricevuto frame di PROGRAM STORED DATA (CT=0X91) contenente dati attuali da dispositivo: " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.DarkOrange)
                            Else
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Received PROGRAM STORED DATA frame (CT=0X91) containing current data from device: " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.DarkOrange)
                            End If

                            If (globalForm.iLanguage = 1) Then
                                IndirectRefreshLabel(txtPrgGuidataTop, "Invio a dispositivo frame di PROGRAM DATA con nuovi dati", Color.Beige, True)
                                IndirectRefreshLabel(txtPrgGuidataBottom, " ", Color.Red, False)
                            Else
                                IndirectRefreshLabel(txtPrgGuidataTop, "Sending to device PROGRAM DATA frame with new data", Color.Beige, True)
                                IndirectRefreshLabel(txtPrgGuidataBottom, " ", Color.Red, False)
                            End If

                            IndirectRefreshButton(btnRight, "", Color.Red, False)
                        End If

                        If (faseDiProgrammazione = 4) Then
                            ' Reads two received bytes as a big-endian number: bytes &H12 and &H34
                            ' give 18 × 256 + 52 = 4660, which is &H1234.
                            uidNumberReceived = CInt(aveBusProgramMessageReceivedByteBuf(7) * 256 + aveBusProgramMessageReceivedByteBuf(8))

                            listDetailsIndex += 1
                            If (globalForm.iLanguage = 1) Then
                                ' Byte 5 of the reply selects the log text. The log names 16 as
                                ' CT=0X10 and 66 as CT=0X42, and any other value logs no row but
                                ' still proceeds to the UID write.
                                If (aveBusProgramMessageReceivedByteBuf(5) = 16) Then
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Ricevuto frame di UID REQUEST (CT=0X10) da dispositivo con UID attuale con valore uguale a 0x" & uidReceivedStringFormat & ": " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.DarkOrange)
                                End If
                                If (aveBusProgramMessageReceivedByteBuf(5) = 66) Then
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Ricevuto frame di UID MANAGEMENT INFO (CT=0X42) da dispositivo con UID attuale con valore uguale a 0x" & uidReceivedStringFormat & ": " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.DarkOrange)
                                End If
                            Else
                                If (aveBusProgramMessageReceivedByteBuf(5) = 16) Then
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Received frame UID REQUEST (CT=0X10) from device with actual UID value 0x" & uidReceivedStringFormat & ": " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.DarkOrange)
                                End If
                                If (aveBusProgramMessageReceivedByteBuf(5) = 66) Then
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Received frame TRANSFER INFO (CT=0X42) from device with actual UID value 0x" & uidReceivedStringFormat & ": " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.DarkOrange)
                                End If
                            End If
                            If (globalForm.iLanguage = 1) Then
                                IndirectRefreshLabel(txtPrgGuidataTop, "Invio a dispositivo frame di UID MANAGEMENT WRITE con nuovo UID 0x" & actualMessageStruct.uidStringFormat & ": ", Color.Beige, True)
                                IndirectRefreshLabel(txtPrgGuidataBottom, " ", Color.Red, False)
                            Else
                                IndirectRefreshLabel(txtPrgGuidataTop, "Sending to device UID MANAGEMENT WRITE frame with new UID 0x" & actualMessageStruct.uidStringFormat & ": ", Color.Beige, True)
                                IndirectRefreshLabel(txtPrgGuidataBottom, " ", Color.Red, False)
                            End If

                            IndirectRefreshButton(btnRight, "", Color.Red, False)
                        End If

                        ' costruizione del frame di programmazione

                        If (faseDiProgrammazione = 1 Or faseDiProgrammazione = 3) Then
                            ' The program frame for phases 1 and 3 is built from the file frame
                            ' and the received buffer, so it depends on the reply that ended the
                            ' wait above.
                            aveBusProgramMessageToSendByteBuf = buildProgramFrame(actualMessageStruct.fileProgramFrame, aveBusProgramMessageReceivedByteBuf)
                        End If

                        If (faseDiProgrammazione = 4) Then
                            ' Phase 4 pauses one second after the reply, then builds the UID write
                            ' frame from the file frame, the received buffer and the new UID
                            ' bytes.
                            System.Threading.Thread.Sleep(1000)
                            aveBusProgramMessageToSendByteBuf = buildUidProgramFrame(actualMessageStruct.fileProgramFrame, aveBusProgramMessageReceivedByteBuf, actualMessageStruct.uidByteFormat)
                        End If

                        ' Uses the same two-characters-per-byte sizing as the GO PROGRAM log
                        ' buffer.
                        ReDim aveBusProgramMessageToSendAsciiBuf((aveBusProgramMessageToSendByteBuf.Length * 2) - 1)

                        convertAveBusByteToAveBusAscii(aveBusProgramMessageToSendByteBuf, aveBusProgramMessageToSendAsciiBuf)

                        listDetailsIndex += 1

                        If (faseDiProgrammazione = 1 Or faseDiProgrammazione = 3) Then
                            If globalForm.iLanguage = 1 Then
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Invio a dispositivo frame di PROGRAM DATA (CT=0x99) con nuovi dati di programmazione: " & AveBusASCIIFrameToPrint(aveBusProgramMessageToSendAsciiBuf)), Color.DarkOrange)
                            Else
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Sending to device PROGRAM DATA frame (CT=0x99) with new programming data: " & AveBusASCIIFrameToPrint(aveBusProgramMessageToSendAsciiBuf)), Color.DarkOrange)
                            End If
                        End If

                        If (faseDiProgrammazione = 4) Then
                            ' Converts the new UID to a number with the high byte first:
                            ' uidByteFormat bytes &H01, &H02 give 258.
                            uidNumberToSend = CInt(actualMessageStruct.uidByteFormat(0) * 256 + actualMessageStruct.uidByteFormat(1))

                            If (globalForm.iLanguage = 1) Then
                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Invio a dispositivo frame di  UID MANAGEMENT WRITE (CT=0x41 ) con nuovo UID 0x" & actualMessageStruct.uidStringFormat & " " & AveBusASCIIFrameToPrint(aveBusProgramMessageToSendAsciiBuf)), Color.DarkOrange)
                            Else

                                IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Sending to device UID MANAGEMENT WRITE frame (CT=0X41) with new UID 0x" & actualMessageStruct.uidStringFormat & " " & AveBusASCIIFrameToPrint(aveBusProgramMessageToSendAsciiBuf)), Color.DarkOrange)
                            End If
                        End If

                        ' The frame is inverted into a separate array, so
                        ' aveBusProgramMessageToSendByteBuf keeps the uninverted frame, unlike the
                        ' GO PROGRAM buffer above.
                        ReDim messageMultimm(aveBusProgramMessageToSendByteBuf.Length - 1)

                        For aK = 0 To aveBusProgramMessageToSendByteBuf.Length - 1
                            messageMultimm(aK) = Not aveBusProgramMessageToSendByteBuf(aK)
                        Next

                        ' The frame is sent once. A timeout is handled by stepping indexP back,
                        ' which rebuilds the entry from the beginning instead of resending this
                        ' buffer.
                        globalForm.BRALANOR232_Write(messageMultimm, 0, messageMultimm.Length, False, False)

                        ' Advances to the acknowledge phase: 1 and 3 become 2, and 4 becomes 5.
                        ' The two tests cannot chain, because 2 is not 4.
                        If (faseDiProgrammazione = 1 Or faseDiProgrammazione = 3) Then
                            faseDiProgrammazione = 2
                        End If
                        If (faseDiProgrammazione = 4) Then
                            faseDiProgrammazione = 5
                        End If

                        ' Unlike phases 1 and 4, the acknowledge wait always has a timeout; it
                        ' sleeps before counting each tick.
                        msgAckAtteso = 1
                        While MessageReceivedCheckErrValue <> msgAckAtteso
                            MessageWaiting = True
                            ' The form reference is checked before each sleep, so closing the form
                            ' stops the wait within one tick.
                            If (globalForm.progSemplificata Is Nothing) Then
                                Exit Sub
                            End If

                            System.Threading.Thread.Sleep(sleepTime)
                            timeoutCounter = timeoutCounter + 1

                            If (timeoutCounter > timerOverflow) Then
                                timeoutCounter = 0
                                ackTimeout = True
                                Exit While
                            End If
                        End While
                        ' The counter, the waiting flag and the reply value are reset whatever
                        ' ended the wait, so later waits start clean.
                        timeoutCounter = 0
                        MessageWaiting = False
                        MessageReceivedCheckErrValue = 0

                        If ackTimeout = False Then 'il frame di ack lo ricevo bene

                            ' A received acknowledge ends the phase 2/5 retry series.
                            autoRetryAttemptCounterPh2_5 = 0
                            If (faseDiProgrammazione = 2) Then
                                If (globalForm.iLanguage = 1) Then
                                    IndirectRefreshLabel(txtPrgGuidataTop, "Frame di PROGRAM ACKNOWLEDGE ricevuto da dispositivo", Color.Beige, True)
                                    listDetailsIndex += 1
                                    ' The acknowledge row prints
                                    ' aveBusProgramMessageReceivedAscii, the received frame in its
                                    ' printable form.
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Frame di PROGRAM ACKNOWLEDGE (CT=0XA9) ricevuto da dispositivo: " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.Lime)
                                    listDetailsIndex += 1
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Lime)
                                Else
                                    IndirectRefreshLabel(txtPrgGuidataTop, "PROGRAM ACKNOWLEDGE frame received by device", Color.Beige, True)
                                    listDetailsIndex += 1
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "PROGRAM ACKNOWLEDGE frame (CT=0XA9) received by device:" & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.Lime)
                                    listDetailsIndex += 1
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Lime)
                                End If

                            End If

                            If (faseDiProgrammazione = 5) Then

                                ' nuoviFrame chooses between two reply layouts for phase 5. In
                                ' one, the UID sits in bytes 6 and 7 and a byte 11 of 0 means
                                ' accepted; in the other, the UID is in bytes 7 and 8 and byte 5
                                ' tells accepted (&H30) from refused (&H20).
                                If nuoviFrame Then
                                    uidNumberReceived = CInt(aveBusProgramMessageReceivedByteBuf(6) * 256 + aveBusProgramMessageReceivedByteBuf(7))
                                    If aveBusProgramMessageReceivedByteBuf(11) = &H0 Then
                                        If (globalForm.iLanguage = 1) Then
                                            IndirectRefreshLabel(txtPrgGuidataTop, "Ricevuto frame di UID MANAGEMENT RESULT. Conferma configurazione nuovo UID", Color.Beige, True)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Ricevuto frame di UID MANAGEMENT RESULT (CT=0X20) a conferma configurazione nuovo UID con valore 0x" & uidReceivedStringFormat & ": " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.Lime)
                                        Else
                                            IndirectRefreshLabel(txtPrgGuidataTop, "UID MANAGEMENT RESULT frame received. New UID configuration confirmed", Color.Beige, True)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "UID MANAGEMENT RESULT frame (CT=0X20) received. New UID value 0x" & uidReceivedStringFormat & " received : " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.Lime)
                                        End If
                                        listDetailsIndex += 1
                                        IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Lime)
                                    Else
                                        If (globalForm.iLanguage = 1) Then
                                            IndirectRefreshLabel(txtPrgGuidataTop, "Ricevuto frame di UID MANAGEMENT RESULT. Configurazione nuovo UID rifiutata", Color.Beige, True)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Ricevuto frame di UID MANAGEMENT RESULT (CT=0X20). Configurazione nuovo UID con valore 0x" & uidReceivedStringFormat & " rifiutata : " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.Lime)
                                        Else
                                            IndirectRefreshLabel(txtPrgGuidataTop, "UID MANAGEMENT RESULT frame received. New UID configuration refused", Color.Beige, True)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "UID MANAGEMENT RESULT frame (CT=0X20) received. New UID value 0x" & uidReceivedStringFormat & " refused : " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.Lime)
                                        End If

                                        listDetailsIndex += 1
                                        IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Red)
                                    End If


                                Else
                                    uidNumberReceived = CInt(aveBusProgramMessageReceivedByteBuf(7) * 256 + aveBusProgramMessageReceivedByteBuf(8))
                                    If aveBusProgramMessageReceivedByteBuf(5) = &H30 Then
                                        ' l'uid free è unico e coerente con il file di uid free quindi va bene
                                        If (globalForm.iLanguage = 1) Then
                                            IndirectRefreshLabel(txtPrgGuidataTop, "Ricevuto frame di UID AGREED. configurazione nuovo UID confermata", Color.Beige, True)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Ricevuto frame di UID AGREED (CT=0X30) a conferma configurazione nuovo UID con valore 0x" & uidReceivedStringFormat & ": " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.Lime)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Lime)
                                        Else
                                            IndirectRefreshLabel(txtPrgGuidataTop, "UID AGREED frame received. New UID configuration confirmed", Color.Beige, True)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "UID AGREED frame (CT=0X30) received. New UID value 0x" & uidReceivedStringFormat & " received : " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.Lime)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Lime)
                                        End If
                                    End If
                                    If aveBusProgramMessageReceivedByteBuf(5) = &H20 Then
                                        ' Only this layout's refusal sets uidConfRefused. At the
                                        ' end of the iteration that holds back the progress update
                                        ' and the next entry's header, but the entry itself is not
                                        ' retried.
                                        uidConfRefused = True
                                        ' l'uid free non è coerente con il file di uid free e non è unico
                                        If (globalForm.iLanguage = 1) Then
                                            IndirectRefreshLabel(txtPrgGuidataTop, "Ricevuto frame di UID INCORRECT. Configurazione nuovo UID rifiutata", Color.Red, True)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Ricevuto frame di UID INCORRECT (CT=0X20). Configurazione nuovo UID con valore " & uidReceivedStringFormat & " rifiutata: " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.Red)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Lime)
                                        Else
                                            IndirectRefreshLabel(txtPrgGuidataTop, "Received frame di UID INCORRECT. New UID configuration refused", Color.Red, True)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Received frame di UID INCORRECT (CT=0X20). New UID configuration with value " & uidReceivedStringFormat & " refused: " & AveBusASCIIFrameToPrint(aveBusProgramMessageReceivedAscii)), Color.Red)
                                            listDetailsIndex += 1
                                            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Lime)
                                        End If
                                    End If
                                End If

                            End If

                        End If

                        'GESTIONE TIMEOUT ack timeout
                        If ackTimeout = True Then

                            If faseDiProgrammazione = 2 Or 5 Then 'gestione timeout PHASE 2 E 5
                                ' As in phase 3, the timeout panel with Skip and Retry appears
                                ' only in manual mode.
                                If autoRetry = False Then
                                    If (globalForm.iLanguage = 1) Then
                                        setPnlPrgLayout("Errore di timeOut ! ", "Frame di acknowledge non ricevuto da dispositivo", "Salta", "Riprova", True, True, Color.Red)
                                    Else
                                        setPnlPrgLayout("TimeOut error! ", "Acknowledge frame not received by device", "Skyp", "Retry", True, True, Color.Red)
                                    End If
                                End If

                                ' This row is written in both modes; the seconds shown are
                                ' sleepTime × timerOverflow / 1000.
                                listDetailsIndex += 1

                                If (globalForm.iLanguage = 1) Then
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) + ": Errore di timeOut " + CStr(((sleepTime * timerOverflow) / 1000)) + " s ! Frame di acknowledge non ricevuto da dispositivo ", Color.Red)

                                Else
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) + ": TimeOut error " + CStr(((sleepTime * timerOverflow) / 1000)) + " s ! Acknowledge frame not received by device ", Color.Red)

                                End If
                            End If

                            ' Waits for Skip or Retry unless autoRetry is on.
                            While (btnRightPressed = False And btnLeftPressed = False And autoRetry = False)

                                If (globalForm.progSemplificata Is Nothing) Then
                                    Exit Sub
                                End If

                                System.Threading.Thread.Sleep(5)
                            End While

                            ' Retry works as in phase 3 but uses its own counter,
                            ' autoRetryAttemptCounterPh2_5, so the limits for the two phases are
                            ' counted separately.
                            If (btnLeftPressed = True Or autoRetry = True) Then

                                If autoRetry = True Then
                                    autoRetryAttemptCounterPh2_5 += 1
                                    If autoRetryAttemptCounterPh2_5 <= autoRetryMaxAttemp Then
                                        indexP = indexP - 1
                                    End If
                                Else
                                    indexP = indexP - 1
                                    btnLeftPressed = False
                                End If


                            End If

                            ' Clearing ackTimeout on this skip path is what makes the
                            ' end-of-iteration test count the entry as skipped. Without it, the
                            ' entry would be neither retried nor counted.
                            If btnRightPressed = True Or autoRetryAttemptCounterPh2_5 > autoRetryMaxAttemp Then
                                autoRetryAttemptCounterPh2_5 = 0
                                btnRightPressed = False
                                ackTimeout = False
                                listDetailsIndex += 1
                                If (globalForm.iLanguage = 1) Then
                                    If autoRetry = False Then
                                        IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Programmazione dispositivo interrotta da utente "), Color.Yellow)
                                    Else
                                        IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Programmazione dispositivo interrotta da sistema per superamento tentativi "), Color.Yellow)
                                    End If
                                    listDetailsIndex += 1
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Yellow)
                                Else
                                    If (autoRetry = False) Then
                                        IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Devices programming skipped by user"), Color.Yellow)
                                    Else
                                        IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, (Trim(Now.ToString) & ": " & "Devices programming automatic skipped cause maximum number of attempts reached"), Color.Yellow)
                                    End If
                                    listDetailsIndex += 1
                                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Yellow)
                                End If
                                ' This flag is set only on skip. A retry leaves ackTimeout True,
                                ' which keeps the entry out of both the skip count and the
                                ' progress update.
                                jumpFrameFromPhase2_5 = True
                            End If
                        End If
                    End If
                End If
            Else

                ' Error branch for entries with a non-zero errorCode. The error text is shown with
                ' a single OK button, a record is added to errorList for the report, and the
                ' thread waits for the right button before moving on.
                If jumpFrameFromPhase1_4 = False And jumpFrameFromPhase3 = False And jumpFrameFromPhase2_5 = False Then

                    setPnlPrgLayout(messaggioKo, "", "OK", "", False, True, Color.Red)
                    listDetailsIndex += 1
                    IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, "", Color.Yellow)
                    ' nErrori numbers the error records from 1, in the order they are found during
                    ' this pass.
                    nErrori = nErrori + 1
                    errore.errorIndex = nErrori
                    errore.indexInFile = actualMessageStruct.indexInFile
                    errore.deviceTypeName = actualMessageStruct.deviceTypeName
                    errore.errorDescription = messaggioKo
                    errore.deviceDescription = actualMessageStruct.deviceDescription
                    ' errorList.Count later drives the error totals and the per-device error rows
                    ' in the report.
                    errorList.Add(errore)

                    While btnRightPressed = False

                        If globalForm.progSemplificata Is Nothing Then
                            Exit Sub
                        End If

                        System.Threading.Thread.Sleep(5)
                    End While

                    ' The OK press is consumed so that the next entry's waits do not read it as a
                    ' skip.
                    btnRightPressed = False
                End If
            End If

            ' Counts the entry as skipped when it was skipped in phase 1 or 4, or skipped rather
            ' than retried in phase 3 or 2/5; a retry leaves ackTimeout or the stored-data flag
            ' True and is not counted. Both branches clear all three jump flags so none of them
            ' carries over to the next entry.
            If jumpFrameFromPhase1_4 = True Or (jumpFrameFromPhase3 = True And ackTimeout = False And storedDataFromGoProgramReceivedIncorrect = False) Or (jumpFrameFromPhase2_5 = True And ackTimeout = False) Then
                jumpFrameFromPhase1_4 = False
                jumpFrameFromPhase3 = False
                jumpFrameFromPhase2_5 = False
                nDeviceProgrammedFullOk += 1
            Else
                jumpFrameFromPhase2_5 = False
                jumpFrameFromPhase3 = False
                jumpFrameFromPhase1_4 = False
            End If

            ' Progress advances only when the entry ended without a timeout, a refused UID or a
            ' bad stored-data reply, so a retry does not move the bar. With 8 entries, finishing
            ' indexP 2 gives 100 × 3 / 8 = 37.5, which CInt rounds to 38.
            If (ackTimeout = False And uidConfRefused = False And storedDataFromGoProgramReceivedIncorrect = False) Then
                If programList.Count > 0 Then
                    progressPerc = CInt((100 * (indexP + 1)) / programList.Count)
                Else
                    progressPerc = 100
                End If
                progressPerc = CInt((100 * (indexP + 1)) / programList.Count)

                ' The percentage label is set inside Invoke, while the bar is updated through
                ' IndirectRefreshProgressBar from the worker thread.
                globalForm.Invoke(Sub()
                If (globalForm.iLanguage = 1) Then
                    Me.lblPrgsSatusPerc.Text = "(" & CStr(progressPerc) & "% completato)"
                Else
                    Me.lblPrgsSatusPerc.Text = "(" & CStr(progressPerc) & "% completed)"
                End If
                                  End Sub)

                IndirectRefreshProgressBar(Me.prgProgSemplif, progressPerc)
            End If
        Next

        ' The closing row goes after the last entry's rows.
        listDetailsIndex += 1

        If (globalForm.iLanguage = 1) Then
            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) & ": " & "Programmazione terminata", Color.Lime)
        Else
            IndirectRefreshListView(lvwPrgSemplifDetails, listDetailsIndex, Trim(Now.ToString) & ": " & "Programming finished", Color.Lime)
        End If

        ' The whole report is built in one Invoke on the window's thread, in this order: header,
        ' totals, error list, then a copy of every details row.
        globalForm.Invoke(Sub()
        btnSaveLog.Visible = True

        'INIZIO A RIEMPIRE IL REPORT
        'stringhe di suddivisione sezione
        indexR += 1
        If (globalForm.iLanguage = 1) Then
            ' The report header uses plantName in upper case and the current date and time.
            lvwPrgSemplifReport.Items.Insert(indexR, "RAPPORTO PROGRAMMAZIONE IMPIANTO " & virgoletta & plantName.ToUpper.ToString & virgoletta & " DEL " & Trim(Now.ToString).ToUpper())
        Else
            lvwPrgSemplifReport.Items.Insert(indexR, "PLANT PROGRAMMING REPORT " & virgoletta & plantName.ToUpper.ToString & virgoletta & " DATE " & Trim(Now.ToString).ToUpper())
        End If

        lvwPrgSemplifReport.Items(indexR).ForeColor = Color.DodgerBlue

        'stringa di delimitazione
        indexR += 1
        ' A single-space row serves as a visual separator between report sections.
        lvwPrgSemplifReport.Items.Insert(indexR, " ")

        'stringa quantità dispositivi totali programmati
        indexR += 1

        If (globalForm.iLanguage = 1) Then
            ' The programmed total is the number of entries minus errors minus skips: 10 entries
            ' with 2 errors and 1 skip give 7 of 10.
            lvwPrgSemplifReport.Items.Insert(indexR, "TOTALE DISPOSITIVI PROGRAMMATI: " & CStr(programList.Count - errorList.Count - nDeviceProgrammedFullOk) & " DI " & CStr(programList.Count))
        Else
            lvwPrgSemplifReport.Items.Insert(indexR, "TOTAL PROGRAMMED DEVICES: " & CStr(programList.Count - errorList.Count - nDeviceProgrammedFullOk) & " OF " & CStr(programList.Count))
        End If
        lvwPrgSemplifReport.Items(indexR).ForeColor = Color.Lime

        'stringa di delimitazione
        indexR += 1
        lvwPrgSemplifReport.Items.Insert(indexR, " ")

        'stringa di tutti i problemi di programmazione e rispettive quantità
        If (errorList.Count + nDeviceProgrammedFullOk > 0) Then
            ' This section appears only when something was not programmed. The not-programmed
            ' total is errors plus skips, which gives 3 of 10 in the example above.
            If (globalForm.iLanguage = 1) Then
                indexR += 1
                lvwPrgSemplifReport.Items.Insert(indexR, "TOTALE DISPOSITIVI NON PROGRAMMATI: " & CStr(errorList.Count + nDeviceProgrammedFullOk) & " DI " & CStr(programList.Count))
                lvwPrgSemplifReport.Items(indexR).ForeColor = Color.Beige

                If (nDeviceProgrammedFullOk > 0) Then
                    indexR += 1
                    ' The wording of the skip row follows autoRetry as it stands at the end of the
                    ' pass, not how each individual skip happened.
                    If (autoRetry = False) Then
                        lvwPrgSemplifReport.Items.Insert(indexR, "DISPOSITIVI NON PROGRAMMATI PER SCELTA UTENTE: " & CStr(nDeviceProgrammedFullOk) & " DI " & CStr(programList.Count))
                    Else
                        lvwPrgSemplifReport.Items.Insert(indexR, "DISPOSITIVI NON PROGRAMMATI PER SUPERAMENTO NUMERO TENTATIVI MASSIMO: " & CStr(nDeviceProgrammedFullOk) & " DI " & CStr(programList.Count))
                    End If

                    lvwPrgSemplifReport.Items(indexR).ForeColor = Color.DarkOrange
                End If

                ' The rows follow a fixed order: the not-programmed total in beige, skips in
                ' orange, then errors in red.
                If (errorList.Count > 0) Then
                    indexR += 1
                    lvwPrgSemplifReport.Items.Insert(indexR, "DISPOSITIVI NON PROGRAMMATI CAUSA ERRORI: " & CStr(errorList.Count) & " DI " & CStr(programList.Count))
                    lvwPrgSemplifReport.Items(indexR).ForeColor = Color.Red
                End If

            Else
                indexR += 1
                lvwPrgSemplifReport.Items.Insert(indexR, "TOTAL NOT PROGRAMMED DEVICES: " & CStr(errorList.Count + nDeviceProgrammedFullOk) & " OF " & CStr(programList.Count))
                lvwPrgSemplifReport.Items(indexR).ForeColor = Color.Beige


                If (nDeviceProgrammedFullOk > 0) Then
                    indexR += 1
                    If (autoRetry = False) Then
                        lvwPrgSemplifReport.Items.Insert(indexR, "DEVICES NOT PROGRAMMED CAUSE USER CHOICE: " & CStr(nDeviceProgrammedFullOk) & " OF " & CStr(programList.Count))
                    Else
                        lvwPrgSemplifReport.Items.Insert(indexR, "DEVICES NOT PROGRAMMED CAUSE MAXIMUM NUMBER OF ATTEMPTS REACHED: " & CStr(nDeviceProgrammedFullOk) & " OF " & CStr(programList.Count))
                    End If

                    lvwPrgSemplifReport.Items(indexR).ForeColor = Color.DarkOrange
                End If

                If (errorList.Count > 0) Then
                    indexR += 1
                    lvwPrgSemplifReport.Items.Insert(indexR, "DEVICES NOT PROGRAMMED CAUSE ERROR:  " & CStr(errorList.Count) & " OF " & CStr(programList.Count))
                    lvwPrgSemplifReport.Items(indexR).ForeColor = Color.Red
                End If
            End If

        End If

        'stringa di delimitazione
        indexR += 1
        ' A separator comes before the optional error list and the copied details.
        lvwPrgSemplifReport.Items.Insert(indexR, " ")

        'sezione dedicata agli errori
        If errorList.Count > 0 Then
            'stringa che avvisa di ciò che segue (lista errori() )
            indexR += 1
            If (globalForm.iLanguage = 1) Then
                lvwPrgSemplifReport.Items.Insert(indexR, "LISTA ERRORI:")
            Else
                lvwPrgSemplifReport.Items.Insert(indexR, "ERRORS LIST:")
            End If

            lvwPrgSemplifReport.Items(indexR).ForeColor = Color.Beige

            'riempimento lista errori()
            For indexE = 0 To errorList.Count - 1
                ' Each error takes three rows: device type and description, then frame number and
                ' error text, then a blank separator.
                indexR += 1
                If (globalForm.iLanguage = 1) Then
                    lvwPrgSemplifReport.Items.Insert(indexR, "Dispositivo non programmato (tipo " & errorList.Item(indexE).deviceTypeName & ") : " & virgoletta & errorList.Item(indexE).deviceDescription & virgoletta)

                Else
                    lvwPrgSemplifReport.Items.Insert(indexR, "Device not programmed (type " & errorList.Item(indexE).deviceTypeName & ") : " & virgoletta & errorList.Item(indexE).deviceDescription & virgoletta)

                End If
                indexR += 1
                If (globalForm.iLanguage = 1) Then
                    lvwPrgSemplifReport.Items.Insert(indexR, "Frame di programmazione N. " & errorList.Item(indexE).indexInFile & ":" & errorList.Item(indexE).errorDescription)
                Else
                    lvwPrgSemplifReport.Items.Insert(indexR, "Programming frame N. " & errorList.Item(indexE).indexInFile & ":" & errorList.Item(indexE).errorDescription)
                End If

                indexR += 1
                lvwPrgSemplifReport.Items.Insert(indexR, " ")
            Next

        End If

        ' Copies the details log under the report. ListViewItem.ToString wraps the text as
        ' "ListViewItem: {...}", so the prefix and braces are stripped, which also removes any
        ' braces inside the logged text; each row keeps its colour.
        For indexDetPrg = 0 To lvwPrgSemplifDetails.Items.Count - 1
            indexR = indexR + 1

            provPrgDet = lvwPrgSemplifDetails.Items(indexDetPrg).ToString
            detColor = lvwPrgSemplifDetails.Items(indexDetPrg).ForeColor

            provPrgDet = provPrgDet.Replace("{", "")
            provPrgDet = provPrgDet.Replace("}", "")
            provPrgDet = provPrgDet.Replace("ListViewItem: ", "")

            lvwPrgSemplifReport.Items.Insert(indexR, provPrgDet)
            lvwPrgSemplifReport.Items(indexR).ForeColor = detColor
        Next
                          End Sub)

        ' Final prompt. This wait has no check on globalForm.progSemplificata, so it ends only
        ' with a right press.
        If (globalForm.iLanguage = 1) Then
            setPnlPrgLayout("Programmazione terminata", "", "OK", "", False, True, Color.Lime)
        Else
            setPnlPrgLayout("Programming finished", "", "OK", "", False, True, Color.Lime)
        End If

        While btnRightPressed = False
            System.Threading.Thread.Sleep(5)
        End While

        ' The press is consumed so the End wait that follows starts clean.
        btnRightPressed = False

        ' Hides the arrow buttons' function, shows the report panel and enables Save log and End;
        ' the thread then waits for End.
        globalForm.Invoke(Sub()
        btnRight.Enabled = False
        btnLeft.Enabled = False
        IndirectRefreshPanel(pnlReportProgSemplif, True)

        btnSaveLog.Enabled = True
        btnEndPrgSemplif.Enabled = True
                          End Sub)
        ' Waits for End; here a Nothing form reference also ends the thread.
        While btnEndPrgSemplifPressed = False

            If globalForm.progSemplificata Is Nothing Then
                Exit Sub
            End If

            System.Threading.Thread.Sleep(5)
        End While

        ' The flag is consumed so a later pass does not see a stale End.
        btnEndPrgSemplifPressed = False

        ' Resets the window and the shared flags on the window's thread, so a later pass starts
        ' from the same state as the first.
        globalForm.Invoke(Sub()
        btnSaveLog.Enabled = False
        btnEndPrgSemplif.Enabled = False
        lvwtDevSelect.Visible = False
        uidConfActive = False
        deviceUidDiscoveryActive = False
        pnlReportProgSemplif.Visible = False
        btnPrgUidStart.Visible = False
        btnPrgStart.Visible = False
        pnlReportProgSemplif.Visible = False
        jumpFrame = False
        jumpFrameFromPhase1_4 = False
        jumpFrameFromPhase3 = False
        jumpFrameFromPhase2_5 = False
        nDeviceProgrammedFullOk = 0
        ackTimeout = False
        storedDataFromGoProgramReceivedIncorrect = False
        uidConfActive = False
        uidConfRefused = False

        ' Both lists are emptied so that the next pass's listDetailsIndex and indexR, which start
        ' at -1, line up with row 0.
        lvwPrgSemplifDetails.Items.Clear()
        lvwPrgSemplifReport.Items.Clear()

        progressPerc = 0

        If (globalForm.iLanguage = 1) Then
            Me.lblPrgsSatusPerc.Text = "(" & CStr(progressPerc) & "% completato)"
        Else
            Me.lblPrgsSatusPerc.Text = "(" & CStr(progressPerc) & "% completed)"
        End If

        IndirectRefreshProgressBar(Me.prgProgSemplif, progressPerc)

        ' When progrCompletatAttiva is False the session ends: the message list and errorList are
        ' emptied and the loading and selection controls are enabled again.
        If (progrCompletatAttiva = False) Then

            ' errorList is cleared only in this branch; in the restart branch it is kept, so its
            ' records carry into the next pass's report.
            lvwtMsgCheck.Items.Clear()
            errorList.Clear()
            pnlPrgSemplif.Visible = False
            'visibilità bottoni e checkbox
            btnLoadFromSupervisor.Enabled = True
            btnLoadPrgFile.Enabled = True
            btnGoFilter.Enabled = True
            btnSelAll.Enabled = True
            btnDeselAll.Enabled = True
            btnGoProgramPage.Enabled = True
            lvwtMsgCheck.Visible = True
            frmMainMDI.flagSingleUidProgrForVerginDevices = False

            If singleProgFlag = True Then
                singleProgFlag = False
                If (globalForm.iLanguage = 1) Then
                    Me.Text = "Programmazione semplificata da EasyConfig"
                Else
                    Me.Text = "Semplify programming by EasyConfig"
                End If

                ' The form closes only in single-device mode, after its title is restored;
                ' otherwise the window stays open with its loading controls re-enabled.
                Me.Close()
            End If

        Else
            ' Otherwise a second pass follows at once. progrCompletatAttiva is cleared so this
            ' happens only once, the programming panel is shown again, and the arrow buttons are
            ' re-enabled.
            If globalForm.iLanguage = 1 Then
                btnEndPrgSemplif.Text = "Fine"
            Else
                btnEndPrgSemplif.Text = "End"
            End If

            uidConfActive = False
            progrCompletatAttiva = False
            btnLeft.Enabled = True
            btnRight.Enabled = True
            pnlPrgSemplif.Visible = True
            pnlProgramPalette.Visible = False

            If globalForm.flagSingleUidProgrForVerginDevices = False Then
                ' ReFillParametersProgramList runs before the new thread starts, so the next pass
                ' reads the refilled programList; it is skipped when
                ' flagSingleUidProgrForVerginDevices is set.
                ReFillParametersProgramList()
            End If

            ' The new worker is started while this Invoke is still running on the window's thread.
            ' The current worker returns as soon as Invoke completes, so the two runs overlap only
            ' for that moment.
            Dim _theThreadProgrammazioneSemplificata As New System.Threading.Thread(AddressOf _threadProgrammazioneSemplificata)
            _theThreadProgrammazioneSemplificata.Start()
        End If
                          End Sub)

    End Sub

#End Region


End Class
