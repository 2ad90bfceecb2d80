' Handles the simplified device-programming form: it refreshes a picture from another thread,
' saves the report list to a text file, shows the options panel and sets the timeout, and hands a
' single device to a background programming thread. singleProg looks up the device's panel row by
' its AVE code and fills one programStruct with inverted program bytes and a two-byte UID. It then
' stores that entry in programList, and in UID mode also in AppoList, before starting
' _threadProgrammazioneSemplificata. The End button and timer handlers only set the class fields
' btnEndPrgSemplifPressed and TimeOutAck and stop nothing directly. Each MouseEnter handler sets
' Italian text when iLanguage is 1 and English text otherwise.
Imports System.IO
Imports System.Threading

Partial Public Class frmProgSemplificata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Delegate signatures for updating controls from a non-UI thread; each one matches a method
    ''' that BeginInvoke runs on the control's own thread.
    ''' </summary>
    Private Delegate Sub RefreshPanelDelegate(ByVal P As Panel, ByVal visibleStatus As Boolean)
    Private Delegate Sub RefreshImageDelegate(ByVal picture As PictureBox, ByVal visibleFlag As Boolean, ByVal pictureAdr As String)
    Private Delegate Sub RefreshProgressBarDelegate(ByVal PB As ProgressBar, ByVal value As Integer)
    Private Delegate Sub RefreshLabelDelegate(ByVal lbl As Label, ByVal text As String, ByVal foreColore As System.Drawing.Color, ByVal visibleFlag As Boolean)
    Private Delegate Sub RefreshButtonlDelegate(ByVal btn As Button, ByVal text As String, ByVal foreColore As System.Drawing.Color, ByVal visibleFlag As Boolean)
    Private Delegate Sub RefreshListView(ByVal LV As ListView, ByVal index As Integer, ByVal str As String, ByVal foreColor As System.Drawing.Color)

    ''' <summary>
    ''' A single ToolTip serves every button; SetToolTip replaces the text for the hovered control
    ''' each time the mouse enters it.
    ''' </summary>
    Private buttonToolTip As New ToolTip()

    ''' <summary>
    ''' One device to be programmed; singleProg fills every field of it before putting it in
    ''' programList.
    ''' </summary>
    Structure programStruct
        Dim indexInFile As Integer ' global index of the file certain device 
        Dim aveCode As Integer ' the unique code for every devices
        Dim errorCode As Integer
        Dim deviceDescription As String 'device index and type description 
        Dim stringFrame As String
        Dim deviceTypeName As Object
        ''' <summary>
        ''' Holds the bitwise-inverted program bytes built by singleProg, not the bytes as passed
        ''' in.
        ''' </summary>
        Dim fileProgramFrame As Byte()
        Dim deviceImageName As String
        ''' <summary>
        ''' Two bytes, high byte first; both are zero when no UID is given.
        ''' </summary>
        Dim uidByteFormat As Byte()
        ''' <summary>
        ''' Set to "NP" when no UID is supplied, otherwise to the hex string as given.
        ''' </summary>
        Dim uidStringFormat As String
        Dim devSubIdx As Integer
    End Structure

    ''' <summary>
    ''' Links an error number and text to the device entry it concerns, through indexInFile and the
    ''' same description fields as programStruct.
    ''' </summary>
    Structure errorStruct
        Dim errorIndex As Integer
        Dim indexInFile As Integer
        Dim errorDescription As String
        Dim deviceDescription As String
        Dim deviceTypeName As Object
    End Structure

    '------------------------------------------------------------------------------------------
    '--------------------------- FORM AUXILIARY STATES----------------------------------------
    '------------------------------------------------------------------------------------------
    Private Sub IndirectRefreshPicture(ByVal picture As PictureBox, ByVal visibleFlag As Boolean, ByVal pictureAdr As String)
        ' BeginInvoke queues the update on the PictureBox's UI thread and returns at once, so a
        ' worker thread can call this without blocking.
        picture.BeginInvoke(New RefreshImageDelegate(AddressOf RealRefreshImageDelegate), picture, visibleFlag, pictureAdr)
    End Sub

    Private Sub RealRefreshImageDelegate(ByVal picture As PictureBox, ByVal visibleFlag As Boolean, ByVal pictureAdr As String)
        ' Visibility is applied before loading, so it takes effect even when the load fails.
        picture.Visible = visibleFlag
        Try

            ' The image path is the application folder plus "\resources\" plus the given name; any
            ' load exception, such as a missing file, shows the NoPhotoAvail resource instead.
            picture.Load(My.Application.Info.DirectoryPath & "\resources\" & pictureAdr)
        Catch e As Exception
            picture.Image = My.Resources.NoPhotoAvail
        End Try
    End Sub
    '------------------------------------------------------------------------------------------
    '--------------------------- LOG SAVING ---------------------------------------------------
    '------------------------------------------------------------------------------------------
    Private Sub btnSaveLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLog.Click
        ' Writes one line per report row to a user-chosen .txt file; nothing is written if the
        ' dialog is cancelled.
        Dim savefleDlg As New SaveFileDialog
        savefleDlg.InitialDirectory = My.Application.Info.DirectoryPath
        savefleDlg.Filter = "(*.txt)|*.TXT"
        Dim saveflag As DialogResult = savefleDlg.ShowDialog()

        If saveflag = DialogResult.OK Then
            Dim filename As String = savefleDlg.FileName
            ' The StreamWriter creates the file or overwrites it if it exists.
            Dim logfile As New StreamWriter(filename)
            Dim i As Integer
            Dim bufstr, obstr As String
            For i = 0 To lvwPrgSemplifReport.Items.Count - 1
                ' ListViewItem.ToString gives "ListViewItem: {text}", so removing the braces and
                ' prefix leaves the first column's text; for example "ListViewItem: {Device 3 OK}"
                ' becomes "Device 3 OK". Braces inside the text itself are removed too.
                obstr = lvwPrgSemplifReport.Items.Item(i).ToString
                obstr = obstr.Replace("{", "")
                obstr = obstr.Replace("}", "")
                obstr = obstr.Replace("ListViewItem: ", "")
                bufstr = obstr 'clean string
                logfile.WriteLine(bufstr)
            Next i

            logfile.Close()
            ' iLanguage 1 selects the Italian confirmation; any other value gives English.
            If (MyGlobalVariables.globalForm.iLanguage = 1) Then
                frmMainMDI.newMsgBox(Color.DarkGreen, "Salvataggio rapporto", "Salvataggio rapporto di programmazione avvenuto correttamente", My.Resources.iDatabase, False, False)
            Else
                frmMainMDI.newMsgBox(Color.DarkGreen, "Report saving", "Programming report was saved successfully", My.Resources.iDatabase, False, False)
            End If
        End If
    End Sub
    '------------------------------------------------------------------------------------------
    '--------------------------- OPTION PANEL CONTROL ---------------------------------------
    '------------------------------------------------------------------------------------------
    Private Sub lblOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' There is no Handles clause, so this runs only if it is attached with AddHandler.
        pnlOptions.Visible = True
    End Sub
    Private Sub btnCloseLegMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseLegMsg.Click
        pnlOptions.Visible = False
    End Sub


    Private Sub cbxTimeOut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxTimeOut.SelectedIndexChanged
        ' timerOverflow is ten times the number chosen, so "3" gives 30; Integer.Parse throws if
        ' the combo text is not a whole number.
        timerOverflow = Integer.Parse(cbxTimeOut.Text) * 10
    End Sub
    '------------------------------------------------------------------------------------------
    '--------------------------- END PROGRAM SEMPLIFICATO ---------------------------------------
    '------------------------------------------------------------------------------------------
    Private Sub btnEndPrgSemplif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndPrgSemplif.Click
        ' Only raises a flag; the programming is not stopped here.
        btnEndPrgSemplifPressed = True
    End Sub
    '------------------------------------------------------------------------------------------
    '------------------------------ TIMER FINE PROGRAMMAZIONE -------------------------------------
    '------------------------------------------------------------------------------------------
    Private Sub timeoutTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' There is no Handles clause; when attached, each tick just marks the timeout as reached.
        TimeOutAck = True
    End Sub
    '------------------------------------------------------------------------------------------
    '--------------------------- LOAD PRG FROM PC OR SUPERVISOR -----------------------------
    '------------------------------------------------------------------------------------------
    Private Sub btnLoadFromSupervisor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFromSupervisor.Click
        ' Hides the selection and start controls and shows the message list before the supervisor
        ' load begins.
        checkCounterAbil = False
        btnGoProgramPage.Visible = False
        lvwtMsgCheck.Visible = True
        lvwtDevSelect.Visible = False
        btnPrgStart.Visible = False
        btnPrgUidStart.Visible = False
        lblSelAll.Visible = False
        btnSelAll.Visible = False
        lblDeselAll.Visible = False
        lblDevSelected.Visible = False
        btnDeselAll.Visible = False
        loadPrgFileFromSupervisor()
    End Sub

    ''' <summary>
    ''' Programs one device: it builds a single programStruct from AVECode and the first
    ''' firstByteFree bytes of prgBuf, then starts the programming thread and returns without
    ''' waiting for it.
    ''' </summary>
    Public Function singleProg(ByVal AVECode As Integer, ByVal prgBuf() As Byte, ByVal firstByteFree As Integer, Optional ByVal UID As String = Nothing) As Boolean
        Dim i As Integer

        Dim progDispInternalBuffer() As Byte
        Dim currentProgrammingThread As Thread
        Dim programDevice As programStruct
        Dim progUID As Integer
        Dim singleProgOutput As Boolean

        singleProgFlag = True
        ' The buffer is sized to exactly firstByteFree bytes and each byte is inverted, for
        ' example &H3A becomes &HC5. A firstByteFree of 0 gives an empty array, and prgBuf must
        ' hold at least firstByteFree bytes.
        ReDim progDispInternalBuffer(firstByteFree - 1)
        For i = 0 To firstByteFree - 1
            progDispInternalBuffer(i) = Not prgBuf(i)
        Next
        Me.Show()
        ' programList is emptied so that the thread sees only this device.
        programList.Clear()

        '------------------------------------------------------------------------------------------
        '--------------------------- TROVA GLI INDICI DI TABELLA DEL CODICE AVE------------------
        '------------------------------------------------------------------------------------------
        progSemplifDBpnl = MyGlobalVariables.globalForm.modules.AveBus.qPannelli
        progSemplifViewPan = New DataView(progSemplifDBpnl)
        ' Filters the panel table to rows whose CodAVEBusDec equals AVECode; the reads of row 0
        ' below throw if no row matches.
        progSemplifViewPan.RowFilter = "CodAVEBusDec = " & AVECode


        ' Always 1, since the list holds this single entry.
        programDevice.indexInFile = 1
        programDevice.aveCode = AVECode
        programDevice.errorCode = 0
        ' In VB, comparing a String with = Nothing is also True for "", so an empty UID takes the
        ' no-UID path.
        If UID = Nothing Then
            programDevice.deviceDescription = "Dispositivo " & progSemplifViewPan(0).Item("CodiceAVE")
        Else
            programDevice.deviceDescription = progSemplifViewPan(0).Item("CodiceAVE")
        End If

        programDevice.stringFrame = ""
        programDevice.deviceTypeName = progSemplifViewPan(0).Item("CodiceAVE")
        programDevice.fileProgramFrame = progDispInternalBuffer
        programDevice.deviceImageName = progSemplifViewPan(0).Item("Immagine")
        ' Default UID of two zero bytes, overwritten below only when a UID is parsed.
        Dim appoArr(1) As Byte
        appoArr(0) = 0
        appoArr(1) = 0
        programDevice.uidByteFormat = appoArr

        ' Three cases: no UID gives "NP" and orange titles; a UID with
        ' flagSingleUidProgrForVerginDevices off is parsed but keeps orange titles; a UID with the
        ' flag on turns on UID configuration with lime titles.
        If UID = Nothing Then
            programDevice.uidStringFormat = "NP"
            uidConfActive = False
            pnlPrgSemplif.Visible = True
            pnlProgramPalette.Visible = False
            lblProgSemplifTitleReport.ForeColor = Color.DarkOrange
            lblProgSemplifProgramPageTitle.ForeColor = Color.DarkOrange
            lblProgSemplifTitleProg.ForeColor = Color.DarkOrange
        ElseIf Not frmMainMDI.flagSingleUidProgrForVerginDevices Then
            uidConfActive = False
            pnlPrgSemplif.Visible = True
            pnlProgramPalette.Visible = False
            lblProgSemplifTitleReport.ForeColor = Color.DarkOrange
            lblProgSemplifProgramPageTitle.ForeColor = Color.DarkOrange
            lblProgSemplifTitleProg.ForeColor = Color.DarkOrange
            ' The UID is read as hex and only its low 16 bits are kept: "1A2B" gives bytes &H1A
            ' and &H2B, while "12345" gives &H23 and &H45 and drops the top digit. Text that is
            ' not hex makes Integer.Parse throw.
            progUID = Integer.Parse(UID, System.Globalization.NumberStyles.HexNumber)
            programDevice.uidByteFormat(0) = CByte((progUID And &HFF00) >> 8)
            programDevice.uidByteFormat(1) = CByte(progUID And &HFF)
            programDevice.uidStringFormat = UID
        Else
            progUID = Integer.Parse(UID, System.Globalization.NumberStyles.HexNumber)
            programDevice.uidByteFormat(0) = CByte((progUID And &HFF00) >> 8)
            programDevice.uidByteFormat(1) = CByte(progUID And &HFF)
            programDevice.uidStringFormat = UID
            uidConfActive = True
            ' In UID mode the complete-programming state is switched off and the End button is
            ' relabelled for the current language.
            progrCompletatAttiva = False
            pnlPrgSemplif.Visible = True
            pnlProgramPalette.Visible = False
            lblProgSemplifTitleReport.ForeColor = Color.Lime
            lblProgSemplifProgramPageTitle.ForeColor = Color.Lime
            lblProgSemplifTitleProg.ForeColor = Color.Lime
            If (MyGlobalVariables.globalForm.iLanguage = 1) Then
                btnEndPrgSemplif.Text = "Fine"
            Else
                btnEndPrgSemplif.Text = "End"
            End If

            ' Unlike programList, AppoList is not cleared here, so entries build up across calls
            ' in UID mode.
            AppoList.Add(programDevice)
        End If
        programList.Add(programDevice)
        '----------------------------------------------------------------------------------


        currentProgrammingThread = New Thread(AddressOf _threadProgrammazioneSemplificata)
        ' The new thread runs _threadProgrammazioneSemplificata, and this method returns as soon
        ' as the thread is started.
        currentProgrammingThread.Start()
        Return singleProgOutput
    End Function
    '------------------------------------------------------------------------------------------
    '--------------------------- TOOLTIP CREATION -------------------------------------
    '------------------------------------------------------------------------------------------
    Private Sub btnLoadFromSupervisor_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFromSupervisor.MouseEnter

        If (MyGlobalVariables.globalForm.iLanguage = 1) Then
            ' The tooltip reads the supervisor address from the serial form's text box on every
            ' hover, so it always shows the address currently entered.
            buttonToolTip.SetToolTip(Me.btnLoadFromSupervisor, "Leggi file da supervisore " & MyGlobalVariables.globalForm.serial.txtIPAddress.Text)
        Else
            buttonToolTip.SetToolTip(Me.btnLoadFromSupervisor, "Read file from supervisor " & MyGlobalVariables.globalForm.serial.txtIPAddress.Text)
        End If
    End Sub
    Private Sub btnLoadPrgFile_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadPrgFile.MouseEnter

        If (MyGlobalVariables.globalForm.iLanguage = 1) Then
            buttonToolTip.SetToolTip(Me.btnLoadPrgFile, "Leggi file da PC")
        Else
            buttonToolTip.SetToolTip(Me.btnLoadPrgFile, "Read file from PC")
        End If
    End Sub


    Private Sub btnPrgStart_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgStart.MouseEnter

        If (MyGlobalVariables.globalForm.iLanguage = 1) Then
            buttonToolTip.SetToolTip(Me.btnPrgStart, "Programmazione dispositivi ")
        Else
            buttonToolTip.SetToolTip(Me.btnPrgStart, "Devices programming")
        End If
    End Sub

    Private Sub btnPrgUidStart_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgUidStart.MouseEnter

        If (MyGlobalVariables.globalForm.iLanguage = 1) Then
            buttonToolTip.SetToolTip(Me.btnPrgUidStart, "Assegnazione UID ")
        Else
            buttonToolTip.SetToolTip(Me.btnPrgUidStart, "UID assigment")
        End If
    End Sub

    Private Sub btnSaveLog_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLog.MouseEnter

        If (MyGlobalVariables.globalForm.iLanguage = 1) Then
            buttonToolTip.SetToolTip(Me.btnSaveLog, "Salva log programmazione")
        Else
            buttonToolTip.SetToolTip(Me.btnSaveLog, "Save programming log")
        End If
    End Sub

    Private Sub btnPrgAllStart_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrgAllStart.MouseEnter

        If (MyGlobalVariables.globalForm.iLanguage = 1) Then
            buttonToolTip.SetToolTip(Me.btnPrgAllStart, "Programmazione completa")
        Else
            buttonToolTip.SetToolTip(Me.btnPrgAllStart, "Complete programming")
        End If
    End Sub

    Private Sub btnGoFilter_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoFilter.MouseEnter

        If (MyGlobalVariables.globalForm.iLanguage = 1) Then
            buttonToolTip.SetToolTip(Me.btnGoFilter, "Importa file")
        Else
            buttonToolTip.SetToolTip(Me.btnGoFilter, "Import File")
        End If
    End Sub

    Private Sub btnGoProgramPage_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoProgramPage.MouseEnter

        If (MyGlobalVariables.globalForm.iLanguage = 1) Then
            buttonToolTip.SetToolTip(Me.btnGoProgramPage, "Programmazione")
        Else
            buttonToolTip.SetToolTip(Me.btnGoProgramPage, "Programming")
        End If
    End Sub


End Class
