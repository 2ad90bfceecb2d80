' Runs the simplified programming window. Loading it hides the work panels and the details and
' modules forms, and sets every caption in Italian when iLanguage is 1 or in English otherwise. A
' device program list arrives as JSON, either from a local file or from the supervisor over HTTP,
' and both paths hand the text to createFileList. That method deserializes the text and checks it
' against programList before the filter step is offered. Each start button rebuilds a list on the
' UI thread, sets the mode flags and title colors, and then starts a worker thread; device
' discovery starts its own worker. Closing clears the lists and flags and gives the details and
' modules forms back to the main window.
Imports System
Imports System.IO
Imports System.Text
Imports System.Net
Imports System.Threading
Imports System.Runtime.Serialization.Json

Partial Public Class frmProgSemplificata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every panel starts hidden and the check list starts empty, so the form opens on the
    ''' file-import step whatever state the designer left.
    ''' </summary>
    Private Sub frmProgrSemplif_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lvwtMsgCheck.Items.Clear()
        pnlPrgSemplif.Visible = False
        btnPrgUidStart.Visible = False
        pnlOptions.Visible = False
        pnlDeviceDiscovery.Visible = False
        btnPrgStart.Visible = False
        lvwPrgSemplifDetails.Visible = False
        pnlReportProgSemplif.Visible = False
        lblSubTitleOpsType.Visible = True
        lblDevSelected.Visible = False
        pnlProgramPalette.Visible = False
        globalForm.details.Visible = False
        globalForm.modules.Visible = False
        ' Worked number: timerOverflow 40 divided by 10 is the Double 4, which VB converts to the
        ' text "4" shown in the timeout box. timeoutCounter starts at 0, so counting begins fresh.
        timeoutCounter = 0
        timerOverflow = 40
        cbxTimeOut.SelectedText = timerOverflow / 10
        btnEndDeviceDiscovery.Visible = False
        btnSaveLogDeviceDiscovery.Visible = False
        ' The UID discovery is a service tool, offered after the service login.
        btnDeviceDiscoveryStart.Visible = globalForm.LoggedAveUser
        btnLoadFromSupervisor.Enabled = True
        btnLoadPrgFile.Enabled = True
        btnGoFilter.Enabled = True
        btnSelAll.Enabled = True
        btnDeselAll.Enabled = True
        btnGoProgramPage.Enabled = True
        lvwtMsgCheck.Items.Clear()
        pnlPrgSemplif.Visible = False
        btnPrgStart.Visible = False
        btnGoFilter.Visible = False
        lvwPrgSemplifDetails.Visible = True
        lvwtDevSelect.Visible = False
        lblSelAll.Visible = False
        btnSelAll.Visible = False
        lblDeselAll.Visible = False
        btnDeselAll.Visible = False
        btnGoProgramPage.Visible = False
        checkCounterAbil = False
        ' Only iLanguage 1 picks the Italian captions; any other value gets the English set. In
        ' both branches singleProgFlag chooses between the plant-wide title and the single-device
        ' title.
        If (globalForm.iLanguage = 1) Then
            If (singleProgFlag = False) Then
                lblProgSemplifTitleReport.Text = "Programmazione semplificata da EasyConfig"
                Me.Text = "Programmazione semplificata"
            Else
                lblProgSemplifTitleReport.Text = "Programmazione singolo dispositivo"
                Me.Text = "Programmazione singolo dispositivo"
            End If
            lblSubTitleOpsType.Text = "Importazione ed analisi del file"
            lblPrgsSatusPerc.Text = "(0 % completato)"
            lblProgSemplifTitleOpnFile.Text = "Programmazione semplificata da EasyConfig"
            lblProgSemplifProgramPageTitle.Text = "Programmazione semplificata da EasyConfig"
            lblProgSemplifProgramPageSubTitle.Text = "Selezione tipo di programmazione"
            lblUidPrg.Text = "Configurazione UID dispositivi"
            lblPrg.Text = "Programmazione dispositivi"
            lblAllPrg.Text = "Programmazione completa"
            lblProgSemplifSubTitleReport.Text = "Rapporto di programmazione"
            lblDeviceDiscovery.Text = "Ricerca dispositivi"
            btnEndPrgSemplif.Text = "Fine"
            btnEndDeviceDiscovery.Text = "Fine"
            txtPrgGuidataBottom.Text = ""
            lblSelAll.Text = "Seleziona tutto"
            lblDeselAll.Text = "Deseleziona tutto"
            ' Columns are appended rather than replaced, so the device selection list has exactly
            ' three columns only because Load runs once for each form instance.
            lvwtDevSelect.Columns.Add("Nome dispositivo", 250)
            lvwtDevSelect.Columns.Add("Tipo", 250)
            lvwtDevSelect.Columns.Add("UID", 150)
        Else
            If (singleProgFlag = False) Then
                lblProgSemplifTitleReport.Text = "Semplify programming by EasyConfig"
                Me.Text = "Semplify programming"
            Else
                lblProgSemplifTitleReport.Text = "Single device programming"
                Me.Text = "Single device programming"
            End If
            lblSubTitleOpsType.Text = "Upload and file analysis"
            lblPrgsSatusPerc.Text = "(0 % completed)"
            lblProgSemplifTitleOpnFile.Text = "Semplify programming by EasyConfig"
            lblProgSemplifProgramPageTitle.Text = "Semplify programming by EasyConfig"
            lblProgSemplifProgramPageSubTitle.Text = "Program type selection"
            lblProgSemplifSubTitleReport.Text = "Programming report"
            lblDeviceDiscovery.Text = "Devices discovery"
            btnEndPrgSemplif.Text = "End"
            btnEndDeviceDiscovery.Text = "End"
            txtPrgGuidataBottom.Text = ""
            lblSelAll.Text = "Select all"
            lblDeselAll.Text = "Deselect all"
            lblUidPrg.Text = "Devices UID assignment"
            lblPrg.Text = "Devices Programming"
            lblAllPrg.Text = "Complete programming"
            lvwtDevSelect.Columns.Add("Device's name", 250)
            lvwtDevSelect.Columns.Add("Type", 250)
            lvwtDevSelect.Columns.Add("UID", 150)
        End If

        ' The supervisor button is shown only for connectType 2 with a connected client. With
        ' connectType 2 and no connection the button keeps the visibility it already had, and any
        ' other type hides it.
        If (frmMainMDI.connectType = 2) Then
            If (globalForm.serial.client.Connected = True) Then
                btnLoadFromSupervisor.Visible = True
            End If
        Else
            btnLoadFromSupervisor.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Undoes the whole session so a new form does not inherit a half-finished run. It drops the
    ''' loaded file, program and error lists, clears every list view and phase flag, and resets the
    ''' retry counters and list indexes.
    ''' </summary>
    Private Sub frmProgrSemplif_FormClosing_1(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MessageWaiting = False
        ' resetto tutte le variabili
        pnlProgramPalette.Visible = False
        progrCompletatAttiva = False
        fileList.Clear()
        programList.Clear()
        errorList.Clear()
        lvwPrgSemplifDetails.Items.Clear()
        lvwtMsgCheck.Items.Clear()
        lvwPrgSemplifReport.Items.Clear()
        lvwDeviceDiscovery.Items.Clear()
        lvwPrgSemplifDetails.Items.Clear()
        lvwtMsgCheck.Items.Clear()
        lvwPrgSemplifReport.Items.Clear()

        AppoList.Clear()
        btnRightPressed = False
        btnLeftPressed = False
        jumpFrameFromPhase1_4 = False
        jumpFrameFromPhase3 = False
        jumpFrameFromPhase2_5 = False
        jumpFrame = False
        ackTimeout = False
        storedDataFromGoProgramReceivedIncorrect = False
        uidConfActive = False
        uidConfRefused = False
        jumpFrameFromPhase1_4 = False
        jumpFrameFromPhase3 = False
        jumpFrameFromPhase2_5 = False
        jumpFrame = False
        jumpFrameFromPhase3 = False
        timeoutCounter = 0
        autoRetryAttemptCounterPh3 = 0 ' i 3 possibili autoRetry
        autoRetryAttemptCounterPh2_5 = 0 ' i 3 possibili autoRetry
        autoRetry = False
        pnlOptions.Visible = False
        listDetailsIndex = 0 ' riporto a 0 gli indici
        listDeviceDiscoveryIndex = 0
        lvwDeviceDiscovery.Items.Clear()
        frmMainMDI.programmingOpenFromField = False
        frmMainMDI.flagSingleUidProgrForVerginDevices = False
        frmMainMDI.details.uidModMemoryFlag = False
        'chiudo eventuali messagebox aperte
        frmMainMDI.newMessageBoxClose()
        checkCounterAbil = False
        singleProgFlag = False
        globalForm.details.lblNewUidForVirgin.Visible = False
        globalForm.details.txbNewUidForVirgin.Visible = False
        globalForm.details.lblSubIdxValueFromField.Visible = False
        globalForm.details.lblSubIdx.Visible = False
        ' The details and modules forms that Load hid are shown again here, and the UID and
        ' virgin-device fields below are reset to their placeholder text.
        globalForm.details.Visible = True
        globalForm.modules.Visible = True
        ' Size here is this form's own Size, so the modules form takes this form's width, but no less
        ' than its MinimumSize (Mono's Size does not hold to it), and a fixed height of 345.
        globalForm.modules.Size = New Size(Math.Max(Size.Width, globalForm.modules.MinimumSize.Width), 345)
        globalForm.modules.Refresh()
        globalForm.modules.grpEsitoPrg.Visible = False
        globalForm.modules.grpProgrammazione.Visible = False
        globalForm.modules.dgwPanels.Enabled = True
        frmMainMDI.details.lblUid.Text = "UID"
        frmMainMDI.details.txbUid.Text = "----"
        frmMainMDI.details.txbNewUidForVirgin.Text = "----"
        frmMainMDI.details.txbUid.Enabled = False
        frmMainMDI.details.btnProgUID.Visible = False
        frmMainMDI.details.txbSubIdx.Visible = False
        frmMainMDI.details.lblSubIdx.Visible = False

        ' The advanced functions window is brought forward only when one exists.
        If (frmMainMDI.advancedFunctions Is Nothing = False) Then
            frmMainMDI.advancedFunctions.BringToFront()
        End If

        'reset tab name dei moduli
        If (frmMainMDI.details.lblUABC.Text = "8015") Then
            'modulo_di_rete
            globalForm.modules.TabPage1.Text = frmMainMDI.getLanguageText(35, 255) + " 1"
            ' For UABC 8015 the six tab captions and the group titles are rebuilt from language
            ' texts 35, 28 and 26. The AddH and AddL controls of channels 2, 4 and 6 are enabled
            ' again.
            globalForm.modules.TabPage2.Text = frmMainMDI.getLanguageText(35, 255) + " 2"
            globalForm.modules.TabPage3.Text = frmMainMDI.getLanguageText(35, 255) + " 3"
            globalForm.modules.TabPage4.Text = frmMainMDI.getLanguageText(35, 255) + " 4"
            globalForm.modules.TabPage5.Text = frmMainMDI.getLanguageText(35, 255) + " 5"
            globalForm.modules.TabPage6.Text = frmMainMDI.getLanguageText(35, 255) + " 6"

            globalForm.modules.grpFunzioni1.Text = frmMainMDI.getLanguageText(28, 255)
            globalForm.modules.grpAddress1.Text = frmMainMDI.getLanguageText(26, 255)

            globalForm.modules.grpFunzioni2.Text = frmMainMDI.getLanguageText(28, 255)
            globalForm.modules.grpAddress2.Text = frmMainMDI.getLanguageText(26, 255)

            globalForm.modules.grpFunzioni3.Text = frmMainMDI.getLanguageText(28, 255)
            globalForm.modules.grpAddress3.Text = frmMainMDI.getLanguageText(26, 255)

            globalForm.modules.grpFunzioni4.Text = frmMainMDI.getLanguageText(28, 255)
            globalForm.modules.grpAddress4.Text = frmMainMDI.getLanguageText(26, 255)

            globalForm.modules.grpFunzioni5.Text = frmMainMDI.getLanguageText(28, 255)
            globalForm.modules.grpAddress5.Text = frmMainMDI.getLanguageText(26, 255)

            globalForm.modules.grpFunzioni6.Text = frmMainMDI.getLanguageText(28, 255)
            globalForm.modules.grpAddress6.Text = frmMainMDI.getLanguageText(26, 255)

            globalForm.modules.AddHCh2.Enabled = True
            globalForm.modules.AddLCh2.Enabled = True
            globalForm.modules.AddHCh4.Enabled = True
            globalForm.modules.AddLCh4.Enabled = True
            globalForm.modules.AddHCh6.Enabled = True
            globalForm.modules.AddLCh6.Enabled = True
        End If


        ' The four UABC codes listed here close the device image table; codes 0035 and 0036
        ' instead run init442TCW on the details form again.
        If ((frmMainMDI.details.lblUABC.Text = "0425") Or (frmMainMDI.details.lblUABC.Text = "0424") Or (frmMainMDI.details.lblUABC.Text = "0042") Or (frmMainMDI.details.lblUABC.Text = "0043")) Then
            frmMainMDI.DeviceImageTable.pnlImageABT4R2.Visible = False
            frmMainMDI.DeviceImageTable.Hide()
        End If

        If ((frmMainMDI.details.lblUABC.Text = "0035") Or (frmMainMDI.details.lblUABC.Text = "0036")) Then
            frmMainMDI.details.init442TCW()
        End If

        frmMainMDI.details.lblFw.Visible = False
        frmMainMDI.details.lblFwVal.Visible = False
        globalForm.programmingOpenFromField = False
        globalForm.modules.loadMode = 0
        pnlReportProgSemplif.Visible = False
        ' Clearing progSemplificata comes last, so the main form drops its reference to this
        ' window only after all shared controls are restored.
        globalForm.progSemplificata = Nothing
    End Sub

    ''' <summary>
    ''' Returns the stored minDimW size unchanged; nothing is computed here.
    ''' </summary>
    Function getWinDimension() As Size
        Return minDimW
    End Function

    ''' <summary>
    ''' The device selection controls and start buttons are hidden before loading, so a new file
    ''' never appears next to choices built from the previous one.
    ''' </summary>
    Private Sub btnLoadPrgFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadPrgFile.Click
        checkCounterAbil = False
        btnGoProgramPage.Visible = False
        lvwtMsgCheck.Visible = True
        lvwtDevSelect.Visible = False
        btnPrgStart.Visible = False
        btnPrgUidStart.Visible = False
        lblSelAll.Visible = False
        btnSelAll.Visible = False
        lblDeselAll.Visible = False
        btnDeselAll.Visible = False
        lblDevSelected.Visible = False
        loadPrgFrameFromFile()
    End Sub

    ''' <summary>
    ''' A connectType of 0 blocks the start and shows the message built from language texts 501 to
    ''' 504. Otherwise all three start buttons are disabled before the worker starts, and this
    ''' handler does not enable them again, so one click starts one run.
    ''' </summary>
    Private Sub btnPrgStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgStart.Click
        If (frmMainMDI.connectType <> 0) Then
            btnRight.Enabled = True
            btnLeft.Enabled = True
            btnPrgAllStart.Enabled = False
            btnPrgUidStart.Enabled = False
            btnPrgStart.Enabled = False
            ' Parameter mode clears uidConfActive and rebuilds the parameter list on the UI thread
            ' before the worker starts; dark orange titles mark this mode.
            uidConfActive = False
            pnlPrgSemplif.Visible = True
            pnlProgramPalette.Visible = False
            ReFillParametersProgramList()
            lblProgSemplifTitleReport.ForeColor = Color.DarkOrange
            lblProgSemplifProgramPageTitle.ForeColor = Color.DarkOrange
            lblProgSemplifTitleProg.ForeColor = Color.DarkOrange
            ' A new thread is created for each run, so the handler returns at once while
            ' _threadProgrammazioneSemplificata does the work.
            Dim threadProgrSemplif As New Thread(AddressOf _threadProgrammazioneSemplificata)
            threadProgrSemplif.Start()
        Else
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(501, 255), frmMainMDI.getLanguageText(502, 255) + " " + frmMainMDI.getLanguageText(503, 255) + " " + frmMainMDI.getLanguageText(504, 255), My.Resources.iTools, False, False)
        End If
    End Sub

    Private Sub btnPrgUidStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgUidStart.Click
        If (frmMainMDI.connectType <> 0) Then
            btnRight.Enabled = True
            btnLeft.Enabled = True
            btnPrgAllStart.Enabled = False
            btnPrgUidStart.Enabled = False
            btnPrgStart.Enabled = False
            ' UID mode differs from parameter mode in three ways: it sets uidConfActive, rebuilds
            ' the UID list instead, and colors the titles royal blue.
            uidConfActive = True
            pnlPrgSemplif.Visible = True
            pnlProgramPalette.Visible = False
            ReFillUIDProgramList()
            lblProgSemplifTitleReport.ForeColor = Color.RoyalBlue
            lblProgSemplifProgramPageTitle.ForeColor = Color.RoyalBlue
            lblProgSemplifTitleProg.ForeColor = Color.RoyalBlue
            Dim threadProgrSemplif As New Thread(AddressOf _threadProgrammazioneSemplificata)
            threadProgrSemplif.Start()
        Else
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(501, 255), frmMainMDI.getLanguageText(502, 255) + " " + frmMainMDI.getLanguageText(503, 255) + " " + frmMainMDI.getLanguageText(504, 255), My.Resources.iTools, False, False)
        End If
    End Sub

    Private Sub btnPrgAllStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgAllStart.Click
        If (frmMainMDI.connectType <> 0) Then
            btnRight.Enabled = True
            btnLeft.Enabled = True
            btnPrgAllStart.Enabled = False
            btnPrgUidStart.Enabled = False
            btnPrgStart.Enabled = False
            ' Complete programming starts from the UID list like UID mode, but it also sets
            ' progrCompletatAttiva, colors the titles lime and relabels the end button to Continue
            ' (Prosegui in Italian).
            uidConfActive = True
            progrCompletatAttiva = True
            pnlPrgSemplif.Visible = True
            pnlProgramPalette.Visible = False
            ReFillUIDProgramList()
            lblProgSemplifTitleReport.ForeColor = Color.Lime
            lblProgSemplifProgramPageTitle.ForeColor = Color.Lime
            lblProgSemplifTitleProg.ForeColor = Color.Lime
            If (globalForm.iLanguage = 1) Then
                btnEndPrgSemplif.Text = "Prosegui"
            Else
                btnEndPrgSemplif.Text = "Continue"
            End If
            Dim threadProgrSemplif As New Thread(AddressOf _threadProgrammazioneSemplificata)
            threadProgrSemplif.Start()
        Else
            frmMainMDI.newMsgBox(Color.Orange, frmMainMDI.getLanguageText(501, 255), frmMainMDI.getLanguageText(502, 255) + " " + frmMainMDI.getLanguageText(503, 255) + " " + frmMainMDI.getLanguageText(504, 255), My.Resources.iTools, False, False)
        End If
    End Sub

    Private Sub btnDeviceDiscoveryStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeviceDiscoveryStart.Click
        ' The discovery flag is set before the worker starts, so it is already true when the
        ' thread begins. The end and save buttons are hidden here, and this handler does not show
        ' them again.
        deviceUidDiscoveryActive = True
        pnlPrgSemplif.Visible = True
        pnlDeviceDiscovery.Visible = True
        btnEndDeviceDiscovery.Visible = False
        btnSaveLogDeviceDiscovery.Visible = False
        Dim _DeviceDiscovery As New Thread(AddressOf _threadDeviceDiscovery)
        _DeviceDiscovery.Start()
    End Sub

    Private Sub btnEndDeviceDiscovery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndDeviceDiscovery.Click
        ' Ending discovery hides the panels and empties the results, so a save afterwards writes
        ' an empty file.
        pnlReportProgSemplif.Visible = False
        pnlPrgSemplif.Visible = False
        pnlDeviceDiscovery.Visible = False
        lvwDeviceDiscovery.Items.Clear()
    End Sub

    ''' <summary>
    ''' Writes one line per discovery item to the chosen text file. Cancelling the dialog writes
    ''' nothing, and an existing file with the same name is overwritten.
    ''' </summary>
    Private Sub btnSaveLogDeviceDiscovery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLogDeviceDiscovery.Click
        Dim saveFileDialog1 As New SaveFileDialog
        Dim FileName As String
        Dim plcRecord As String
        Dim objWriter As StreamWriter

        saveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
        saveFileDialog1.Filter = "(*.txt)|*.TXT"

        If (saveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            FileName = saveFileDialog1.FileName
            objWriter = New StreamWriter(FileName)
            'Scrivo su file contenuto report
            Dim i As Integer
            Dim res As String
            For i = 0 To lvwDeviceDiscovery.Items.Count - 1
                ' ListViewItem.ToString gives "ListViewItem: {text}", so removing the braces and
                ' the prefix leaves the item's first-column text; for example "ListViewItem:
                ' {ABC}" becomes "ABC". Any brace inside the text itself is removed too.
                res = lvwDeviceDiscovery.Items(i).ToString
                res = res.Replace("{", "")
                res = res.Replace("}", "")
                res = res.Replace("ListViewItem: ", "")
                plcRecord = res
                objWriter.WriteLine(plcRecord)
            Next
            objWriter.Close()
            If globalForm.iLanguage = 1 Then
                frmMainMDI.newMsgBox(Color.DarkGreen, "Salvataggio rapporto", "Salvataggio log UID discovery avvenuto correttamente", My.Resources.iDatabase, False, False)
            Else
                frmMainMDI.newMsgBox(Color.DarkGreen, "Report saving", "UID discovery report was saved successfully", My.Resources.iDatabase, False, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads a JSON program file picked by the user and passes its whole text to createFileList.
    ''' </summary>
    Private Sub loadPrgFrameFromFile()
        Dim fileContent As String
        Dim objReader As StreamReader
        If ofd.CheckFileExists Then
            ofd.Filter = "Devices program file (.json)|*.json"
            If (ofd.ShowDialog = Windows.Forms.DialogResult.OK) Then
                ' The extension test is case-sensitive, so a name ending in ".JSON" is ignored
                ' without a message after the dialog closes.
                If ofd.FileName.EndsWith(".json") Then
                    objReader = New StreamReader(ofd.FileName)
                    fileContent = objReader.ReadToEnd()
                    objReader.Close()
                    ' The plant name is the file name without ".json", so "Plant.json" gives
                    ' "Plant". Replace removes every occurrence of ".json", not only the final
                    ' one.
                    plantName = ofd.SafeFileName.Replace(".json", "")
                    createFileList(fileContent)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Downloads the program list from the supervisor at the address typed in the serial form's IP
    ''' box and passes the response body to createFileList.
    ''' </summary>
    Private Sub loadPrgFileFromSupervisor()
        Try
            Dim fileContent As String
            Dim request As HttpWebRequest
            Dim objReader As StreamReader
            Dim supervisorUri As New Uri("http://" + globalForm.serial.txtIPAddress.Text + "/_easyconfig/getJSON.php?command=getVALLATOItems4")
            request = DirectCast(WebRequest.Create(supervisorUri), HttpWebRequest)
            objReader = New StreamReader(request.GetResponse().GetResponseStream())
            fileContent = objReader.ReadToEnd()
            objReader.Close()
            ' With no file name to use, the plant name becomes a caption that names the supervisor
            ' address.
            If globalForm.iLanguage = 1 Then
                plantName = "Configurazione impianto contenuta in supervisore " + globalForm.serial.txtIPAddress.Text
            Else
                plantName = "Plant configuration from supervisor " + globalForm.serial.txtIPAddress.Text
            End If
            createFileList(fileContent)
        Catch ex As WebException
            lvwtMsgCheck.Items.Clear()
            If globalForm.iLanguage = 1 Then
                lvwtMsgCheck.Items.Insert(0, "Caricamento da supervisore non riuscito: " + ex.Message)
            Else
                lvwtMsgCheck.Items.Insert(0, "Loading from supervisor failed: " + ex.Message)
            End If
            lvwtMsgCheck.Items(0).ForeColor = Color.Orange
        End Try
    End Sub

    ''' <summary>
    ''' Empty text shows "File empty" and keeps the current lists. Otherwise the text is read as
    ''' UTF-8 JSON into a list of fileList records and checked against programList, and only after
    ''' that is the filter button shown.
    ''' </summary>
    Private Sub createFileList(ByVal DataStringFormat As String)
        Dim dataBytes As Byte()
        Dim serializer As DataContractJsonSerializer
        Dim dataStream As MemoryStream
        If (DataStringFormat.Length > 0) Then
            Try
                dataBytes = Encoding.UTF8.GetBytes(DataStringFormat)
                dataStream = New MemoryStream(dataBytes)
                serializer = New DataContractJsonSerializer(GetType(List(Of fileList)))
                ' fileList is replaced before checkFrameList runs, so if the check throws, the new
                ' list stays loaded even though the wrong-format message is shown.
                Me.fileList = CType(serializer.ReadObject(dataStream), List(Of fileList))
                checkFrameList(Me.fileList, programList)
                btnGoFilter.Visible = True
            Catch ex As Exception
                lvwtMsgCheck.Items.Clear()
                If globalForm.iLanguage = 1 Then
                    lvwtMsgCheck.Items.Insert(0, "Formato file non corretto")
                Else
                    lvwtMsgCheck.Items.Insert(0, "File format is wrong")
                End If
                lvwtMsgCheck.Items(0).ForeColor = Color.Orange
            End Try
        Else
            lvwtMsgCheck.Items.Clear()
            If globalForm.iLanguage = 1 Then
                lvwtMsgCheck.Items.Insert(0, "File vuoto")
            Else
                lvwtMsgCheck.Items.Insert(0, "File empty")
            End If
            lvwtMsgCheck.Items(0).ForeColor = Color.Orange
        End If
    End Sub

End Class
